''' <summary>
''' Shows the program's name and web address. The welcome panel's link opens it.
''' </summary>
Public Class Form4

End Class
