Public NotInheritable Class AboutBox1
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Label2 text picks the channel; any other text changes nothing and keeps the dialog open.
        ' So does a value that is not a whole number from 0 to 255, the scroll bars' range.
        If Not Byte.TryParse(TextBox1.Text, Nothing) Then Exit Sub
        If Label2.Text = "R" Then
            Form1.HB1.Value = TextBox1.Text
            Form1.Label1.Text = TextBox1.Text
            Form1.tmr1.Enabled = True
            Close()
        End If
        If Label2.Text = "G" Then
            Form1.HB2.Value = TextBox1.Text
            Form1.Label2.Text = TextBox1.Text
            Form1.tmr1.Enabled = True
            Close()
        End If
        If Label2.Text = "B" Then
            Form1.HB3.Value = TextBox1.Text
            Form1.Label3.Text = TextBox1.Text
            Form1.tmr1.Enabled = True
            Close()
        End If
    End Sub
End Class
