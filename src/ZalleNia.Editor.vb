Imports System.IO
Imports System.Drawing.Imaging


Partial Public Class ZalleNia
    Inherits System.Windows.Forms.Form

    ''''''''VARIABLE GLOBAL''''''
    Dim VISUAL_FORM As Boolean
    Dim talrovik_path1 As String
    Dim talrovik_path2 As String
    Dim talrovik_path3 As String
    Dim Showing_font As Boolean

    ''' <summary>
    ''' Lists the .txt, .rtf and .mac files of one folder in list_all. An empty path is skipped
    ''' silently. A missing folder or a read error shows a message, and rows added before an error
    ''' stay.
    ''' </summary>
    Private Sub Load_FILES(ByVal path1 As String)
        If path1 <> "" Then
            If Not System.IO.Directory.Exists(path1) Then
                MsgBox("Path: " & path1 & " doesn' exist", MsgBoxStyle.Critical, "ZalleNia")
            Else
                Try
                    Dim files() As String = System.IO.Directory.GetFiles(path1)
                    For Each fil As String In files
                        ' The last four characters are taken as the extension, e.g.
                        ' "C:\R\hello.txt" gives ".TXT". Extensions of any other length never
                        ' match.
                        Dim ext As String = fil.Remove(0, fil.Length - 4).ToUpper
                        If ext = ".RTF" Or ext = ".TXT" Or ext = ".MAC" Then
                            Dim full_path As String = fil
                            ' Assumes path1 has no trailing separator: "C:\R\hello.txt" with path1
                            ' "C:\R" gives "hello.txt", then "hello" below.
                            Dim code_name As String = fil.Remove(0, path1.Length + 1)
                            code_name = code_name.Remove(code_name.Length - 4, 4)
                            Dim itm As ListViewItem = list_all.Items.Add(code_name)
                            ' The full path is kept as the second column; Add_List reads it back
                            ' from SubItems(1).
                            itm.SubItems.Add(full_path)
                            ' Image index is folder times three plus type: Local 0-2, User 3-5,
                            ' Group 6-8, each in the order TXT, RTF, MAC. A path matching none
                            ' keeps the default index. If two folder paths are equal, the later
                            ' block wins.
                            If path1 = talrovik_path1 Then
                                If ext = ".TXT" Then itm.ImageIndex = 0
                                If ext = ".RTF" Then itm.ImageIndex = 1
                                If ext = ".MAC" Then itm.ImageIndex = 2
                            End If
                            If path1 = talrovik_path2 Then
                                If ext = ".TXT" Then itm.ImageIndex = 3
                                If ext = ".RTF" Then itm.ImageIndex = 4
                                If ext = ".MAC" Then itm.ImageIndex = 5
                            End If
                            If path1 = talrovik_path3 Then
                                If ext = ".TXT" Then itm.ImageIndex = 6
                                If ext = ".RTF" Then itm.ImageIndex = 7
                                If ext = ".MAC" Then itm.ImageIndex = 8
                            End If
                        End If
                    Next
                Catch ex As Exception
                    MsgBox("LOAD ERROR:" & ex.Message, MsgBoxStyle.Critical, "ZalleNia")
                End Try
            End If
        End If
    End Sub

    ''''''''Add_Menu///FORM LOAD => ADD AND REMOVE BUTTON CODES''''''''''''
    ''''''''Add_List///FORM LOAD => ADD AND REMOVE LIST CODES'''''''''''''''
    ''''''''Add_Codes``REFERED AS 'CL1' MENUS OF MENUMACROS''''''''''''''''

    Private Sub Add_Menu()
        Dim botones() As String = {"{ENTER}", "{TAB}", "{BACKSPACE}", "-", "{UP}", "{DOWN}", "{LEFT}", "{RIGHT}", "-", _
                                    "{ESCAPE}", "{CLEAR}", "{DELETE}", "{END}", "{HOME}", "{INSERT}", "{BREAK}", "-", _
                                    "{CAPSLOCK}", "{NUMLOCK}", "{SCROLLLOCK}", "-", "{PGUP}", "{PGDN}", "-", _
                                    "{F1}", "{F2}", "{F3}", "{F4}", "{F5}", "{F6}", "{F7}", "{F8}", "{F9}", "{F10}", "{F11}", "{F12}"}
        For Each bot As String In botones
            Dim T_Button As New ToolStripButton()
            Dim T_Sep As New ToolStripSeparator
            T_Button.Text = bot
            AddHandler T_Button.Click, New EventHandler(AddressOf Press_button)
            ' "-" entries become separators, and the button built for them is discarded.
            If bot = "-" Then
                Menu_Macro.Items.Add(T_Sep)
            Else
                Menu_Macro.Items.Add(T_Button)
            End If
        Next

    End Sub
    Private Sub Add_Codes(ByVal cl1 As ToolStripDropDownButton) '' adding for <<XXXXXXX>>''
        cl1.DropDownItems.Clear()
        For ix As Integer = 0 To Me.list_codes.Items.Count - 1
            ' Each row becomes a button labelled "<<NAME>>" in upper case. The drop-down is
            ' cleared first so repeated calls do not duplicate entries.
            Dim bot As String = "<<" & list_codes.Items(ix).SubItems(0).Text.ToUpper & ">>"
            Dim T_Button As New ToolStripButton()
            Dim T_Sep As New ToolStripSeparator
            T_Button.Text = bot
            AddHandler T_Button.Click, New EventHandler(AddressOf Press_button_code)
            If bot = "-" Then
                cl1.DropDownItems.Add(T_Sep)
            Else
                cl1.DropDownItems.Add(T_Button)
            End If
        Next
    End Sub
    Private Sub Add_List()
        Talrovik_list.DropDownItems.Clear()
        For ix As Integer = 0 To Me.list_all.Items.Count - 1
            ' Only rows whose path contains ".RTF" anywhere, in any case, are listed, shown as
            ' "[NAME]".
            If InStr(list_all.Items(ix).SubItems(1).Text.ToUpper, ".RTF") <> 0 Then
                Dim bot As String = "[" & list_all.Items(ix).SubItems(0).Text.ToUpper & "]"
                Dim T_Button As New ToolStripButton()
                Dim T_Sep As New ToolStripSeparator
                T_Button.Text = bot
                AddHandler T_Button.Click, New EventHandler(AddressOf Press_button_code)
                If bot = "-" Then
                    Talrovik_list.DropDownItems.Add(T_Sep)
                Else
                    Talrovik_list.DropDownItems.Add(T_Button)
                End If
            End If
        Next
    End Sub

    '**************************************
    '' ADD MENUS////////////////////////////
    Private Sub Press_button(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' For a ToolStripButton, ToString returns its Text, so the key code shown on the button is
        ' what gets inserted.
        Add_Text_in_selection(sender.ToString)
    End Sub
    Private Sub Press_button_code(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Add_rtf_in_selection(sender.ToString)
    End Sub
    Private Sub CTRLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CTRLToolStripMenuItem.Click
        ' ^, + and % are the SendKeys prefixes for Ctrl, Shift and Alt; they apply to the key that
        ' follows them in the macro.
        Add_Text_in_selection("^")
    End Sub
    Private Sub SHIFTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SHIFTToolStripMenuItem.Click
        Add_Text_in_selection("+")
    End Sub
    Private Sub ALTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALTToolStripMenuItem.Click
        Add_Text_in_selection("%")
    End Sub
    Private Sub Add_Text_in_selection(ByVal str1 As String)
        ' Rebuilding Text drops rich formatting and leaves any selected text in place; the
        ' insertion goes at SelectionStart. E.g. "ab" with the caret at 1 plus "{TAB}" gives
        ' "a{TAB}b" with the caret at 6.
        Dim ss As String = Box_Data.Text
        Dim selec As Integer = Box_Data.SelectionStart
        ss = ss.Insert(selec, str1)
        Box_Data.Text = ss
        Box_Data.SelectionStart = selec + str1.Length
    End Sub
    Private Sub Add_rtf_in_selection(ByVal str1 As String)
        Box_Data.Select()
        ' The text goes in at the caret, in place of any selection, as typed text would.
        Box_Data.SelectedText = str1
    End Sub

    '*****************************************
    '**********   SYSTRAY MENUS'''''''''''''''
    Private Sub CK_key_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK_key.Click, en_KR.Click
        state_icon()
    End Sub
    Private Sub Icon_down_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Icon_down.MouseDoubleClick, Icon_Disabled.MouseDoubleClick
        ' The flag flips on every double-click, but only the turn to True restores the window; the
        ' other double-clicks change nothing visible.
        VISUAL_FORM = Not VISUAL_FORM
        If VISUAL_FORM Then
            Me.Visible = True
            Me.WindowState = FormWindowState.Normal
            ' Under Mono, showing a minimized form raises Resize while it is still minimized,
            ' which clears the flag.
            VISUAL_FORM = True
            Me.Select()
        End If
    End Sub
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        VISUAL_FORM = False
        Icon_down_MouseDoubleClick(sender, Nothing)
    End Sub
    Private Sub state_icon()
        CK_key.Checked = Not CK_key.Checked
    End Sub
    Private Sub CK_key_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CK_key.CheckedChanged
        ' The tray shows the state: Icon_down while keyboard reading is on, Icon_Disabled while off.
        en_KR.Checked = CK_key.Checked
        Icon_down.Visible = CK_key.Checked
        Icon_Disabled.Visible = Not CK_key.Checked
        text_digit.Text = ""
    End Sub
    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click, EsciToolStripMenuItem.Click
        ' The tray icon is hidden before End so it does not linger in the notification area. End
        ' stops the process without raising FormClosing.
        Icon_down.Visible = False
        End
    End Sub

    '**************************************************
    '****** BUTTONS_TOOLS//////////////////////////////
    ''NEW >> CLEAN//SAVE>>WRITE TO CLIPBOARD>> FILE IN DISK/////////////
    Private Sub BR_NEW_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BR_NEW.Click
        new_all()
    End Sub

    ''' <summary>
    ''' Clears the editor for a new snippet and resets the target folder to Local.
    ''' </summary>
    Private Sub new_all()
        Com_Code.Text = ""
        Box_Data.Text = ""
        Type_file.Text = ""
        ' Mono keeps the type chosen before when only the text is emptied.
        Type_file.SelectedIndex = -1
        Com_Code.Enabled = True
        Type_file.Enabled = True
        Type_file.Focus()
        Type_file.Select()
        Save_IN.Text = "Local"
        Save_IN.Enabled = True
    End Sub
    Private Sub BR_SAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BR_SAVE.Click
        SaveFiles()
    End Sub
    Private Sub SaveFiles()
        Try
            If Com_Code.Text = "" Then
                MsgBox("Insert Code", MsgBoxStyle.Critical, "Attention!!!!")
                Exit Sub
            End If
            If Type_file.Text = "" Then
                MsgBox("Select type", MsgBoxStyle.Critical, "Attention!!!!")
                Exit Sub
            End If
            ' EXT stays empty when Type_file holds none of the three known labels.
            Dim EXT As String = ""  'calculo extention
            If Type_file.Text = "Text File" Then
                EXT = ".txt"
            End If
            If Type_file.Text = "RTF File" Then
                EXT = ".rtf"
            End If
            If Type_file.Text = "Macro" Then
                EXT = ".mac"
            End If
            ' Local is the default target; User and Group override it. E.g. talrovik_path2 "D:\U",
            ' code "greet" and type Macro give "D:\U\greet.mac".
            Dim ss As String = talrovik_path1 & "\" & Com_Code.Text & EXT 'local  RUTA DE guardado
            If Save_IN.Text = "User" Then
                ss = talrovik_path2 & "\" & Com_Code.Text & EXT
            End If
            If Save_IN.Text = "Group" Then
                ss = talrovik_path3 & "\" & Com_Code.Text & EXT
            End If
            ' An existing snippet with the same name, folder and type is deleted before it is
            ' written again.
            If System.IO.File.Exists(ss) Then Kill(ss) 'delete file
            If EXT = ".txt" Then Box_Data.SaveFile(ss, RichTextBoxStreamType.PlainText)
            If EXT = ".rtf" Then Box_Data.SaveFile(ss, RichTextBoxStreamType.RichText)
            ' Macros are written as plain text like .txt files; only the extension tells them
            ' apart when loading.
            If EXT = ".mac" Then Box_Data.SaveFile(ss, RichTextBoxStreamType.PlainText)
            ' Locking name, type and folder after a save makes a later save overwrite the same
            ' file. On an error the Catch is reached first and the fields stay editable.
            Com_Code.Enabled = False
            Type_file.Enabled = False
            Save_IN.Enabled = False
            BR_SAVE.BackColor = Color.Transparent
            Loadfiles()
        Catch ex As Exception
            MsgBox("Error Saving: " & ex.Message, MsgBoxStyle.Critical, "Error!!!")
        End Try

    End Sub
    Private Sub BR_REMOVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BR_REMOVE.Click
        remove_code()
    End Sub
    Public Sub remove_code()
        If List_Filter.SelectedNode IsNot Nothing Then

            ' Each tree node's Tag holds the full file path. The file is deleted only if it still
            ' exists and the user answers Yes.
            Dim ss As String = List_Filter.SelectedNode.Tag.ToString
            If System.IO.File.Exists(ss) Then
                If MessageBox.Show("Delete file: " & List_Filter.SelectedNode.Text, "Attention!!!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                    Try
                        System.IO.File.Delete(ss)
                        Loadfiles()
                        new_all()
                        ' After a delete nothing is unsaved, so the yellow mark set by TextChanged
                        ' is cleared.
                        BR_SAVE.BackColor = Color.Transparent
                        Com_Code.Select()

                    Catch ex As Exception
                        MsgBox("Error Delete file : " & ex.Message, MsgBoxStyle.Critical, "Error!!!")
                    End Try

                End If
            End If
        Else
            MsgBox("Select Item to delete", MsgBoxStyle.Critical, "Attention!!!")
        End If
    End Sub


    Private Sub list_all_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles list_all.ColumnClick
        ' Any state other than Ascending, including None, switches to Ascending. ListView sorting
        ' compares item text only, whichever column was clicked.
        If list_all.Sorting = Windows.Forms.SortOrder.Ascending Then
            list_all.Sorting = Windows.Forms.SortOrder.Descending
        Else
            list_all.Sorting = Windows.Forms.SortOrder.Ascending
        End If
        list_all.Sort()
    End Sub


    Private Sub font_B_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_B.Click
        font_B.Checked = Not font_B.Checked
        Set_Font_in_Box()
    End Sub
    Private Sub font_I_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_I.Click
        font_I.Checked = Not font_I.Checked
        Set_Font_in_Box()
    End Sub
    Private Sub font_U_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_U.Click
        font_U.Checked = Not font_U.Checked
        Set_Font_in_Box()
    End Sub
    Private Sub font_aL1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_aL1.Click
        font_aL1.Checked = True
        font_aL2.Checked = False
        font_aL3.Checked = False
        Box_Data.SelectionAlignment = HorizontalAlignment.Left
    End Sub
    Private Sub font_aL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_aL2.Click
        font_aL1.Checked = False
        font_aL2.Checked = True
        font_aL3.Checked = False
        Box_Data.SelectionAlignment = HorizontalAlignment.Center
    End Sub
    Private Sub font_aL3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_aL3.Click
        font_aL1.Checked = False
        font_aL2.Checked = False
        font_aL3.Checked = True
        Box_Data.SelectionAlignment = HorizontalAlignment.Right
    End Sub
    Private Sub font_list2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_list2.Click
        font_list2.Checked = Not font_list2.Checked
        Box_Data.SelectionBullet = font_list2.Checked
    End Sub
    '''''''''''BOTONES CONFIG BOX/////////////////////
    Sub Set_Font_in_Box()
        ' While Set_Font shows the selection's formatting, nothing is written back onto it.
        If Showing_font Then Exit Sub
        Dim num As Integer
        If font_size.SelectedItem Is Nothing Then
            ' With no size chosen the box's own size is kept; a size of 0 makes no font.
            num = Box_Data.Font.Size
        Else
            num = font_size.SelectedItem
        End If
        Dim style As FontStyle
        Dim typ As String
        If font_Type.SelectedItem Is Nothing Then
            ' Tahoma is the fallback face when no font is chosen.
            typ = "Tahoma"
        Else
            typ = font_Type.SelectedItem.ToString
        End If
        ' Style starts as Regular (0) and each flag is applied at most once, so Xor here gives the
        ' same result as Or.
        If font_B.Checked Then style = style Xor FontStyle.Bold
        If font_I.Checked Then style = style Xor FontStyle.Italic
        If font_U.Checked Then style = style Xor FontStyle.Underline
        Box_Data.SelectionFont = New Font(typ, num, style)
    End Sub
    Private Sub Set_box_color() ' creating bit map and cluster colors
        Box_Data.SelectionColor = Font_Color.Color
        'create bit map
        Dim bmp As New Bitmap(16, 16, PixelFormat.Format32bppArgb)
        For x As Int32 = 0 To 15
            For y As Int32 = 0 To 15
                bmp.SetPixel(x, y, Color.Black) 'Drop in button size black dot
            Next
        Next
        For x As Int32 = 1 To 14
            For y As Int32 = 1 To 14
                bmp.SetPixel(x, y, Font_Color.Color) 'Drop in button size colored dot
            Next
        Next
        b_font_Select1.Image = bmp 'Assign Image to Button
    End Sub
    Sub Set_Font()
        Showing_font = True
        Try
            ' SelectionFont is Nothing when the selection mixes fonts, and the exception that
            ' follows lands in the Catch, which blanks the font controls. The size is rounded to
            ' an Integer string to match the font_size items, e.g. 11.5 becomes "12".
            Dim digits As String = CInt(Box_Data.SelectionFont.Size).ToString

            ' Assigning SelectedItem raises SelectedIndexChanged, whose Set_Font_in_Box does nothing
            ' here.
            font_Type.SelectedItem = Box_Data.SelectionFont.Name
            font_size.SelectedItem = digits
            font_B.Checked = Box_Data.SelectionFont.Bold
            font_I.Checked = Box_Data.SelectionFont.Italic
            font_U.Checked = Box_Data.SelectionFont.Underline

            font_aL1.Checked = False
            font_aL2.Checked = False
            font_aL3.Checked = False

            If Box_Data.SelectionAlignment = HorizontalAlignment.Left Then font_aL1.Checked = True
            If Box_Data.SelectionAlignment = HorizontalAlignment.Center Then font_aL2.Checked = True
            If Box_Data.SelectionAlignment = HorizontalAlignment.Right Then font_aL3.Checked = True

            font_list2.Checked = Box_Data.SelectionBullet
        Catch ex As Exception
            font_Type.SelectedItem = ""
            font_size.SelectedItem = ""
            font_B.Checked = False
            font_I.Checked = False
            font_U.Checked = False
        End Try
        Showing_font = False
    End Sub
    Private Sub font_size_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_size.SelectedIndexChanged
        Set_Font_in_Box()
    End Sub
    Private Sub font_Type_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_Type.SelectedIndexChanged
        Set_Font_in_Box()
    End Sub
    Private Sub font_tab2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_tab2.Click
        ' Indent moves in steps of 50 pixels.
        Box_Data.SelectionIndent += 50
    End Sub
    Private Sub font_tab1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles font_tab1.Click
        If Box_Data.SelectionIndent > 0 Then
            Box_Data.SelectionIndent -= 50
        End If
    End Sub
    Private Sub b_font_Select1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles b_font_Select1.Click
        Font_Color.ShowDialog()
        Set_box_color()
    End Sub
    Private Sub b_options_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_options.Click
        Dim t As New ZalleNia_Options
        ' The timer stays stopped while the modal options dialog is open, and restarts only after
        ' reset_path has run.
        Timerx.Enabled = False
        t.ShowDialog(Me)
        reset_path()
        Timerx.Enabled = True
    End Sub

    ''''''''' Selection Type file and showing toolbars'''''''''''
    Private Sub Type_file_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Type_file.KeyPress
        If e.KeyChar = Chr(13) Then Com_Code.Select()
    End Sub
    Private Sub Type_file_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Type_file.SelectedIndexChanged
        ' Defaults for an unknown type: editing is off and the RTF toolbar shows disabled. Each
        ' known type then enables the box, its toolbar and its context menu.
        Box_Data.Enabled = False
        Toolbar_RTF.Visible = True
        Toolbar_RTF.Enabled = False
        Toolbar_text.Visible = False
        Toolbar_Macro.Visible = False
        If Type_file.Text = "RTF File" Then
            Box_Data.Enabled = True
            Toolbar_RTF.Visible = True
            Toolbar_RTF.Enabled = True
            Toolbar_text.Visible = False
            Box_Data.ContextMenuStrip = Menu_copy
        End If
        If Type_file.Text = "Text File" Then
            Box_Data.Enabled = True
            Toolbar_text.Visible = True
            Toolbar_RTF.Visible = False
            Box_Data.ContextMenuStrip = Menu_copy
        End If
        If Type_file.Text = "Macro" Then
            Box_Data.Enabled = True
            Toolbar_RTF.Visible = False
            Toolbar_Macro.Visible = True
            ' Macros get the key-code menu as their right-click menu, in place of cut/copy/paste.
            Box_Data.ContextMenuStrip = Menu_Macro
        End If
    End Sub

    ''BOTONES DE BOX_Data//////////////////////////////////////////////////////////////
    Private Sub b_cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_cut.Click
        Box_Data.Cut()
    End Sub
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        Box_Data.Copy()
    End Sub
    Private Sub b_paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_paste.Click
        Box_Data.Paste()
    End Sub
    Private Sub M_cut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles M_cut.Click
        Box_Data.Cut()
    End Sub
    Private Sub m_copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_copy.Click
        Box_Data.Copy()
    End Sub
    Private Sub m_paste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_paste.Click
        Box_Data.Paste()
    End Sub
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        Box_Data.Cut()
    End Sub
    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        Box_Data.Copy()
    End Sub
    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        Box_Data.Paste()
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Box_Data.Cut()
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Box_Data.Copy()
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Box_Data.Paste()
    End Sub
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        Menu_Macro.Show()
    End Sub

    ''''Shortcut RTF file''''''
    Private Sub Box_Data_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Box_Data.KeyPress
        If Type_file.Text = "RTF File" Then
            ' KeyChar codes 2, 15 and 21 are Ctrl+B, Ctrl+O and Ctrl+U (the letter's position in
            ' the alphabet). They act only while the type is RTF File.
            If Asc(e.KeyChar) = 2 Then ''''B^
                font_B.Checked = Not font_B.Checked
                Set_Font_in_Box()
            End If
            If Asc(e.KeyChar) = 15 Then  ''O^
                Font_Color.ShowDialog()
                Set_box_color()
            End If
            If Asc(e.KeyChar) = 21 Then ''' U^
                font_U.Checked = Not font_U.Checked
                Set_Font_in_Box()
            End If
        End If
    End Sub
    Private Sub Box_Data_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Box_Data.SelectionChanged
        Set_Font()
    End Sub
    Private Sub Box_Data_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Box_Data.TextChanged
        ' Any edit, including one made by code, marks the save button yellow as unsaved.
        BR_SAVE.BackColor = Color.Yellow
        text_digit.Text = ""
        If Type_file.Text = "Macro" Then
            Dim as0 As String = Box_Data.Text
            Dim as1 As String = ""
            ' Characters with codes up to 30 are dropped, so tabs, line feeds and carriage returns
            ' never stay in a macro and it remains one line of key codes.
            For Each lt As Char In as0
                If Asc(lt) > 30 Then as1 &= lt
            Next
            ' Text is reassigned only when something was removed. The nested TextChanged then
            ' finds nothing to strip, which ends the recursion.
            If as0 <> as1 Then Box_Data.Text = as1
        End If
    End Sub


    Private Sub Com_Code_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Com_Code.Validating
        ' Only spaces are stripped from the code name; every other character passes into the file
        ' name.
        Com_Code.Text = Com_Code.Text.Replace(" ", "")
    End Sub


    Private Sub B_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_search.Click
        update_filter()
    End Sub
    Private Sub t_Search_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles t_Search.KeyUp
        ' KeyUp comes after the text box has changed, so on Backspace the filter sees the text
        ' without the deleted character.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Back Then update_filter()
    End Sub
    Private Sub b_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_cancel.Click
        t_Search.Text = ""
        t_Search.Select()
        update_filter()
    End Sub
    Private Sub RapidCodesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RapidCodesToolStripMenuItem.Click
        Dim t As New Talrovik_Codes
        t.ShowDialog(Me)
        Load_Codes()
    End Sub

    Private Sub Save_IN_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save_IN.SelectedIndexChanged
        If Save_IN.Text = "" Then Save_IN.Text = "Local"
        ' User and Group fall back to Local when their folder path is empty.
        If talrovik_path2 = "" And Save_IN.Text = "User" Then Save_IN.Text = "Local"
        If talrovik_path3 = "" And Save_IN.Text = "Group" Then Save_IN.Text = "Local"
    End Sub

    Private Sub ZalleNia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        check_license()
        VISUAL_FORM = True
        reset_path()
        Load_Codes()
        Add_Menu()
        For Each ff As FontFamily In FontFamily.Families
            font_Type.Items.Add(ff.Name)
        Next
        Timerx.Enabled = True
    End Sub

    '*****************************************
    '**********   KEYBOARD READING'''''''''''''
    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Short

    Private Sub Timerx_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timerx.Tick
        ' Hide and minimize set VISUAL_FORM to False; the window then waits in the tray.
        If Not VISUAL_FORM And Me.Visible Then Me.Visible = False
        If CK_key.Checked Then Read_Keys()
    End Sub

    ''' <summary>
    ''' Adds the letters and digits pressed since the last tick to text_digit; any other key ends
    ''' the word. When text_digit ends with a snippet's code, the snippet replaces it.
    ''' </summary>
    Private Sub Read_Keys()
        Dim enders() As Keys = {Keys.Back, Keys.Tab, Keys.Enter, Keys.Escape, Keys.Space, Keys.Left, Keys.Up, Keys.Right, Keys.Down, _
                                Keys.OemSemicolon, Keys.Oemplus, Keys.Oemcomma, Keys.OemMinus, Keys.OemPeriod, Keys.OemQuestion, Keys.Oemtilde, _
                                Keys.OemOpenBrackets, Keys.OemPipe, Keys.OemCloseBrackets, Keys.OemQuotes}
        For Each k As Keys In enders
            If GetAsyncKeyState(k) And 1 Then text_digit.Text = ""
        Next
        For k As Integer = Keys.D0 To Keys.NumPad9
            ' Bit 0 of the answer: pressed since the last call. The digits, the letters and the
            ' numeric keypad's digits.
            If (k <= Keys.D9 Or (k >= Keys.A And k <= Keys.Z) Or k >= Keys.NumPad0) AndAlso (GetAsyncKeyState(k) And 1) Then
                text_digit.Text &= If(k >= Keys.NumPad0, Chr(k - Keys.NumPad0 + Keys.D0), Chr(k))
            End If
        Next
        For Each itm As ListViewItem In list_all.Items
            If itm.Text <> "" And text_digit.Text.ToUpper.EndsWith(itm.Text.ToUpper) Then
                Write_Snippet(itm)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Erases the typed code and puts the snippet in its place: a .mac as keys, a .txt or .rtf
    ''' through rtf_temp and the clipboard. Each <<CODE>> becomes that code's description, and in
    ''' RTF each [NAME] becomes the RTF snippet NAME.
    ''' </summary>
    Private Sub Write_Snippet(ByVal itm As ListViewItem)
        Dim full_path As String = itm.SubItems(1).Text
        Dim ext As String = full_path.Remove(0, full_path.Length - 4).ToUpper
        ' Nothing is read while the snippet is written; the last key of the code first reaches its
        ' window, so that the whole code is erased.
        Timerx.Enabled = False
        Application.DoEvents()
        Try
            SendKeys.SendWait("{BACKSPACE " & itm.Text.Length & "}")
            If ext = ".MAC" Then
                Dim s1 As String = IO.File.ReadAllText(full_path)
                For Each li As ListViewItem In list_codes.Items
                    s1 = s1.Replace("<<" & li.Text.ToUpper & ">>", Keys_Text(li.SubItems(1).Text.Replace("<br>", vbCrLf)))
                Next
                SendKeys.SendWait(s1)
            Else
                Dim dobj As New DataObject
                If ext = ".RTF" Then
                    rtf_temp.LoadFile(full_path, RichTextBoxStreamType.RichText)
                    For Each li As ListViewItem In list_all.Items
                        If li.SubItems(1).Text.ToUpper.EndsWith(".RTF") Then Replace_In_Rtf("[" & li.Text.ToUpper & "]", IO.File.ReadAllText(li.SubItems(1).Text), True)
                    Next
                Else
                    rtf_temp.LoadFile(full_path, RichTextBoxStreamType.PlainText)
                End If
                For Each li As ListViewItem In list_codes.Items
                    Replace_In_Rtf("<<" & li.Text.ToUpper & ">>", li.SubItems(1).Text.Replace("<br>", vbCrLf), False)
                Next
                If ext = ".RTF" Then dobj.SetData(DataFormats.Rtf, rtf_temp.Rtf)
                dobj.SetData(DataFormats.Text, rtf_temp.Text)
                Clipboard.SetDataObject(dobj)
                SendKeys.SendWait("^v")
            End If
            If CK_balloon.Checked Then Icon_down.ShowBalloonTip(1000, "ZalleNia", itm.Text, ToolTipIcon.Info)
        Catch ex As Exception
            MsgBox("Error writing " & itm.Text & ": " & ex.Message, MsgBoxStyle.Critical, "ZalleNia")
        End Try
        text_digit.Text = ""
        Timerx.Enabled = True
    End Sub

    Private Sub Replace_In_Rtf(ByVal key As String, ByVal value As String, ByVal is_rtf As Boolean)
        Dim pos As Integer = rtf_temp.Find(key, 0, RichTextBoxFinds.None)
        Do While pos >= 0
            ' The key is selected and removed first, then the value goes in at its place.
            rtf_temp.Select(pos, key.Length)
            rtf_temp.SelectedText = ""
            If is_rtf Then rtf_temp.SelectedRtf = value Else rtf_temp.SelectedText = value
            pos = rtf_temp.Find(key, rtf_temp.SelectionStart, RichTextBoxFinds.None)
        Loop
    End Sub

    ''' <summary>
    ''' Text for a macro: its key signs in braces and each line break as {ENTER}.
    ''' </summary>
    Private Function Keys_Text(ByVal s1 As String) As String
        Dim s2 As String = ""
        For Each lt As Char In s1.Replace(vbCrLf, vbLf)
            If "+^%~(){}[]".Contains(lt) Then
                s2 &= "{" & lt & "}"
            ElseIf lt = vbLf Then
                s2 &= "{ENTER}"
            Else
                s2 &= lt
            End If
        Next
        Return s2
    End Function

    Private Sub ck1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        update_filter()
    End Sub
    Private Sub ck2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        update_filter()
    End Sub
    Private Sub ck3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        update_filter()
    End Sub


End Class
