Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

Public Class StartTests

    ''' <summary>Polls until the condition holds, for at most ten seconds.</summary>
    Private Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim deadline = DateTime.Now.AddSeconds(10)
        ' Polls every 50 ms from the test thread, reading the UI thread's state directly.
        Do Until condition()
            If DateTime.Now > deadline Then Return False
            Thread.Sleep(50)
        Loop
        Return True
    End Function

    <Fact>
    Public Sub StartShowsSplashThenMainWindow()
        ' Kept outside the thread so that the test thread can watch the splash screen and the main
        ' form.
        Dim app As Global.Div_Creator_2.My.MyApplication = Nothing
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                Try
                    app = Global.Div_Creator_2.My.MyProject.Application
                    ' Run blocks the UI thread until the main form closes.
                    app.Run(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()

        ' The Form4 splash screen must appear first.
        Assert.True(WaitFor(Function() app IsNot Nothing AndAlso TypeOf app.SplashScreen Is Global.Div_Creator_2.Form4 AndAlso app.SplashScreen.Visible), "no splash")
        ' Then Form1 must be visible as the main form, with the splash screen gone, disposed or
        ' hidden.
        Assert.True(WaitFor(Function() TypeOf app.ApplicationContext.MainForm Is Global.Div_Creator_2.Form1 AndAlso app.ApplicationContext.MainForm.Visible AndAlso
                                (app.SplashScreen Is Nothing OrElse app.SplashScreen.IsDisposed OrElse Not app.SplashScreen.Visible)), "no main window")
        ' Close has to run on the thread that owns the form, so it goes through Invoke.
        app.ApplicationContext.MainForm.Invoke(New MethodInvoker(AddressOf app.ApplicationContext.MainForm.Close))
        ' Join returns False if the thread is still running after ten seconds.
        Assert.True(ui.Join(10000), "the program did not end with its main window")
        Assert.Null(failure)
    End Sub

End Class
