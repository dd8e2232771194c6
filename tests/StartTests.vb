''' <summary>
''' Checks the freshly shown main form: its caption, icon size, bar ranges of 0 to 255, and the code
''' and black preview left by the first tick, which OnMainForm waits for.
''' </summary>
Public Class StartTests
    <Fact>
    Sub MainFormOpensAndFirstTickFillsTheCode()
        OnMainForm(
            Sub(form)
                Assert.Equal("WC3 ColorGenerator", form.Text)
                Assert.Equal(16, form.Icon.Width)
                For Each bar In {form.HB1, form.HB2, form.HB3}
                    Assert.Equal(0, bar.Minimum)
                    Assert.Equal(255, bar.Maximum)
                Next
                Assert.Equal("|c00000000|r", form.TextBox2.Text)
                Assert.Equal(Color.Black.ToArgb(), form.pb1.BackColor.ToArgb())
            End Sub)
    End Sub
End Class
