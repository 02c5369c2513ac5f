Partial Class Form14
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Name = "Form14"
        Me.Text = "Form14"
    End Sub

End Class
