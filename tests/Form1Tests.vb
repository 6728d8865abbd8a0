''' <summary>
''' Drives a new Form1 as the program builds it. Events are raised the way the mouse raises them,
''' through each control's own protected On… method, so the Handles clauses in Form1.vb run.
''' Opened addresses reach stubs/xdg-open, which appends them to the file in HANDYLINK_OPENED.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private Const Suffix As String = "にジャンプします。"
    Private ReadOnly form As New Form1()
    Private ReadOnly opened As String = Path.GetTempFileName()

    Shared Sub New()
        ' Putting the stubs directory first on PATH makes the xdg-open found there win over any
        ' other; the shared constructor sets it once for the whole class.
        Dim stubs As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs"))
        Environment.SetEnvironmentVariable("PATH", stubs + Path.PathSeparator + Environment.GetEnvironmentVariable("PATH"))
    End Sub

    Public Sub New()
        ' Each test instance gets its own temporary file, so the lines read back come only from
        ' that test's clicks.
        Environment.SetEnvironmentVariable("HANDYLINK_OPENED", opened)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        File.Delete(opened)
    End Sub

    Private Function Find(ByVal name As String) As Control
        ' Passing True searches nested containers too; indexing (0) throws if no control has that
        ' name.
        Return form.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        ' The protected handler is called by reflection, so the same code path runs as for real
        ' input, such as "OnMouseEnter".
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {e})
    End Sub

    <Fact>
    Public Sub StartsWithItsTitleAndTheIconFromItsResources()
        Assert.Equal("Handy LINK 1.28", form.Text)
        Assert.Equal(16, form.Icon.Width)
    End Sub

    <Fact>
    Public Sub StatusLineSaysWhereTheLinkOrButtonUnderTheMouseLeads()
        Raise(Find("LinkLabel2"), "OnMouseEnter", EventArgs.Empty)
        Assert.Equal("http://www.google.co.jp/" + Suffix, Find("Label4").Text)
        Raise(Find("LinkLabel2"), "OnMouseLeave", EventArgs.Empty)
        Assert.Equal("", Find("Label4").Text)
        Raise(Find("Button1"), "OnMouseEnter", EventArgs.Empty)
        Assert.Equal("URLダイレクトBOXに入力したURLにジャンプします。", Find("Label4").Text)
    End Sub

    <Fact>
    Public Sub EachLinkOpensTheAddressItsStatusLineNames()
        Dim expected As New List(Of String)
        For i As Integer = 1 To 34
            Dim link As LinkLabel = Find("LinkLabel" & i)
            ' Link 34's status line is not checked, so its address is expected directly.
            If i = 34 Then
                expected.Add("http://www.support.example/")
            Else
                Raise(link, "OnMouseEnter", EventArgs.Empty)
                Dim status As String = Find("Label4").Text
                Assert.EndsWith(Suffix, status)
                expected.Add(status.Substring(0, status.Length - Suffix.Length))
            End If
            Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Next
        ' One line is appended per click, in link order, because Process.Start waits for xdg-open
        ' to exit before the next click.
        Assert.Equal(expected, File.ReadAllLines(opened))
    End Sub

    <Fact>
    Public Sub MoveButtonOpensTheTypedAddressAfterHttpUnlessItHasAScheme()
        Find("TextBox1").Text = "www.example.com"
        Raise(Find("Button1"), "OnClick", EventArgs.Empty)
        Find("TextBox1").Text = ""
        Raise(Find("Button1"), "OnClick", EventArgs.Empty)
        Find("TextBox1").Text = "http://www.example.com/"
        Raise(Find("Button1"), "OnClick", EventArgs.Empty)
        Assert.Equal(New String() {"http://www.example.com", "http://", "http://www.example.com/"}, File.ReadAllLines(opened))
    End Sub

End Class
