Partial Class Form15
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Name = "Form15"
        Me.Text = "Form15"
    End Sub

End Class
