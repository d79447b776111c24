Public Class KeyboardTests

    ' A snippet file in the Local folder, then the main window with focus in its Search box.
    Private Shared Function Ready(ByVal ParamArray files() As String) As Global.ZalleNia.ZalleNia
        Dim main As Global.ZalleNia.ZalleNia = OpenMain(files)
        Pump(100)
        main.Activate()
        main.t_Search.Focus()
        Pump(300)
        Return main
    End Function

    <Fact>
    Public Sub ATypedCodeBecomesItsTextSnippet()
        Dim main As Global.ZalleNia.ZalleNia = Ready("hello.txt", "Hello (world)!")
        TypeKeys("hello")
        Assert.True(WaitFor(Function() main.t_Search.Text = "Hello (world)!"), main.t_Search.Text)
        Assert.Equal("", main.text_digit.Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub AMacroSnippetIsPlayedAsKeys()
        Dim main As Global.ZalleNia.ZalleNia = Ready("mk1.mac", "+ab1")
        TypeKeys("mk1")
        Assert.True(WaitFor(Function() main.t_Search.Text = "Ab1"), main.t_Search.Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub CodesInATextSnippetBecomeTheirDescriptions()
        Dim main As Global.ZalleNia.ZalleNia = Ready("sig.txt", "Yours, <<NAME>>", "Talrovik_Codes.ini", "NAME|Ann (Lee)")
        TypeKeys("sig")
        Assert.True(WaitFor(Function() main.t_Search.Text = "Yours, Ann (Lee)"), main.t_Search.Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub AnRtfSnippetTakesInOtherRtfSnippetsAndCodes()
        Dim main As Global.ZalleNia.ZalleNia = Ready("inner.rtf", "{\rtf1\ansi {\b bold}}", "outer.rtf", "{\rtf1\ansi Dear [INNER] <<NAME>>}", "Talrovik_Codes.ini", "NAME|Ann")
        TypeKeys("outer")
        Assert.True(WaitFor(Function() main.t_Search.Text.Replace(vbLf, "") = "Dear bold Ann"), main.t_Search.Text)
        Assert.Contains("\b", main.rtf_temp.Rtf)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub WithReadingOffOrNoCodeTheTypingStays()
        Dim main As Global.ZalleNia.ZalleNia = Ready("hello.txt", "Hello")
        TypeKeys("nocode")
        Assert.True(WaitFor(Function() main.t_Search.Text = "nocode"))
        main.t_Search.Text = ""
        main.en_KR.PerformClick()
        Assert.False(main.CK_key.Checked)
        Assert.True(main.Icon_Disabled.Visible)
        TypeKeys("hello")
        Assert.True(WaitFor(Function() main.t_Search.Text = "hello"))
        Pump(500)
        Assert.Equal("hello", main.t_Search.Text)
        main.Dispose()
    End Sub

End Class
