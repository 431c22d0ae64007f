''' <summary>
''' Stand-in for the Chromium-based browser control of the same name, which no registry here serves.
''' It renders nothing: it keeps each page given to LoadHTML in a back/forward history and shows the
''' current page's HTML as plain read-only text.
''' </summary>
Public Class WebControl
    Inherits System.Windows.Forms.TextBox

    Private ReadOnly pages As New System.Collections.Generic.List(Of String)
    Private current As Integer = -1

    Public Sub New(container As System.ComponentModel.IContainer)
        container.Add(Me)
        Multiline = True
        [ReadOnly] = True
        ScrollBars = System.Windows.Forms.ScrollBars.Both
    End Sub

    ''' <summary>Shows the HTML as a new page, dropping the pages ahead of the current one.</summary>
    Public Sub LoadHTML(html As String)
        pages.RemoveRange(current + 1, pages.Count - current - 1)
        pages.Add(html)
        ShowPage(current + 1)
    End Sub

    Public Sub GoBack()
        If current > 0 Then ShowPage(current - 1)
    End Sub

    Public Sub GoForward()
        If current < pages.Count - 1 Then ShowPage(current + 1)
    End Sub

    Private Sub ShowPage(index As Integer)
        current = index
        Text = pages(index)
    End Sub

End Class
