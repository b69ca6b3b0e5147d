''' <summary>
''' Empty code-behind for a XAML user control; it adds no members.
''' </summary>
Public Class UserControl1

End Class
