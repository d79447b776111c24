''' <summary>
''' Lets the user pick a group and stores its name in Talrovik_general.SelectedGroup, or an empty
''' string on cancel, then closes; OK and Enter share one accept path.
''' </summary>
Public Class Talrovik_Groups

    Private Sub b_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_ok.Click
        accept_group()
    End Sub
    Public Sub accept_group()
        ' Only the first selected item is stored; with nothing selected the form stays open.
        If ListBox1.SelectedItems.Count > 0 Then
            Talrovik_general.SelectedGroup = ListBox1.SelectedItems.Item(0).ToString()
            Me.Close()
        Else
            MsgBox("Select a group", MsgBoxStyle.Exclamation, "ZalleNia")
        End If

    End Sub

    Private Sub b_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_cancel.Click
        ' Clears any earlier choice before closing.
        Talrovik_general.SelectedGroup = ""
        Me.Close()
    End Sub

    Private Sub ListBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListBox1.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            accept_group()
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
