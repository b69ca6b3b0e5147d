' Each Button1 click joins the three text box values into one row and appends it to ListBox1.
Option Strict On
Option Explicit On

Public Class Form9
    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'listbox1 textboxt1,2,3
        Dim tb1 As String
        Dim tb2 As String
        Dim tb3 As String

        tb1 = TextBox1.Text
        tb2 = TextBox2.Text
        tb3 = TextBox3.Text

        ' The fixed space runs line columns up only for equal-length values, and empty boxes still
        ' give a row of spaces.
        Dim entry As String = tb1 & "                                    " & tb2 & "                                    " & tb3
        ListBox1.Text = entry
        ' Identical rows are not merged, so each click adds one.
        ListBox1.Items.Add(entry)
    End Sub
End Class
