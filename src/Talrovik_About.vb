Option Strict On
Public NotInheritable Class Talrovik_About

    ''' <summary>
    ''' On load, the application's version string is appended to the label's existing designer text,
    ''' so that text acts as the prefix.
    ''' </summary>
    Private Sub Talrovik_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.l_ver.Text = Me.l_ver.Text & My.Application.Info.Version.ToString
    End Sub

    ''' <summary>
    ''' Clicking OK only closes the form, and nothing is passed back to the caller.
    ''' </summary>
    Private Sub b_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_OK.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
