''' <summary>
''' Checks that each menu item opens its own modal dialog, the My.Forms default instance, with the
''' expected caption. It also checks that the dialog's buttons close it with their result.
''' </summary>
Public Class MenuTests
    <Fact>
    Sub AboutMenuOpensDialog1AndOkClosesIt()
        OnMainForm(
            Sub(form)
                Dim shown As Form = Nothing
                WhenDialogShown(
                    Sub(dialog)
                        shown = dialog
                        ' Answering from the timer lets PerformClick below return once the dialog
                        ' closes.
                        DirectCast(dialog, Dialog1).OK_Button.PerformClick()
                    End Sub)
                form.ОПрограммеToolStripMenuItem.PerformClick()
                Assert.Same(WindowsApplication21.My.Forms.Dialog1, shown)
                Assert.Equal("О программе", shown.Text)
                Assert.Equal(DialogResult.OK, shown.DialogResult)
            End Sub)
    End Sub

    <Fact>
    Sub SettingsMenuOpensDialog2AndEachButtonClosesIt()
        OnMainForm(
            Sub(form)
                ' The same default instance is reopened once per button, and each pass answers
                ' with a different one.
                For Each result In {DialogResult.OK, DialogResult.Cancel}
                    Dim shown As Dialog2 = Nothing
                    WhenDialogShown(
                        Sub(dialog)
                            shown = dialog
                            If result = DialogResult.OK Then shown.OK_Button.PerformClick() Else shown.Cancel_Button.PerformClick()
                        End Sub)
                    form.НастройкиToolStripMenuItem.PerformClick()
                    Assert.Same(WindowsApplication21.My.Forms.Dialog2, shown)
                    Assert.Equal("Настройки", shown.Text)
                    Assert.Equal(result, shown.DialogResult)
                Next
            End Sub)
    End Sub
End Class
