Public Class Form7

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim f As String = TextBox1.Text
        Dim s As String = TextBox2.Text
        Dim t As String = TextBox3.Text
        ' Order is full price, staff money, then name; empty boxes still add a line.
        Dim line As String = f & "        " & s & "          " & t
        ListBox1.Text = line
        ListBox1.Items.Add(line)

    End Sub
End Class
