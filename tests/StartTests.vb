''' <summary>
''' Checks, on the Ui module's form thread, that each listed form instance exists, that each form in
''' the second list becomes visible when shown and invisible when hidden, and that frm2's first menu
''' item carries the expected caption.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartCreatesEveryFormAndEachJobFormOpensAndCloses()
        Ui.Run(Sub()
                   Dim forms() As Form = {frm1, frm2, frm3, frm4, frm5, frm6, frm9, frm10, frm11, frm12, frm13, frm14, frm15,
                                          frm16, frm17, frm18, frm19, frm20, frm21, frm22, frm30, frm31, frm32, frm33}
                   For Each created As Form In forms
                       Assert.NotNull(created)
                   Next
                   For Each shown As Form In New Form() {frm2, frm5, frm6, frm19, frm20, frm22, frm30, frm32}
                       shown.Show()
                       ' Pumps pending window messages so any work queued by showing the form runs
                       ' before visibility is asserted.
                       Application.DoEvents()
                       Assert.True(shown.Visible)
                       shown.Hide()
                       Assert.False(shown.Visible)
                   Next
                   Assert.Equal("文件", frm2.MenuItem1.Text)
               End Sub)
    End Sub
End Class
