''' <summary>
''' Declares a user control that has no members of its own.
''' </summary>
Public Class UserControl1

End Class
