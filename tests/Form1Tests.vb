''' <summary>
''' Drives the main form's colour inputs and checks that they stay in step. These are the bars HB1
''' to HB3, their number labels, the preview box pb1, the coloured copy of TextBox1 in TextBox3, and
''' the code in TextBox2, built as |c00 plus six hex digits, the text and |r. Colours come from a
''' dialog answered OK, from scrolling a bar, from typing or from Button2. RGBtoHEX and HEXtoRGB are
''' also called directly.
''' </summary>
Public Class Form1Tests
    <Fact>
    Sub PickingAColourSetsPreviewBarsLabelsTextAndCode()
        OnMainForm(
            Sub(form)
                ' Presets TextBox1.ForeColor and accepts the colour dialog unchanged, so every
                ' expected value derives from picked; TextBox3 is blanked first to prove the pick
                ' refills it.
                Dim pick =
                    Sub(click As Action, picked As Color, code As String)
                        form.TextBox1.ForeColor = picked
                        form.TextBox3.Text = ""
                        WhenDialogShown(Sub(dialog) dialog.Controls.OfType(Of Button)().Single(Function(b) b.Text = "OK").PerformClick())
                        click()
                        Assert.Equal(picked.ToArgb(), form.pb1.BackColor.ToArgb())
                        Assert.Equal({CStr(picked.R), CStr(picked.G), CStr(picked.B)}, {form.Label1.Text, form.Label2.Text, form.Label3.Text})
                        Assert.Equal({CInt(picked.R), CInt(picked.G), CInt(picked.B)}, {form.HB1.Value, form.HB2.Value, form.HB3.Value})
                        Assert.Equal(picked.ToArgb(), form.TextBox3.ForeColor.ToArgb())
                        Assert.Equal("Hi", form.TextBox3.Text)
                        Assert.Equal(code, form.TextBox2.Text)
                    End Sub
                form.TextBox1.Text = "Hi"
                ' 10, 255, 0 is hex 0A, FF, 00, hence the code |c000AFF00Hi|r.
                pick(Sub() form.Button1.PerformClick(), Color.FromArgb(10, 255, 0), "|c000AFF00Hi|r")
                ' Clicking the preview box takes the same path: 200, 100, 50 give C8, 64, 32.
                pick(Sub() Raise(form.pb1, "OnClick", EventArgs.Empty), Color.FromArgb(200, 100, 50), "|c00C86432Hi|r")
            End Sub)
    End Sub

    <Fact>
    Sub ScrollingABarSetsItsLabelPreviewTextAndCode()
        OnMainForm(
            Sub(form)
                form.TextBox1.Text = "Hi"
                Dim bars = {form.HB1, form.HB2, form.HB3}
                Dim labels = {form.Label1, form.Label2, form.Label3}
                Dim values = {10, 255, 1}
                ' Bars keep their values between steps, so the codes accumulate: R at 10 gives
                ' 0A0000, G at 255 then 0AFF00, B at 1 then 0AFF01.
                Dim codes = {"|c000A0000Hi|r", "|c000AFF00Hi|r", "|c000AFF01Hi|r"}
                For i = 0 To 2
                    form.TextBox3.Text = ""
                    bars(i).Value = values(i)
                    ' Setting Value does not raise Scroll, so the event is raised by hand with the
                    ' same value.
                    Raise(bars(i), "OnScroll", New ScrollEventArgs(ScrollEventType.ThumbTrack, values(i)))
                    Dim shown = Color.FromArgb(form.HB1.Value, form.HB2.Value, form.HB3.Value).ToArgb()
                    Assert.Equal(CStr(values(i)), labels(i).Text)
                    Assert.Equal(shown, form.pb1.BackColor.ToArgb())
                    Assert.Equal(codes(i), form.TextBox2.Text)
                    Assert.Equal(shown, form.TextBox3.ForeColor.ToArgb())
                    Assert.Equal("Hi", form.TextBox3.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Sub TypingTextSetsTheCodeAndTheColouredText()
        OnMainForm(
            Sub(form)
                form.HB1.Value = 10
                form.TextBox1.Text = "Hi"
                ' Typing alone rebuilds the code from the current bars.
                Assert.Equal("|c000A0000Hi|r", form.TextBox2.Text)
                Assert.Equal("Hi", form.TextBox3.Text)
                Assert.Equal(Color.FromArgb(10, 0, 0).ToArgb(), form.TextBox3.ForeColor.ToArgb())
            End Sub)
    End Sub

    <Fact>
    Sub GenerateMakesCodeAndPreviewFromTheBars()
        OnMainForm(
            Sub(form)
                form.HB1.Value = 10
                form.HB2.Value = 255
                form.Button2.PerformClick()
                ' TextBox1 is empty, so nothing sits between the colour digits and |r.
                Assert.Equal("|c000AFF00|r", form.TextBox2.Text)
                Assert.Equal(Color.FromArgb(10, 255, 0).ToArgb(), form.pb1.BackColor.ToArgb())
                Assert.Equal(Color.FromArgb(10, 255, 0).ToArgb(), form.TextBox3.ForeColor.ToArgb())
            End Sub)
    End Sub

    <Fact>
    Sub RGBtoHEXPadsEachChannelAndWritesTheCode()
        OnMainForm(
            Sub(form)
                form.TextBox1.Text = "Hi"
                ' Each channel is padded to two digits: 10, 5 and 0 become 0A, 05 and 00; the call
                ' also rewrites TextBox2.
                Assert.Equal("0A0500", form.RGBtoHEX(10, 5, 0))
                Assert.Equal("|c000A0500Hi|r", form.TextBox2.Text)
            End Sub)
    End Sub

    <Fact>
    Sub HEXtoRGBParsesAndLeavesWhatItCannotParse()
        OnMainForm(
            Sub(form)
                Dim r As Byte = 1, g As Byte = 2, b As Byte = 3
                ' Five hex digits are not a colour, so all three values stay as they were.
                form.HEXtoRGB("#0AFF0", r, g, b)
                Assert.Equal({CByte(1), CByte(2), CByte(3)}, {r, g, b})
                ' ZZ cannot be read, so G keeps its old value while R and B are parsed.
                form.HEXtoRGB("#0AZZ00", r, g, b)
                Assert.Equal({CByte(10), CByte(2), CByte(0)}, {r, g, b})
                ' Quotes, the apostrophe and spaces are ignored, and lower-case digits are
                ' accepted.
                form.HEXtoRGB(" ""#0A'ff 01"" ", r, g, b)
                Assert.Equal({CByte(10), CByte(255), CByte(1)}, {r, g, b})
            End Sub)
    End Sub
End Class
