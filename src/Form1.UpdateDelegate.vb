' Gives the form a private delegate type for single-string methods that return nothing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Delegate Sub UpdateDelegate(ByVal s As String)

End Class
