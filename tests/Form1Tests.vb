Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

'Windows Forms under Mono wants one thread: every test that makes a form stays in this class.
'The browser jobs need the engine stand-in: run with MONO_BROWSER_ENGINE=webkit (see README).
Public Class Form1Tests

    ''' <summary>
    ''' The address a freshly made form is expected to show before any navigation; the start-page,
    ''' refresh and back tests all compare against it.
    ''' </summary>
    Private Const StartPage As String = "https://info.com/"

    'Makes Form1 the way the program does, through My.MyApplication's OnCreateMainForm.
    Private Class Program
        Inherits calrafen.My.MyApplication

        ''' <summary>
        ''' OnCreateMainForm is protected on the application base, so this derived class exists to
        ''' call it; the call sets MainForm, which is then cast back to the concrete form type.
        ''' </summary>
        Public Function CreateForm1() As calrafen.Form1
            OnCreateMainForm()
            Return CType(MainForm, calrafen.Form1)
        End Function
    End Class

    Private Shared Function OpenForm1() As calrafen.Form1
        Dim form As calrafen.Form1 = New Program().CreateForm1()
        form.Show()
        ' The caller owns the returned form and disposes it through Using.
        Return form
    End Function

    Private Shared Sub Click(box As PictureBox)
        ' OnClick is not public on Control, so reflection calls it to raise Click and run the same
        ' handlers a user's click would.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    Private Shared Sub Go(form As calrafen.Form1, address As String)
        ' Typing into TextBox1 and then clicking PictureBox5 is how these tests start a navigation
        ' to an address.
        form.TextBox1.Text = address
        Click(form.PictureBox5)
    End Sub

    Private Shared Function WritePage(name As String) As String
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), name)
        ' Each page's text holds its own file name, so two pages written by one test differ in
        ' content as well as path.
        IO.File.WriteAllText(path, "<p>" & name & "</p>")
        ' AbsoluteUri gives a file URI string in the same form the tests read back from
        ' WebBrowser1.Url.
        Return New Uri(path).AbsoluteUri
    End Function

    <Fact>
    Public Sub StartShowsForm1AtTheStartPage()
        Dim shown As Form = Nothing
        Dim address As Uri = Nothing
        ' Main runs the message loop until the main form closes, so this Idle handler records the
        ' first open form and its address, then closes it to let Main return; the Nothing check
        ' makes later Idle events do nothing.
        Dim closeWhenShown As EventHandler =
            Sub(sender, e)
                If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                    shown = Application.OpenForms(0)
                    address = CType(shown, calrafen.Form1).WebBrowser1.Url
                    shown.Close()
                End If
            End Sub
        AddHandler Application.Idle, closeWhenShown
        Try
            calrafen.My.MyApplication.Main(New String() {})
        Finally
            ' Removing the handler in Finally keeps it from firing in later tests' message loops
            ' on this same thread.
            RemoveHandler Application.Idle, closeWhenShown
        End Try
        Assert.IsType(Of calrafen.Form1)(shown)
        Assert.Equal(StartPage, address.AbsoluteUri)
    End Sub

    <Fact>
    Public Sub GoOpensTheTypedAddress()
        Dim page As String = WritePage("calrafen-go.html")
        Using form As calrafen.Form1 = OpenForm1()
            Go(form, page)
            Assert.Equal(page, form.WebBrowser1.Url.AbsoluteUri)
        End Using
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveThroughTheHistory()
        Dim first As String = WritePage("calrafen-first.html")
        Dim second As String = WritePage("calrafen-second.html")
        Using form As calrafen.Form1 = OpenForm1()
            Go(form, first)
            Go(form, second)
            Click(form.PictureBox2)
            Assert.Equal(first, form.WebBrowser1.Url.AbsoluteUri)
            Click(form.PictureBox1)
            Assert.Equal(second, form.WebBrowser1.Url.AbsoluteUri)
        End Using
    End Sub

    <Fact>
    Public Sub HomeOpensInfoCom()
        Using form As calrafen.Form1 = OpenForm1()
            Click(form.PictureBox3)
            Assert.Equal("http://www.info.com/", form.WebBrowser1.Url.AbsoluteUri)
        End Using
    End Sub

    <Fact>
    Public Sub RefreshLoadsTheSamePageAgain()
        Dim page As String = WritePage("calrafen-refresh.html")
        Using form As calrafen.Form1 = OpenForm1()
            Go(form, page)
            Dim loads As New List(Of String)
            ' The handler is added after the first Go, so only navigations started by the refresh
            ' click are counted, and exactly one, to the same page, is expected.
            AddHandler form.WebBrowser1.Navigating, Sub(sender, e) loads.Add(e.Url.AbsoluteUri)
            Click(form.PictureBox4)
            Assert.Equal(New String() {page}, loads)
            ' If refresh had added a history entry, one Back would land on the page again instead
            ' of the start page.
            Click(form.PictureBox2)
            Assert.Equal(StartPage, form.WebBrowser1.Url.AbsoluteUri)
            Assert.False(form.WebBrowser1.CanGoBack)
        End Using
    End Sub

    <Fact>
    Public Sub BackWithNoPageBehindStaysPut()
        Using form As calrafen.Form1 = OpenForm1()
            ' With only the start page in history, Back is expected to leave the address
            ' unchanged.
            Click(form.PictureBox2)
            Assert.Equal(StartPage, form.WebBrowser1.Url.AbsoluteUri)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyAddressOpensABlankPage()
        Using form As calrafen.Form1 = OpenForm1()
            Go(form, "")
            Assert.Equal("about:blank", form.WebBrowser1.Url.AbsoluteUri)
        End Using
    End Sub
End Class
