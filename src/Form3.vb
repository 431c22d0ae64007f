''' <summary>
''' Displays the HTML held in Form1's TextBox18 in WebControl1, loading it when the form loads and
''' again when the timer ticks. Buttons step back and forward through the control's history, and the
''' check box sets whether the window stays on top of other windows.
''' </summary>
Public Class Form3

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            Me.TopMost = True
        ElseIf CheckBox1.Checked = False Then
            Me.TopMost = False
        End If
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        WebControl1.GoBack()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        WebControl1.GoForward()
    End Sub

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        WebControl1.LoadHTML(Form1.TextBox18.Text)
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        WebControl1.LoadHTML(Form1.TextBox18.Text)
        ' Stopping here means the HTML is loaded once per timer start instead of at every
        ' interval.
        Timer1.Stop()
    End Sub

End Class
