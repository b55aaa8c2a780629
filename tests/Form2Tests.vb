Imports System.Windows.Forms
Imports Xunit

Public Class Form2Tests

    <Fact>
    Public Sub StartMakesForm2TheMainWindowAndOpensIt()
        Dim app As New X32_or_X64.My.MyApplication()
        Dim opened As Form = Nothing
        Dim openedVisible As Boolean = False
        ' Runs once the message loop goes idle, grabbing the first open form, recording whether it
        ' was shown, and closing it so the blocking Run call returns; the Nothing check makes it
        ' act only once.
        Dim closeOpened As EventHandler = Sub(sender, e)
                                              If opened Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                                                  opened = Application.OpenForms(0)
                                                  openedVisible = opened.Visible
                                                  opened.Close()
                                              End If
                                          End Sub
        AddHandler Application.Idle, closeOpened
        Try
            app.Run(New String() {})
        Finally
            ' Application.Idle is shared, so the handler is detached to keep it from closing forms
            ' in later tests.
            RemoveHandler Application.Idle, closeOpened
        End Try
        Assert.IsType(Of X32_or_X64.Form2)(opened)
        Assert.True(openedVisible)
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheModelessWindow()
        Dim about As New X32_or_X64.Form2()
        Try
            about.Show()
            about.CloseButton.PerformClick()
            ' Closing a form opened with Show disposes it, so IsDisposed confirms the close.
            Assert.True(about.IsDisposed)
        Finally
            ' Releases the form even when the click or assertion fails.
            about.Dispose()
        End Try
    End Sub

End Class
