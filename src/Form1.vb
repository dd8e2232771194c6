' A Windows Forms color picker keeps red, green and blue as 0–255 values in the scroll bars HB1,
' HB2 and HB3, and those bar values are the only stored color. A ColorDialog or a bar drag changes
' them. Most refresh paths then read all three bars to repaint pb1 and show TextBox1's text in
' TextBox3 in that color. They also call RGBtoHEX, which writes that text into TextBox2 wrapped in
' a hex color code. Importing Color lets FromArgb, Red, Green and Blue be used unqualified.
Imports System.Drawing.Color
Imports System.Globalization

Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim instance As ColorDialog
    Dim value As Color
    Dim X As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim myDialog As New ColorDialog
        myDialog.AllowFullOpen = True
        myDialog.ShowHelp = False
        ' The dialog opens on TextBox1's text color, not on the color the bars currently hold.
        myDialog.Color = TextBox1.ForeColor
        ' Only OK applies the pick. Setting HB1–HB3 in code does not raise their Scroll events, so
        ' this block refreshes everything itself.
        If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            pb1.BackColor = myDialog.Color
            Label1.Text = myDialog.Color.R
            HB1.Value = myDialog.Color.R
            Label2.Text = myDialog.Color.G
            HB2.Value = myDialog.Color.G
            Label3.Text = myDialog.Color.B
            HB3.Value = myDialog.Color.B
            TextBox3.ForeColor = myDialog.Color
            TextBox3.Text = TextBox1.Text
            RGBtoHEX(myDialog.Color.R, myDialog.Color.G, myDialog.Color.B)

        End If

    End Sub

    ''' <summary>
    ''' Formats each byte as uppercase hex padded to two digits. For R=10, G=255, B=0 it gives "0A",
    ''' "FF", "00" and returns "0AFF00". Callers ignore the return value and rely on the write to
    ''' TextBox2.
    ''' </summary>
    Public Function RGBtoHEX(ByVal R As Byte, ByVal G As Byte, _
    ByVal B As Byte) As String
        Dim HEXR As String
        Dim HEXG As String
        Dim HEXB As String
        HEXR = R.ToString("X")

        If HEXR.Length = 1 Then _
            HEXR = "0" & HEXR
        HEXG = G.ToString("X")

        If HEXG.Length = 1 Then _
            HEXG = "0" & HEXG
        HEXB = B.ToString("X")

        If HEXB.Length = 1 Then _
            HEXB = "0" & HEXB

        ' With the bytes above and TextBox1 holding "Hi", TextBox2 becomes "|c000AFF00Hi|r".
        TextBox2.Text = "|c00" & HEXR & HEXG & HEXB & TextBox1.Text & "|r"
        Return HEXR & HEXG & HEXB

    End Function
    ''' <summary>
    ''' Strips spaces, double quotes, apostrophes and "#". It then needs exactly six characters, or
    ''' it returns leaving R, G and B untouched. For "#FF8000" it sets R=255, G=128, B=0.
    ''' </summary>
    Public Sub HEXtoRGB(ByVal color As String, ByRef R As Byte, _
    ByRef G As Byte, ByRef B As Byte)
        ' If a pair is not valid hex, Byte.Parse throws and execution resumes at the next
        ' statement, so that component keeps its old value.
        On Error Resume Next

        color = color.Replace(" ", "")
        color = color.Replace("""", "").Replace("'", "").Replace("#", "")

        If Len(color) <> 6 Then Exit Sub

        R = Byte.Parse(color.Substring(0, 2).ToUpper(), _
        NumberStyles.HexNumber)

        G = Byte.Parse(color.Substring(2, 2).ToUpper(), _
        NumberStyles.HexNumber)

        B = Byte.Parse(color.Substring(4, 2).ToUpper(), _
        NumberStyles.HexNumber)

    End Sub

    Private Sub HB1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HB1.Scroll
        On Error Resume Next

        ' The bar applies NewValue only after Scroll returns, so it is copied into Value here for
        ' the lines below to read the new position.
        HB1.Value = e.NewValue
        Label1.Text = HB1.Value
        ' Alpha 255 makes the color fully opaque.
        pb1.BackColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        ' The Integer bar values narrow to Byte without error because Form1_Load limits them to
        ' 0–255.
        RGBtoHEX(HB1.Value, HB2.Value, HB3.Value)
        TextBox3.ForeColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        TextBox3.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Sets every bar to the 0–255 range so any byte from the dialog can be assigned without going
    ''' out of range.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        HB1.Maximum = 255
        HB1.Minimum = 0
        HB2.Maximum = 255
        HB2.Minimum = 0
        HB3.Maximum = 255
        HB3.Minimum = 0
    End Sub
    Private Sub HB2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HB2.Scroll
        On Error Resume Next

        HB2.Value = e.NewValue
        Label2.Text = HB2.Value
        pb1.BackColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        RGBtoHEX(HB1.Value, HB2.Value, HB3.Value)
        TextBox3.ForeColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        TextBox3.Text = TextBox1.Text
    End Sub
    Private Sub HB3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HB3.Scroll
        On Error Resume Next

        HB3.Value = e.NewValue
        Label3.Text = HB3.Value
        pb1.BackColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        RGBtoHEX(HB1.Value, HB2.Value, HB3.Value)
        TextBox3.ForeColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        TextBox3.Text = TextBox1.Text
    End Sub

    Private Sub ОПрограммеToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ОПрограммеToolStripMenuItem.Click
        Dialog1.ShowDialog()
    End Sub
    Private Sub НастройкиToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles НастройкиToolStripMenuItem.Click
        Dialog2.ShowDialog()
    End Sub
    ''' <summary>
    ''' Rebuilds the preview, TextBox3 and TextBox2 from the current bar positions without opening a
    ''' dialog.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        pb1.BackColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        RGBtoHEX(HB1.Value, HB2.Value, HB3.Value)
        TextBox3.ForeColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        TextBox3.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Each edit of TextBox1 rewrites both TextBox3 and the code in TextBox2 so they track the
    ''' typed text.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        On Error Resume Next
        pb1.BackColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        RGBtoHEX(HB1.Value, HB2.Value, HB3.Value)
        TextBox3.ForeColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        TextBox3.Text = TextBox1.Text
    End Sub

    ''' <summary>
    ''' Clicking the preview box opens the same dialog flow as Button1.
    ''' </summary>
    Private Sub pb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pb1.Click
        Dim myDialog As New ColorDialog
        myDialog.AllowFullOpen = True
        myDialog.ShowHelp = False
        myDialog.Color = TextBox1.ForeColor
        If myDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            pb1.BackColor = myDialog.Color
            Label1.Text = myDialog.Color.R
            HB1.Value = myDialog.Color.R
            Label2.Text = myDialog.Color.G
            HB2.Value = myDialog.Color.G
            Label3.Text = myDialog.Color.B
            HB3.Value = myDialog.Color.B
            TextBox3.ForeColor = myDialog.Color
            TextBox3.Text = TextBox1.Text
            RGBtoHEX(myDialog.Color.R, myDialog.Color.G, myDialog.Color.B)

        End If
    End Sub

    ''' <summary>
    ''' Label4, Label5 and Label6 reuse the one default AboutBox1 instance. Each click overwrites
    ''' its Label2 with its channel letter and color before showing it modally.
    ''' </summary>
    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        AboutBox1.Label2.Text = "R"
        AboutBox1.Label2.ForeColor = Red
        AboutBox1.ShowDialog()
    End Sub
    Dim Vakye As Integer
    Dim Vakye2 As Integer
    Dim Vakye3 As Integer
    ''' <summary>
    ''' Runs the same refresh once, then turns the timer off, so later ticks do not occur unless it
    ''' is enabled again.
    ''' </summary>
    Private Sub tmr1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmr1.Tick
        On Error Resume Next
        pb1.BackColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        RGBtoHEX(HB1.Value, HB2.Value, HB3.Value)
        TextBox3.ForeColor = FromArgb(255, HB1.Value, HB2.Value, HB3.Value)
        TextBox3.Text = TextBox1.Text
        tmr1.Enabled = False
    End Sub
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        AboutBox1.Label2.Text = "G"
        AboutBox1.Label2.ForeColor = Green
        AboutBox1.ShowDialog()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        AboutBox1.Label2.Text = "B"
        AboutBox1.Label2.ForeColor = Blue
        AboutBox1.ShowDialog()
    End Sub
End Class
