Imports System
Imports System.IO
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Drawing


Partial Public Class ZalleNia
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Yellow on BR_SAVE marks unsaved edits. The user is asked before another node loads.
    ''' Answering No drops the edits by clearing the mark.
    ''' </summary>
    Private Sub List_Filter_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles List_Filter.AfterSelect

        Try
            If BR_SAVE.BackColor = Color.Yellow Then

                If MessageBox.Show("Do you want to save the changes?", "ZalleNia ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    SaveFiles()
                Else
                    BR_SAVE.BackColor = Color.Transparent
                End If

            End If


            Dim File_name As String = ""
            Dim Type_name As String = ""
            ' A node tagged "GR" is a group heading. Any other tag holds the full path of a
            ' snippet file.
            If List_Filter.SelectedNode IsNot Nothing Then
                File_name = List_Filter.SelectedNode.Tag.ToString
                If File_name = "GR" Then
                    new_all()
                    BR_SAVE.BackColor = Color.Transparent
                    Exit Sub
                End If
                ' Image indexes come in threes, and index mod 3 sets the type: 0 plain text, 1
                ' RTF, 2 macro. An index outside 0 to 8 leaves Type_name empty, so no file loads
                ' and Box_Data keeps its old content.
                If List_Filter.SelectedNode.ImageIndex = 0 Then Type_name = "Text File"
                If List_Filter.SelectedNode.ImageIndex = 1 Then Type_name = "RTF File"
                If List_Filter.SelectedNode.ImageIndex = 2 Then Type_name = "Macro"
                If List_Filter.SelectedNode.ImageIndex = 3 Then Type_name = "Text File"
                If List_Filter.SelectedNode.ImageIndex = 4 Then Type_name = "RTF File"
                If List_Filter.SelectedNode.ImageIndex = 5 Then Type_name = "Macro"
                If List_Filter.SelectedNode.ImageIndex = 6 Then Type_name = "Text File"
                If List_Filter.SelectedNode.ImageIndex = 7 Then Type_name = "RTF File"
                If List_Filter.SelectedNode.ImageIndex = 8 Then Type_name = "Macro"
                Com_Code.Text = List_Filter.SelectedNode.Text
                Com_Code.Enabled = False
                Type_file.Text = Type_name
                Type_file.Enabled = False


                If Type_name = "Text File" Then Box_Data.LoadFile(File_name, RichTextBoxStreamType.PlainText)
                If Type_name = "RTF File" Then Box_Data.LoadFile(File_name, RichTextBoxStreamType.RichText)
                If Type_name = "Macro" Then Box_Data.LoadFile(File_name, RichTextBoxStreamType.PlainText)

                ' Local is the default. The Group test runs after the User test, so a path that
                ' contains both roots is shown as Group.
                Save_IN.Text = "Local"

                If InStr("-" & File_name, talrovik_path2) <> 0 Then Save_IN.Text = "User"
                If InStr("-" & File_name, talrovik_path3) <> 0 Then Save_IN.Text = "Group"
                Save_IN.Enabled = False

                ' The mark is cleared only after LoadFile succeeds. Loading the file does not
                ' count as an edit.
                BR_SAVE.BackColor = Color.Transparent
            End If
        Catch ex As Exception
            ' If any read fails, the whole file list is rebuilt from disk.
            MsgBox("Error reading file", MsgBoxStyle.Critical, "Attention!!!")
            Loadfiles()
        End Try


    End Sub
    ''' <summary>
    ''' Builds List_Group from Talrovik_Groups.ini, then adds files that have no entry and drops
    ''' duplicates. It always rewrites the file at the end.
    ''' </summary>
    Private Sub Load_File_Group()
        Dim posicion As Integer
        Dim i As Integer
        Dim listed As Boolean

        Dim line As String = ""

        Dim itm As ListViewItem
        Dim full_path As String

        List_Group.Items.Clear()

        If File.Exists(Application.StartupPath & "\data\" & "Talrovik_Groups.ini") Then

            Try
                Dim fic As StreamReader = File.OpenText(Application.StartupPath & "\data\" & "Talrovik_Groups.ini")
                Do While (fic.Peek() >= 0)

                    line = fic.ReadLine

                    ' Each line is "path|group", split at the first "|". For example,
                    ' "(USER)\a.txt|Work" has "|" at 13, which gives path "(USER)\a.txt" and group
                    ' "Work". A line without "|", such as a blank one, is skipped.
                    posicion = InStr(line, "|")
                    If posicion = 0 Then Continue Do
                    full_path = line.Remove(posicion - 1, line.Length - posicion + 1)
                    line = line.Remove(0, posicion)

                    full_path = full_path.Replace("(LOCAL)", talrovik_path1)
                    full_path = full_path.Replace("(USER)", talrovik_path2)
                    full_path = full_path.Replace("(GROUP)", talrovik_path3)
                    ' Entries whose file no longer exists are dropped. The next save removes them
                    ' from the ini.
                    If File.Exists(full_path) Then
                        itm = List_Group.Items.Add(full_path)
                        itm.SubItems.Add(line)
                    End If

                Loop
                fic.Close()
            Catch ex As Exception

            End Try

        End If

        ' SubItems(1) of list_all is the file path. A file with no group entry is filed under
        ' "Standard".
        For i = 0 To list_all.Items.Count - 1

            listed = False
            For v = 0 To List_Group.Items.Count - 1

                If list_all.Items(i).SubItems(1).Text = List_Group.Items(v).SubItems(0).Text Then listed = True

            Next v

            If listed = False Then

                itm = List_Group.Items.Add(list_all.Items(i).SubItems(1).Text)
                itm.SubItems.Add("Standard")

            End If

        Next i

        ' Removes entries whose path and group both match. After a removal the indexes shift, so a
        ' is reset and the scan resumes from index 1 after Next.
        For a = 0 To List_Group.Items.Count - 1
            For f = (a + 1) To List_Group.Items.Count - 1
                If List_Group.Items(a).SubItems(0).Text = List_Group.Items(f).SubItems(0).Text Then
                    If List_Group.Items(a).SubItems(1).Text = List_Group.Items(f).SubItems(1).Text Then
                        List_Group.Items(f).Remove()
                        a = 0
                        Exit For
                    End If
                End If
            Next f

        Next a
        Save_Groups()


    End Sub
    ''' <summary>
    ''' Rewrites the ini from List_Group, turning each root back into its placeholder. This is the
    ''' reverse of the expansion in Load_File_Group.
    ''' </summary>
    Private Sub Save_Groups()

        Dim FICHERO_SAVE As String = Application.StartupPath & "\data\" & "Talrovik_Groups.ini"
        If File.Exists(FICHERO_SAVE) Then Kill(FICHERO_SAVE)
        Dim WRITER As New StreamWriter(FICHERO_SAVE)


        Dim NAME_PATH As String

        For i = 0 To List_Group.Items.Count - 1
            NAME_PATH = List_Group.Items(i).SubItems(0).Text

            ' Empty roots are skipped because String.Replace throws on an empty search string.
            If (talrovik_path1 <> "") Then NAME_PATH = NAME_PATH.Replace(talrovik_path1, "(LOCAL)")
            If (talrovik_path2 <> "") Then NAME_PATH = NAME_PATH.Replace(talrovik_path2, "(USER)")
            If (talrovik_path3 <> "") Then NAME_PATH = NAME_PATH.Replace(talrovik_path3, "(GROUP)")
            WRITER.WriteLine(NAME_PATH & "|" & List_Group.Items(i).SubItems(1).Text)
        Next i

        WRITER.Close()

    End Sub

    Private Sub Menu_Groups_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Menu_Groups.Opening

        Try
            If List_Filter.Nodes IsNot Nothing Then

                ' A group node offers only Rename Group. A file node offers the move and Rename
                ' File commands.
                If List_Filter.SelectedNode.Tag.ToString = "GR" Then
                    SentoToExistingGroupToolStripMenuItem.Visible = False
                    senttoNewGroupToolStripMenuItem1.Visible = False
                    RenameGroupToolStripMenuItem1.Visible = True
                    RenameFileToolStripMenuItem.Visible = False
                Else
                    SentoToExistingGroupToolStripMenuItem.Visible = True
                    senttoNewGroupToolStripMenuItem1.Visible = True
                    RenameGroupToolStripMenuItem1.Visible = False
                    RenameFileToolStripMenuItem.Visible = True

                End If

            Else
                Menu_Groups.Hide()
            End If

        Catch ex As Exception
        End Try

    End Sub


    Private Sub senttoNewGroupToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles senttoNewGroupToolStripMenuItem1.Click

        Dim group_name As String
        ' InputBox returns "" on Cancel as well as on empty input, and both leave the groups
        ' unchanged.
        group_name = InputBox("Insert New Group Name", "", "")
        If group_name = "" Then Exit Sub

        For i = 0 To List_Group.Items.Count - 1

            ' Only the first entry for this file path is moved to the new group.
            If List_Group.Items(i).SubItems(0).Text = List_Filter.SelectedNode.Tag.ToString Then

                List_Group.Items(i).SubItems(1).Text = group_name
                Save_Groups()
                update_filter()

                Exit Sub
            End If
        Next i


    End Sub

    Private Sub SentoToExistingGroupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SentoToExistingGroupToolStripMenuItem.Click

        ' Cleared first so that closing the dialog without choosing a group changes nothing.
        Talrovik_general.SelectedGroup = ""

        Dim Talrovik_Groups As New Talrovik_Groups

        Talrovik_Groups.ListBox1.Items.Clear()

        ' Only top-level nodes tagged "GR" are offered as targets.
        For i = 0 To List_Filter.Nodes.Count - 1
            If List_Filter.Nodes(i).Tag.ToString = "GR" Then Talrovik_Groups.ListBox1.Items.Add(List_Filter.Nodes(i).Text)
        Next
        If Talrovik_Groups.ListBox1.Items.Count > 0 Then Talrovik_Groups.ListBox1.SelectedItems.Add(Talrovik_Groups.ListBox1.Items(0))
        Talrovik_Groups.ShowDialog()

        If Talrovik_general.SelectedGroup <> "" Then

            For i = 0 To List_Group.Items.Count - 1

                If List_Group.Items(i).SubItems(0).Text = List_Filter.SelectedNode.Tag.ToString Then
                    List_Group.Items(i).SubItems(1).Text = Talrovik_general.SelectedGroup
                    Save_Groups()
                    update_filter()
                    Exit Sub
                End If
            Next i

        End If

    End Sub

    Private Sub RenameGroupToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RenameGroupToolStripMenuItem1.Click

        Dim group_name As String
        group_name = InputBox("Rename Group :" & List_Filter.SelectedNode.Text, "", "")
        If group_name = "" Then Exit Sub

        For i = 0 To List_Group.Items.Count - 1
            ' Every entry in the old group is renamed. Renaming to the name of an existing group
            ' merges the two.
            If List_Group.Items(i).SubItems(1).Text = List_Filter.SelectedNode.Text Then List_Group.Items(i).SubItems(1).Text = group_name
        Next i

        Save_Groups()
        update_filter()

    End Sub

    Private Sub List_Filter_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles List_Filter.KeyPress

        ' Ctrl+G arrives in KeyPress as character 7, so Ctrl+G opens the menu at the mouse.
        If Asc(e.KeyChar) = 7 Then

            If List_Filter.SelectedNode IsNot Nothing Then
                Menu_Groups.Show()
                Menu_Groups.Left = System.Windows.Forms.Control.MousePosition.X
                Menu_Groups.Top = System.Windows.Forms.Control.MousePosition.Y
            End If

        End If
    End Sub


    Private Sub List_Filter_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles List_Filter.NodeMouseClick

        If e.Button = Windows.Forms.MouseButtons.Right Then
            List_Filter.SelectedNode = e.Node
            Menu_Groups.Show()
            Menu_Groups.Left = System.Windows.Forms.Control.MousePosition.X
            Menu_Groups.Top = System.Windows.Forms.Control.MousePosition.Y
        End If

    End Sub

    Private Sub Com_Code_TextChanged(sender As Object, e As EventArgs) Handles Com_Code.TextChanged
        text_digit.Text = ""
    End Sub

    ''' <summary>
    ''' Typed text that is not one of the three locations reverts to Local.
    ''' </summary>
    Private Sub Save_IN_Validating(sender As Object, e As CancelEventArgs) Handles Save_IN.Validating
        If Save_IN.Text <> "Local" And Save_IN.Text <> "User" And Save_IN.Text <> "Group" Then
            Save_IN.Text = "Local"
        End If
    End Sub

    ''' <summary>
    ''' Typed text that is not one of the three types reverts to RTF File.
    ''' </summary>
    Private Sub Type_file_Validating(sender As Object, e As CancelEventArgs) Handles Type_file.Validating
        If Type_file.Text <> "Text File" And Type_file.Text <> "RTF File" And Type_file.Text <> "Macro" Then
            Type_file.Text = "RTF File"
        End If
    End Sub

    Private Sub RenameFileToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameFileToolStripMenuItem.Click

        If List_Filter.SelectedNode IsNot Nothing Then
            Dim ZalleNia_Rename As New ZalleNia_Rename
            ZalleNia_Rename.t_Code1.Text = List_Filter.SelectedNode.Text
            ZalleNia_Rename.t_Code2.Text = List_Filter.SelectedNode.Text
            ZalleNia_Rename.t_path.Text = List_Filter.SelectedNode.Tag.ToString
            ' Timerx is paused while the modal rename dialog is open. It resumes only after the
            ' lists are reloaded with the new name.
            Timerx.Enabled = False
            ZalleNia_Rename.ShowDialog(Me)
            Loadfiles()
            update_filter()
            Timerx.Enabled = True

        End If
    End Sub

    Private Sub ZalleNia_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        If Me.WindowState = FormWindowState.Minimized Then VISUAL_FORM = False
    End Sub

    Private Sub XToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles XToolStripMenuItem.Click
        VISUAL_FORM = False
    End Sub


    Private Sub LicenseToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles b_license.Click

        Dim Talrovik_License As New Talrovik_License
        Talrovik_License.ShowDialog(Me)
        check_license()

    End Sub

    Private Sub check_license()

        Dim Talrovik_License As Talrovik_License
        ' 0 means registered: the version shows in the title and the licence menu is hidden. 1
        ' keeps the features enabled but shows the licence menu. Above 1, the features are
        ' disabled and the licence dialog opens again.
        Dim Card_ed As Integer = Talrovik_general.check_registration_Data()
        If Card_ed <> 0 Then
            b_license.Visible = True
            If Card_ed > 1 Then
                en_KR.Enabled = False
                CK_key.Checked = False
                Talrovik_License = New Talrovik_License
                Talrovik_License.ShowDialog(Me)
                If Talrovik_general.check_registration_Data() > 1 Then
                    ' The tray icon is hidden before End so no stale icon stays in the
                    ' notification area after the process stops.
                    Icon_down.Visible = False
                    End
                End If
            Else
                Me.Text = "ZalleNia ( trial: " & Talrovik_general.License_GimmeDays() & " days left )"
                en_KR.Enabled = True
                CK_key.Checked = True
            End If
        Else
            Me.Text = "ZalleNia ( ver " & Application.ProductVersion & " )"
            b_license.Visible = False
            en_KR.Checked = True
            CK_key.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Reads the folders and the balloon setting, then reloads the lists. The Local folder is the
    ''' data folder beside the program unless Path_std_enabled is "False".
    ''' </summary>
    Private Sub reset_path()
        talrovik_path1 = ""
        If Load_Settings_Ini("Path_std_enabled") <> "False" Then talrovik_path1 = Application.StartupPath & "\data"
        talrovik_path2 = Load_Settings_Ini("Path_user")
        talrovik_path3 = Load_Settings_Ini("Path_group")
        CK_balloon.Checked = (Load_Settings_Ini("balloon") = "True")
        Loadfiles()
    End Sub

    Private Sub Loadfiles()
        list_all.Items.Clear()
        Load_FILES(talrovik_path1)
        Load_FILES(talrovik_path2)
        Load_FILES(talrovik_path3)
        Load_File_Group()
        update_filter()
        Add_List()
    End Sub

    ''' <summary>
    ''' Rebuilds the tree: a node tagged "GR" for each group, and under it a node for each of its
    ''' files whose code contains the Search text. A file node's Tag is its full path and its image
    ''' is that of its list_all row, which tells type and place.
    ''' </summary>
    Private Sub update_filter()
        List_Filter.Nodes.Clear()
        For i = 0 To List_Group.Items.Count - 1
            Dim full_path As String = List_Group.Items(i).SubItems(0).Text
            Dim group_name As String = List_Group.Items(i).SubItems(1).Text
            For Each itm As ListViewItem In list_all.Items
                If itm.SubItems(1).Text = full_path And itm.Text.ToUpper.Contains(t_Search.Text.ToUpper) Then
                    If Not List_Filter.Nodes.ContainsKey(group_name) Then List_Filter.Nodes.Add(group_name, group_name, 9, 10).Tag = "GR"
                    List_Filter.Nodes(group_name).Nodes.Add(full_path, itm.Text, itm.ImageIndex, itm.ImageIndex).Tag = full_path
                End If
            Next
        Next
        List_Filter.ExpandAll()
    End Sub

    Private Sub Load_Codes()
        Talrovik_Codes.Load_File_Desc(list_codes)
        Add_Codes(CodeList)
        Add_Codes(Code_list_Text)
        Add_Codes(Code_list_macro)
    End Sub

    Private Sub rename_code()
        ' A group node has no file; the tree menu offers Rename File only on file nodes too.
        If List_Filter.SelectedNode IsNot Nothing AndAlso List_Filter.SelectedNode.Tag.ToString <> "GR" Then RenameFileToolStripMenuItem_Click(Nothing, Nothing)
    End Sub

    Private Sub NewCodeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewCodeToolStripMenuItem.Click
        new_all()
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        SaveFiles()
    End Sub

    Private Sub RenameCodeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameCodeToolStripMenuItem.Click, b_rename.Click
        rename_code()
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        remove_code()
    End Sub

    Private Sub InformationToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles InformationToolStripMenuItem.Click, AboutToolStripMenuItem.Click
        Dim Talrovik_About As New Talrovik_About
        Talrovik_About.ShowDialog(Me)
    End Sub

End Class
