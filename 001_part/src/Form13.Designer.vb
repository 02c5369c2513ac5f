Partial Class Form13
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Name = "Form13"
        Me.Text = "Form13"
    End Sub

End Class
