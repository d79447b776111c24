Public Class SnippetTests

    Private Shared Sub Save(ByVal main As Global.ZalleNia.ZalleNia, ByVal type As String, ByVal code As String, ByVal text As String)
        main.BR_NEW.PerformClick()
        main.Type_file.Text = type
        main.Com_Code.Text = code
        main.Box_Data.Text = text
        main.BR_SAVE.PerformClick()
    End Sub

    Private Shared Function Node(ByVal main As Global.ZalleNia.ZalleNia, ByVal code As String) As TreeNode
        For Each gr As TreeNode In main.List_Filter.Nodes
            For Each n As TreeNode In gr.Nodes
                If n.Text = code Then Return n
            Next
        Next
        Return Nothing
    End Function

    <Fact>
    Public Sub SavedSnippetsOfEachTypeStandInTheTreeWithTheirType()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Save(main, "Text File", "tx", "plain")
        Save(main, "RTF File", "rt", "rich")
        Save(main, "Macro", "mc", "abc{ENTER}")
        Assert.Equal("Standard", main.List_Filter.Nodes(0).Text)
        Assert.Equal("GR", main.List_Filter.Nodes(0).Tag)
        Assert.Equal(0, Node(main, "tx").ImageIndex)
        Assert.Equal(1, Node(main, "rt").ImageIndex)
        Assert.Equal(2, Node(main, "mc").ImageIndex)
        Assert.Equal(Path.Combine(DataDir, "rt.rtf"), Node(main, "rt").Tag.ToString.Replace("\", "/"))
        Assert.StartsWith("{\rtf", File.ReadAllText(Path.Combine(DataDir, "rt.rtf")))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub ASnippetOpensFromTheTree()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Save(main, "Macro", "mc", "abc{ENTER}")
        Save(main, "Text File", "tx", "plain")
        main.List_Filter.SelectedNode = Node(main, "mc")
        Assert.Equal("mc", main.Com_Code.Text)
        Assert.Equal("Macro", main.Type_file.Text)
        Assert.Equal("abc{ENTER}", main.Box_Data.Text)
        Assert.False(main.Com_Code.Enabled)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub RenameFromTheFileMenuRenamesTheFile()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Save(main, "Text File", "old", "x")
        main.List_Filter.SelectedNode = Node(main, "old")
        Answer(Sub(f)
                   Find(Of TextBox)(f, "old").Text = "renamed"
                   Click(f, "OK")
               End Sub)
        main.RenameCodeToolStripMenuItem.PerformClick()
        Assert.True(File.Exists(Path.Combine(DataDir, "renamed.txt")))
        Assert.False(File.Exists(Path.Combine(DataDir, "old.txt")))
        Assert.NotNull(Node(main, "renamed"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub DeleteAsksAndRemovesTheFile()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Save(main, "Text File", "gone", "x")
        main.List_Filter.SelectedNode = Node(main, "gone")
        Answer(Sub(f) Click(f, "Yes"))
        main.DeleteToolStripMenuItem.PerformClick()
        Assert.False(File.Exists(Path.Combine(DataDir, "gone.txt")))
        Assert.Null(Node(main, "gone"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub SearchKeepsOnlyTheCodesThatHoldTheText()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Save(main, "Text File", "alpha", "x")
        Save(main, "Text File", "beta", "x")
        main.t_Search.Text = "LP"
        main.B_search.PerformClick()
        Assert.NotNull(Node(main, "alpha"))
        Assert.Null(Node(main, "beta"))
        main.b_cancel.PerformClick()
        Assert.NotNull(Node(main, "beta"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub ASnippetMovesToANewGroupAndTheGroupIsRenamed()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain("old.txt", "x", "Talrovik_Groups.ini", vbLf & "(LOCAL)" & Path.DirectorySeparatorChar & "old.txt|Old" & vbLf)
        Save(main, "Text File", "one", "x")
        Save(main, "Text File", "two", "x")
        main.List_Filter.SelectedNode = Node(main, "one")
        Answer(Sub(f)
                   Find(Of TextBox)(f, Nothing).Text = "Work"
                   Click(f, "OK")
               End Sub)
        main.senttoNewGroupToolStripMenuItem1.PerformClick()
        Assert.Equal("Work", Node(main, "one").Parent.Text)
        Assert.Equal("Standard", Node(main, "two").Parent.Text)
        main.List_Filter.SelectedNode = Node(main, "one").Parent
        Answer(Sub(f)
                   Find(Of TextBox)(f, Nothing).Text = "Home"
                   Click(f, "OK")
               End Sub)
        main.RenameGroupToolStripMenuItem1.PerformClick()
        Assert.Equal("Home", Node(main, "one").Parent.Text)
        Assert.Equal("Old", Node(main, "old").Parent.Text)
        Assert.Contains("(LOCAL)\one.txt|Home", File.ReadAllText(Path.Combine(DataDir, "Talrovik_Groups.ini")).Replace("/", "\"))
        main.Dispose()
    End Sub

    <Fact>
    Public Sub CodesAddedInTheCodesDialogFillTheInsertCodeMenus()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Answer(Sub(f)
                   Dim codes As Global.ZalleNia.Talrovik_Codes = DirectCast(f, Global.ZalleNia.Talrovik_Codes)
                   codes.nf1.Text = "sign"
                   codes.nf2.Text = "Best regards"
                   codes.b_add.PerformClick()
                   codes.Close()
               End Sub)
        main.RapidCodesToolStripMenuItem.PerformClick()
        Assert.Equal("<<SIGN>>", main.CodeList.DropDownItems(0).Text)
        Assert.Equal("<<SIGN>>", main.Code_list_Text.DropDownItems(0).Text)
        Assert.Equal("<<SIGN>>", main.Code_list_macro.DropDownItems(0).Text)
        Assert.Equal("Best regards", main.list_codes.Items(0).SubItems(1).Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub TheUserFolderChosenInSettingsReachesTheLists()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Dim user As String = Path.Combine(Path.GetTempPath(), "zallenia_user")
        Directory.CreateDirectory(user)
        File.WriteAllText(Path.Combine(user, "mine.mac"), "x")
        Answer(Sub(f)
                   Dim options As Global.ZalleNia.ZalleNia_Options = DirectCast(f, Global.ZalleNia.ZalleNia_Options)
                   options.Path2.Text = user
                   options.Ck_path2.Checked = True
                   options.CK_path1.Checked = False
                   options.b_OK.PerformClick()
               End Sub)
        main.b_options.PerformClick()
        Assert.Contains("Path_user|" & user, File.ReadAllText(Path.Combine(DataDir, "Talrovik_Settings.ini")))
        Assert.Equal(5, Node(main, "mine").ImageIndex)
        Assert.Equal(1, main.list_all.Items.Count)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub RtfTextTakesTheToolbarFormatting()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        main.Type_file.Text = "RTF File"
        ' No size is chosen yet.
        main.font_I.PerformClick()
        Assert.True(main.font_I.Checked)
        main.Box_Data.Text = "word rest"
        main.Box_Data.Select(0, 4)
        main.font_B.PerformClick()
        Assert.Contains("\b", main.Box_Data.Rtf)
        main.font_aL2.PerformClick()
        Assert.Equal(HorizontalAlignment.Center, main.Box_Data.SelectionAlignment)
        main.font_size.SelectedItem = "20"
        Assert.Contains("\fs40", main.Box_Data.Rtf)
        ' Selecting other text shows its formatting and leaves it as it is.
        main.Box_Data.Select(5, 4)
        Assert.False(main.Box_Data.SelectionFont.Bold)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub HideSendsTheWindowToTheTrayAndOpenBringsItBack()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        main.XToolStripMenuItem.PerformClick()
        Assert.True(WaitFor(Function() Not main.Visible))
        main.OpenToolStripMenuItem.PerformClick()
        Assert.True(main.Visible)
        Pump(100)
        Assert.True(main.Visible)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub MinimizeSendsTheWindowToTheTrayAndOpenBringsItBack()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        main.WindowState = FormWindowState.Minimized
        Assert.True(WaitFor(Function() Not main.Visible))
        main.OpenToolStripMenuItem.PerformClick()
        Pump(300)
        Assert.True(main.Visible)
        Assert.Equal(FormWindowState.Normal, main.WindowState)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub AfterNewTheTypeChosenBeforeEnablesTheEditorAgain()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        main.Type_file.SelectedItem = "RTF File"
        main.BR_NEW.PerformClick()
        main.Type_file.SelectedItem = "RTF File"
        Assert.Equal("RTF File", main.Type_file.Text)
        Assert.True(main.Box_Data.Enabled)
        Assert.True(main.Toolbar_RTF.Enabled)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub TheColorButtonColoursTheSelectedText()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        main.Type_file.SelectedItem = "RTF File"
        main.Box_Data.Text = "red word"
        main.Box_Data.Select(0, 3)
        main.Font_Color.Color = Color.Red
        Answer(Sub(f) Click(f, "OK"))
        main.b_font_Select1.PerformClick()
        Assert.Equal(Color.Red.ToArgb, main.Box_Data.SelectionColor.ToArgb)
        Assert.Contains("\red255\green0\blue0", main.Box_Data.Rtf)
        Assert.Equal(Color.Red.ToArgb, DirectCast(main.b_font_Select1.Image, Bitmap).GetPixel(8, 8).ToArgb)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub InsertCodeAndInsertRtfInsidePutTheirTextAtTheCaret()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain("Talrovik_Codes.ini", "S+(G)|Best regards", "name.rtf", "{\rtf1\ansi x}")
        main.Type_file.SelectedItem = "RTF File"
        main.Box_Data.Text = "ab"
        main.Box_Data.Select(1, 0)
        main.CodeList.DropDownItems(0).PerformClick()
        main.Talrovik_list.DropDownItems(0).PerformClick()
        Assert.Equal("a<<S+(G)>>[NAME]b", main.Box_Data.Text)
        main.Dispose()
    End Sub

    <Fact>
    Public Sub SaveWithoutACodeAsksForOne()
        Dim main As Global.ZalleNia.ZalleNia = OpenMain()
        Dim message As String = ""
        Answer(Sub(f)
                   message = Texts(f)
                   Click(f, "OK")
               End Sub)
        Save(main, "Text File", "", "x")
        Assert.Contains("Insert Code", message)
        Assert.Empty(Directory.GetFiles(DataDir, "*.txt"))
        main.Dispose()
    End Sub

End Class
