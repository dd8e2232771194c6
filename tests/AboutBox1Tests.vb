''' <summary>
''' Checks the dialog that sets one colour channel from a typed value. Clicking Label4, Label5 or
''' Label6 opens the shared AboutBox1 modally, tagged R, G or B in that channel's colour. Button1
''' applies TextBox1's number to that channel's bar and label, hides the dialog and starts tmr1,
''' whose tick rebuilds the code. Because the dialog is modal, each test queues its answer with
''' WhenDialogShown before raising the click, and Raise returns only once the dialog is gone.
''' </summary>
Public Class AboutBox1Tests
    <Fact>
    Sub EachChannelLabelOpensAboutBox1AndSetSetsThatChannel()
        OnMainForm(
            Sub(form)
                Dim clicked = {form.Label4, form.Label5, form.Label6}
                Dim letters = {"R", "G", "B"}
                Dim colours = {Color.Red, Color.Green, Color.Blue}
                Dim bars = {form.HB1, form.HB2, form.HB3}
                Dim labels = {form.Label1, form.Label2, form.Label3}
                ' Channels are set in turn and keep their values, so the code grows: 128 is hex
                ' 80, giving 800000, then 808000, then 808080.
                Dim codes = {"|c00800000|r", "|c00808000|r", "|c00808080|r"}
                For i = 0 To 2
                    Dim code = codes(i)
                    Dim box As AboutBox1 = Nothing
                    ' Must be queued before the click: the modal dialog blocks Raise until this
                    ' answer closes it.
                    WhenDialogShown(
                        Sub(dialog)
                            box = dialog
                            box.TextBox1.Text = "128"
                            box.Button1.PerformClick()
                        End Sub)
                    Raise(clicked(i), "OnClick", EventArgs.Empty)
                    Assert.Same(WindowsApplication21.My.Forms.AboutBox1, box)
                    Assert.Equal(letters(i), box.Label2.Text)
                    Assert.Equal(colours(i), box.Label2.ForeColor)
                    Assert.False(box.Visible)
                    Assert.True(form.Enabled)
                    Assert.Equal(128, bars(i).Value)
                    Assert.Equal("128", labels(i).Text)
                    Assert.True(form.tmr1.Enabled)
                    ' The tick comes later than the click, so WaitFor pumps messages for up to
                    ' five seconds.
                    Assert.True(WaitFor(Function() form.TextBox2.Text = code), "the tick did not refresh the code")
                Next
            End Sub)
    End Sub

    <Fact>
    Sub TextThatIsNotAChannelValueChangesNothingAndKeepsTheDialogOpen()
        OnMainForm(
            Sub(form)
                Dim thrown As Exception = Nothing
                Dim stayedOpen As New List(Of Boolean)
                WhenDialogShown(
                    Sub(dialog)
                        Dim box = DirectCast(dialog, AboutBox1)
                        ' abc is not a number and 300 is above the bars' 255 maximum; neither may
                        ' throw or close the dialog.
                        For Each typed In {"abc", "300"}
                            box.TextBox1.Text = typed
                            Try
                                box.Button1.PerformClick()
                            Catch ex As Exception
                                thrown = ex
                            End Try
                            stayedOpen.Add(box.Visible)
                        Next
                        ' Without this close the modal call never returns, and OnMainForm's
                        ' thirty-second join fails.
                        box.Close()
                    End Sub)
                Raise(form.Label4, "OnClick", EventArgs.Empty)
                Assert.Null(thrown)
                Assert.Equal({True, True}, stayedOpen)
                Assert.Equal(0, form.HB1.Value)
                Assert.Equal("0", form.Label1.Text)
                ' A timer still off shows that no refresh was scheduled.
                Assert.False(form.tmr1.Enabled)
            End Sub)
    End Sub
End Class
