''' <summary>
''' Keeps a list of codes with descriptions, stored one per line as "CODE|description" in
''' data\Talrovik_Codes.ini under the application folder. Loading reads that file into a two-column
''' ListView. Adding, replacing or deleting edits the ListView, then file_save writes every row back
''' and Load_File_Desc reloads from disk, so the view always shows what the file holds. Selecting a
''' row copies it into the two edit boxes, so editing and clicking add replaces the description of
''' an existing code.
''' </summary>
Public Class Talrovik_Codes

    Private Sub Talrovik_Codes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_File_Desc()
    End Sub

    Private Sub Load_File_Desc()
        Load_File_Desc(list_codes)
    End Sub

    ''' <summary>
    ''' Fills a code list from Talrovik_Codes.ini; the main form keeps its own copy for the Insert
    ''' Code menus and the expansion.
    ''' </summary>
    Friend Shared Sub Load_File_Desc(ByVal list_codes As ListView)
        Dim line As String = ""
        list_codes.Items.Clear()
        Try

            Dim reader As System.IO.StreamReader = System.IO.File.OpenText(Application.StartupPath & "\data\Talrovik_Codes.ini")
            Do While reader.Peek >= 0
                line = reader.ReadLine()
                Dim pos As Integer = InStr(line, "|")
                ' A line without "|", such as a blank one, is skipped.
                If pos = 0 Then Continue Do
                ' Only the first "|" splits the line, so "ABC|x|y" gives code "ABC" and
                ' description "x|y".
                Dim code As String = line.Remove(pos - 1, line.Length - pos + 1)
                line = line.Remove(0, pos)
                ' Codes are upper-cased as they are loaded, whatever case the file holds.
                Dim li As System.Windows.Forms.ListViewItem = list_codes.Items.Add(code.ToUpper)
                li.SubItems.Add(line)
            Loop
            reader.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub file_save()
        Try
            Using objWriter As New System.IO.StreamWriter(Application.StartupPath & "\data\Talrovik_Codes.ini")
                For conta = 0 To list_codes.Items.Count - 1
                    ' Each row is written as code, "|", description, which is the layout
                    ' Load_File_Desc parses.
                    Dim s As String = list_codes.Items(conta).SubItems(0).Text & "|"
                    s = s & list_codes.Items(conta).SubItems(1).Text
                    objWriter.WriteLine(s)
                Next
                objWriter.Close()
            End Using
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub b_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_add.Click
        If nf1.Text = "" Then
            MsgBox("Insert code", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If nf2.Text = "" Then
            MsgBox("Insert Description", MsgBoxStyle.Critical)
            Exit Sub
        End If

        Dim s As String = nf2.Text
        ' Line breaks become "<br>" so a multi-line description stays on one line of the file,
        ' because Load_File_Desc reads one entry per line.
        s = s.Replace(vbCrLf, "<br>")
        nf1.Text = nf1.Text.ToUpper

        Dim found As Boolean = False
        ' An existing code, matched ignoring case, has its description replaced rather than
        ' getting a second row.
        For conta = 0 To list_codes.Items.Count - 1
            If nf1.Text.ToUpper = list_codes.Items(conta).SubItems(0).Text.ToUpper Then
                list_codes.Items(conta).SubItems(1).Text = s
                found = True
                Exit For
            End If
        Next
        If found = False Then
            Dim myitem As ListViewItem = list_codes.Items.Add(nf1.Text)
            myitem.SubItems.Add(s)
        End If

        file_save()
        Load_File_Desc()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If list_codes.SelectedItems.Count <> 0 Then
            Dim s1 As String = ""
            For cont = 0 To list_codes.SelectedItems.Count - 1
                s1 = s1 & "(" & list_codes.SelectedItems(cont).Text & ")  "
            Next

            If MessageBox.Show("Do you want to delete :" & s1, "Attention!!!", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                ' Walks backwards because each Remove also drops the item from SelectedItems,
                ' which would shift the later positions in a forward loop.
                For conta = list_codes.SelectedItems.Count - 1 To 0 Step -1
                    list_codes.Items(list_codes.SelectedItems(conta).Index).Remove()
                Next
                file_save()
                Load_File_Desc()
            End If
        End If

    End Sub

    Private Sub nf1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nf1.TextChanged
        If nf1.Text <> "" Then
            Dim s As String = nf1.Text
            s = s.Replace("<", "")
            s = s.Replace(">", "")
            ' "|" parts the code from its description in Talrovik_Codes.ini.
            s = s.Replace("|", "")
            ' Setting Text raises TextChanged again, and that second pass finds nothing left to
            ' strip.
            nf1.Text = s
        End If
    End Sub

    Private Sub list_codes_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles list_codes.SelectedIndexChanged
        ' A non-zero count counts as True. When several rows are selected, only the first one
        ' fills the edit boxes.
        If list_codes.SelectedItems.Count Then
            nf1.Text = list_codes.SelectedItems(0).SubItems(0).Text
            nf2.Text = list_codes.SelectedItems(0).SubItems(1).Text

        End If
    End Sub
End Class
