''' <summary>
''' Declares the login window with no members of its own.
''' </summary>
Public Class LoginForm

End Class
