' Shows and stores licensing details: on load it fills the computer code from a helper and any
' saved username and activation code from a machine-wide registry key, and the activate button
' writes all three back to that same key. The purchase link is rebuilt from the software, username
' and computer-code fields on load and whenever the username field is validated.
Imports Microsoft.Win32
Public Class Talrovik_License

    Private Sub Talrovik_License_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' CreateSubKey opens the key if it exists or creates it, so the reads below never face a
        ' missing key.
        Dim RegKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\\TalrovikSoftware\\Zallenia")
        pc_CODE.Text = Talrovik_general.Get_PC_Code()
        ' Each value is copied only when present, so a new key leaves the field as designed.
        If RegKey.GetValue("Activation Code") Is Nothing = False Then activa.Text = RegKey.GetValue("Activation Code").ToString
        If RegKey.GetValue("Username") Is Nothing = False Then Username.Text = RegKey.GetValue("Username").ToString
        set_link()
    End Sub

    Private Sub b_activa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_activa.Click
        Dim RegKey As RegistryKey = Registry.LocalMachine.CreateSubKey("Software\\TalrovikSoftware\\Zallenia")
        RegKey.SetValue("Username", Username.Text)
        RegKey.SetValue("Activation Code", activa.Text)
        RegKey.SetValue("ComputerCode", pc_CODE.Text)
    End Sub
    Sub set_link()
        Dim Link As String
        Link = "http://www.vendor.example/buySoftware.asp?Soft=" & Software.Text
        Link = Link & "&Username=" & Username.Text
        Link = Link & "&PCCode=" & pc_CODE.Text
        ' Clearing first keeps a single link spanning the whole label text, so each rebuild
        ' replaces the target.
        Link_request.Links.Clear()
        Link_request.Links.Add(0, Link_request.Text.Length, Link)
    End Sub
    Private Sub Username_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Username.Validating
        set_link()
    End Sub
    Private Sub Link_request_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Link_request.LinkClicked
        System.Diagnostics.Process.Start(e.Link.LinkData.ToString)
    End Sub
End Class
