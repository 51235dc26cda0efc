Imports System.Windows.Forms
Imports Xunit

'Windows Forms under Mono wants one thread: every test that makes a form stays in this class.
Public Class Form1Tests

    <Fact>
    Public Sub StartShowsForm1AsTheMainWindow()
        Dim shown As Form = Nothing
        Dim closeWhenShown As EventHandler =
            Sub(sender, e)
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeWhenShown
        Try
            calrafen.My.MyApplication.Main(New String() {})
        Finally
            RemoveHandler Application.Idle, closeWhenShown
        End Try
        Assert.IsType(Of calrafen.Form1)(shown)
    End Sub
End Class
