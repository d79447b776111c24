''' <summary>
''' Options dialog that fills its controls from Load_Settings_Ini and writes them back as
''' pipe-separated key|value lines to Talrovik_Settings.ini in the data folder when OK is pressed.
''' Boolean values are written as "True" or "False", and the load code compares against those exact
''' strings. The CheckedChanged handlers keep each optional path's checkbox and text in step: a box
''' cannot stay checked with empty text, and unchecking it clears the text.
''' </summary>
Public Class ZalleNia_Options

    Private Sub ZalleNia_Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Path1.Text = Application.StartupPath & "\data\"
        ' Only the exact string "False" unchecks the standard path; any other value, including an
        ' empty one, leaves it checked.
        If Load_Settings_Ini("Path_std_enabled") = "False" Then
            CK_path1.Checked = False

        Else
            CK_path1.Checked = True
        End If

        Path2.Text = Load_Settings_Ini("Path_user")
        Path3.Text = Load_Settings_Ini("Path_group")

        ' The user and group checkboxes come from whether their paths are non-empty, not from the
        ' *_enabled keys that file_save writes.
        If Path2.Text <> "" Then
            Ck_path2.Checked = True
        End If
        If Path3.Text <> "" Then
            CK_path3.Checked = True
        End If

        ' Only "True" checks the balloon box; anything else leaves the box at its designer state.
        If Load_Settings_Ini("balloon") = "True" Then
            ck_balloon.Checked = True

        End If
        If Load_Settings_Ini("Code_Enaled") = "True" Then
            CK_Code.Checked = True
        Else
            CK_Code.Checked = False
        End If
        Code.Text = Load_Settings_Ini("Code")


    End Sub

    Private Sub B_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_cancel.Click
        Close()
    End Sub

    Private Sub b_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_OK.Click
        file_save()
        Close()
    End Sub
    ''' <summary>
    ''' Each save rewrites the whole file, so the Code lines disappear whenever CK_Code is
    ''' unchecked, and the next load then leaves CK_Code unchecked.
    ''' </summary>
    Private Sub file_save()


        Try
            Using writer As New IO.StreamWriter(Application.StartupPath & "\data\Talrovik_Settings.ini")
                With writer
                    .WriteLine("Path_std_enabled|" & CK_path1.Checked)
                    .WriteLine("Path_user|" & Path2.Text)
                    .WriteLine("Path_user_enabled|" & Ck_path2.Checked)
                    .WriteLine("Path_group|" & Path3.Text)
                    .WriteLine("Path_group_enabled|" & CK_path3.Checked)
                    .WriteLine("balloon|" & ck_balloon.Checked)
                    If CK_Code.Checked = True Then
                        .WriteLine("Code_Enaled|" & CK_Code.Checked)
                        .WriteLine("Code|" & Code.Text)
                    End If
                    .Close()
                End With
            End Using
        Catch ex As Exception
            ' After an error, b_OK_Click still closes the form, so unsaved changes are lost.
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub b_folder1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_folder1.Click
        FolderBrowserDialog1.SelectedPath = Path2.Text
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The text is set before the box is checked so that Ck_path2_CheckedChanged sees a
            ' non-empty path and keeps the check.
            Path2.Text = FolderBrowserDialog1.SelectedPath
            Ck_path2.Checked = True
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FolderBrowserDialog1.SelectedPath = Path3.Text
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Path3.Text = FolderBrowserDialog1.SelectedPath
            CK_path3.Checked = True


        End If


    End Sub

    Private Sub Ck_path2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ck_path2.CheckedChanged
        If Ck_path2.Checked = True And Path2.Text = "" Then
            ' Resetting Checked here fires this handler again, and that nested call clears the
            ' already empty text.
            Ck_path2.Checked = False

        End If
        If Ck_path2.Checked = False Then
            Path2.Text = ""

        End If

    End Sub

    Private Sub CK_path3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK_path3.CheckedChanged
        If CK_path3.Checked = True And Path3.Text = "" Then
            CK_path3.Checked = False
        End If
        If CK_path3.Checked = False Then
            Path3.Text = ""
        End If

    End Sub
End Class
