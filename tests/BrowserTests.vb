Imports System.Threading
Imports System.Windows.Forms
Imports Awesomium.Windows.Forms
Imports Div_Creator_2
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The pop-out browser as the main window joins it. Each test runs on a new UI thread, which has
''' default form instances of its own.
''' </summary>
Public Class BrowserTests

    ''' <summary>
    ''' Runs the job on a new STA thread, so the per-thread default form instances start empty for
    ''' each test. Any exception is caught there and thrown again on the test thread, wrapped, with
    ''' the original kept as the inner exception.
    ''' </summary>
    Private Shared Sub OnUiThread(job As Action(Of Global.Div_Creator_2.My.MyProject.MyForms))
        Dim failure As Exception = Nothing
        Dim ui As New Thread(
            Sub()
                ' Default instances are per thread, so these forms belong to this test alone.
                Dim forms = Global.Div_Creator_2.My.MyProject.Forms
                Try
                    forms.Form1.Show()
                    job(forms)
                Catch ex As Exception
                    failure = ex
                Finally
                    forms.Form1.Close()
                    ' The code reads m_Form3 rather than Form3 because reading Form3 would create
                    ' a browser just to close it.
                    If forms.m_Form3 IsNot Nothing Then forms.m_Form3.Close()
                End Try
            End Sub)
        ' Windows Forms controls need a single-threaded apartment.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ui.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Private Shared Function Shown(browser As Form3) As String
        ' Single throws unless Form3 holds exactly one WebControl.
        Return browser.Controls.OfType(Of WebControl)().Single().Text
    End Function

    ''' <summary>Types the HTML into the main window and lets the browser's timer tick.</summary>
    Private Shared Sub Type(forms As Global.Div_Creator_2.My.MyProject.MyForms, html As String)
        ' Setting the text raises TextChanged, which starts Timer1 only while Form3 is open.
        forms.Form1.TextBox18.Text = html
        Dim deadline = DateTime.Now.AddSeconds(5)
        ' Pumps messages until the timer has disabled itself after its tick, or five seconds pass.
        ' A timeout does not fail here; the assertions that follow catch it.
        Do While forms.Form3.Timer1.Enabled AndAlso DateTime.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub OpeningShowsTheHtmlAsItStands()
        OnUiThread(
            Sub(forms)
                ' The text is set before the browser opens, so no timer runs, and the browser must
                ' show this text when it opens.
                forms.Form1.TextBox18.Text = "<div>first</div>"
                forms.Form1.Button1.PerformClick()
                Assert.True(forms.Form3.Visible)
                Assert.Equal("<div>first</div>", Shown(forms.Form3))
            End Sub)
    End Sub

    <Fact>
    Public Sub AChangeReloadsOnceAfterOneTick()
        OnUiThread(
            Sub(forms)
                forms.Form1.Button1.PerformClick()
                Type(forms, "<div>changed</div>")
                Assert.Equal("<div>changed</div>", Shown(forms.Form3))
                Assert.False(forms.Form3.Timer1.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub TypingWithTheBrowserClosedCreatesNone()
        OnUiThread(
            Sub(forms)
                forms.Form1.TextBox18.Text = "<div>unseen</div>"
                ' The field is read directly because reading Form3 would create the form. Null
                ' shows that typing did not create one.
                Assert.Null(forms.m_Form3)
                forms.Form1.Button1.PerformClick()
                Dim closed = forms.Form3
                closed.Close()
                forms.Form1.TextBox18.Text = "<div>after close</div>"
                ' If TextChanged had touched Form3, the closed instance would have been replaced,
                ' and this assertion would fail.
                Assert.Same(closed, forms.m_Form3)
            End Sub)
    End Sub

    <Fact>
    Public Sub BackAndForwardGoThroughTheShownPagesAndStopAtTheEnds()
        OnUiThread(
            Sub(forms)
                forms.Form1.TextBox18.Text = "A"
                forms.Form1.Button1.PerformClick()
                Type(forms, "B")
                Type(forms, "C")
                Dim browser = forms.Form3
                ' The history holds A, B, C with C current. Going back shows B, then A, then A
                ' again, because GoBack stops at index 0.
                For Each expected In {"B", "A", "A"}
                    browser.Button1.PerformClick()
                    Assert.Equal(expected, Shown(browser))
                Next
                ' Going forward shows B, then C, then C again, because GoForward stops at the last
                ' page.
                For Each expected In {"B", "C", "C"}
                    browser.Button2.PerformClick()
                    Assert.Equal(expected, Shown(browser))
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub AlwaysOnTopStartsOnAndTurnsOffAndOn()
        OnUiThread(
            Sub(forms)
                forms.Form1.Button1.PerformClick()
                Dim browser = forms.Form3
                ' The check box starts checked, and TopMost follows it both ways.
                Assert.True(browser.CheckBox1.Checked)
                Assert.True(browser.TopMost)
                browser.CheckBox1.Checked = False
                Assert.False(browser.TopMost)
                browser.CheckBox1.Checked = True
                Assert.True(browser.TopMost)
            End Sub)
    End Sub

End Class
