Module Program
    ' Opens the screen named by the first argument: Form5 (Menu), Form7 (Pay, Payroll), Form8 (Admin)
    ' or Form9 (Add user, room); with no argument, the Menu.
    Sub Main(args As String())
        Application.EnableVisualStyles()
        Dim screen As Form
        Select Case If(args.Length > 0, args(0), "Form5")
            Case "Form7" : screen = New Form7()
            Case "Form8" : screen = New Form8()
            Case "Form9" : screen = New Form9()
            Case Else : screen = New Form5()
        End Select
        Application.Run(screen)
    End Sub
End Module
