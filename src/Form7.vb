''' <summary>
''' Each click joins the three text box entries into one line and appends it to the list box.
''' </summary>
Public Class Form7

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim fullPrice As String = TextBox1.Text
        Dim staffMoney As String = TextBox2.Text
        Dim staffName As String = TextBox3.Text
        ' Fixed runs of spaces separate the fields, so columns line up only when entries have
        ' equal lengths.
        Dim line As String = fullPrice & "        " & staffMoney & "          " & staffName
        ListBox1.Text = line
        ListBox1.Items.Add(line)

    End Sub
End Class
