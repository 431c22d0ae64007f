Public Class Form1

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Form3.Show()
    End Sub

    Private Sub TextBox18_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox18.TextChanged
        ' Reloads the pop-out browser once, only while it is open.
        If My.Application.OpenForms("Form3") IsNot Nothing Then Form3.Timer1.Start()
    End Sub

End Class
