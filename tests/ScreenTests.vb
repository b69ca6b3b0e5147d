<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, as set above, because the start test reads Application.OpenForms(0),
''' which a form shown by another test could occupy.
''' </summary>
Public Class ScreenTests
    ' PerformClick does nothing on a hidden form, so each screen is shown first.
    <Fact>
    Public Sub PayAddsFullPriceStaffMoneyNameEvenWhenEmpty()
        Using f As New WindowsApp1.Form7()
            f.Show()
            f.TextBox1.Text = "120"
            f.TextBox2.Text = "30"
            f.TextBox3.Text = "Ann"
            f.Button1.PerformClick()
            ' The second click with all boxes empty checks that an entry made of padding alone is
            ' still added.
            f.TextBox1.Text = "" : f.TextBox2.Text = "" : f.TextBox3.Text = ""
            f.Button1.PerformClick()
            Assert.Equal({"120        30          Ann", "                  "}, f.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    <Fact>
    Public Sub AddUserRoomAddsUserServiceRoom()
        Using f As New WindowsApp1.Form9()
            f.Show()
            f.TextBox1.Text = "Bob"
            f.TextBox2.Text = "Dinner"
            f.TextBox3.Text = "12"
            f.Button1.PerformClick()
            Assert.Equal({"Bob" & Space(36) & "Dinner" & Space(36) & "12"}, f.ListBox1.Items.Cast(Of String)())
        End Using
    End Sub

    ' Runs the start as a user does and reads which screen it opened; Form5 and Form8 read no input.
    <Theory>
    <InlineData("Form5")>
    <InlineData("Form8", "Form8")>
    Public Sub StartOpensTheNamedScreenOrTheMenu(expected As String, ParamArray args As String())
        Dim opened As String = Nothing
        ' Main blocks in Application.Run, so this timer's tick, raised by that message loop, is
        ' the only way to read and close the opened screen.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' Stopping first keeps the handler to a single run.
                                   timer.Stop()
                                   opened = Application.OpenForms(0).GetType().Name
                                   ' Closing the main form ends Application.Run, so Main returns
                                   ' and the assertion runs.
                                   Application.OpenForms(0).Close()
                               End Sub
        timer.Start()
        ' For the Form5 case, args is empty, so Main falls to Case Else.
        WindowsApp1.Program.Main(args)
        Assert.Equal(expected, opened)
    End Sub
End Class
