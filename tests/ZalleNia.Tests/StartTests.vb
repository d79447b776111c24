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
            d.Close()
        Next
        main.Close()
    End Sub

    <Fact>
    Public Sub StartInTrialShowsTheDaysLeftAndReadsTheKeyboard()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Assert.Contains("30 days left", main.Text)
        Assert.True(main.b_license.Visible)
        Assert.True(main.CK_key.Checked)
        ' The trial starts at the first run, on today's day number.
        Assert.Equal(CStr(DateDiff(DateInterval.Day, CDate("01/01/2000"), Today())), Registry.LocalMachine.CreateSubKey("Software\\Microsoft\\Wabbe").GetValue("DX1"))
        main.Close()
    End Sub

End Class
