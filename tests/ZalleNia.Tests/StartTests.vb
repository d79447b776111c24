Imports Microsoft.Win32

Public Class StartTests

    <Fact>
    Public Sub MainFormAndEveryDialogOpenWithTheirResources()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Assert.True(main.Visible)
        Assert.Equal(11, main.IMX1.Images.Count)
        Assert.NotNull(main.Icon_down.Icon)
        Dim dialogs() As Form = {New Global.ZalleNia.ZalleNia_Options, New Global.ZalleNia.Talrovik_Codes, New Global.ZalleNia.Talrovik_About,
                                 New Global.ZalleNia.Talrovik_License, New Global.ZalleNia.ZalleNia_Rename, New Global.ZalleNia.Talrovik_Groups}
        For Each d As Form In dialogs
            d.Show(main)
            Pump(50)
            Assert.True(d.Visible, d.Name)
            d.Dispose()
        Next
        main.Dispose()
    End Sub

    <Fact>
    Public Sub StartInTrialShowsTheDaysLeftAndReadsTheKeyboard()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Assert.Contains("30 days left", main.Text)
        Assert.True(main.b_license.Visible)
        Assert.True(main.CK_key.Checked)
        ' The trial starts at the first run, on today's day number.
        Assert.Equal(CStr(DateDiff(DateInterval.Day, CDate("01/01/2000"), Today())), Registry.LocalMachine.CreateSubKey("Software\\Microsoft\\Wabbe").GetValue("DX1"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub AnExpiredTrialOpensTheLicenseAndEndsTheProgram()
        FreshStart()
        Dim day_now As Long = DateDiff(DateInterval.Day, CDate("01/01/2000"), Today())
        Using trial As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\\Microsoft\\Wabbe")
            trial.SetValue("DX1", day_now - 40)
            trial.SetValue("DX2", day_now - 1)
        End Using
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Application.StartupPath, "ZalleNia.exe") & """") With {.UseShellExecute = False})
        Dim seen As New List(Of String)
        For tries As Integer = 1 To 30
            If program.WaitForExit(1000) Then Exit For
            ' The active window: the messages ("Trial Period expired") are answered with their OK
            ' button, the licence dialog is closed as a person would close it.
            Dim xdo As Process = Process.Start(New ProcessStartInfo("xdotool", "getactivewindow getwindowname") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim title As String = xdo.StandardOutput.ReadToEnd.Trim
            xdo.WaitForExit()
            If title = "ZalleNia License" Then
                seen.Add(title)
                Process.Start("xdotool", "key alt+F4").WaitForExit()
            ElseIf title = "ZalleNia" Then
                seen.Add(title)
                Process.Start("bash", "-c ""eval $(xdotool getactivewindow getwindowgeometry --shell); xdotool mousemove --window $WINDOW $((WIDTH/2)) $((HEIGHT-23)) click 1""").WaitForExit()
            End If
        Next
        Dim ended As Boolean = program.HasExited
        If Not ended Then program.Kill()
        FreshStart()
        Assert.True(ended, String.Join(",", seen))
        ' A message, the licence dialog, the message again after it, then the end.
        Assert.Equal("ZalleNia", seen.First)
        Assert.Contains("ZalleNia License", seen)
        Assert.Equal("ZalleNia", seen.Last)
    End Sub

End Class
