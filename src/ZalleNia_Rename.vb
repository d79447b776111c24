''' <summary>
''' Renames a file by replacing a code that sits just before its four-character extension with a new
''' code, moving the file unless the target path already exists. Enter and OK both run the same
''' save.
''' </summary>
Public Class ZalleNia_Rename

    Private Sub t_Code2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles t_Code2.KeyPress
        If e.KeyChar = Chr(13) Then
            proc_save()
        End If
    End Sub
    Private Sub b_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_ok.Click
        proc_save()
    End Sub
    Sub proc_save()
        t_Code2.Text = t_Code2.Text.Replace(" ", "")
        ' An empty code only clears the target path and leaves the form open.
        If t_Code2.Text = "" Then
            t_path2.Text = ""
            Exit Sub
        End If
        Dim Path As String = t_path.Text
        Dim extension As String = Path
        extension = extension.Remove(0, extension.Length - 4)
        Dim tail_length As Integer = 4 + t_Code1.Text.Length
        ' With the path "C:\a\scan_17.pdf" and old code "17", six characters go, and code "42"
        ' gives "C:\a\scan_42.pdf".
        Path = Path.Remove(Path.Length - tail_length, tail_length)
        Path = Path & t_Code2.Text & extension
        t_path2.Text = Path
        If IO.File.Exists(t_path2.Text) = True Then
            MsgBox("This Code exist!!!", MsgBoxStyle.Critical, "Attention!!!!")
        Else
            Try
                IO.File.Move(t_path.Text, t_path2.Text)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Attention!!!!")
            End Try
        End If
        Me.Close()
    End Sub
End Class
