''' <summary>
''' Declares a form whose load handler runs no code.
''' </summary>
Public Class Form4

    Private Sub Form4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
