Partial Public Class ZalleNia
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' MyBase.New runs first so the Form exists before InitializeComponent creates its controls and
    ''' adds them to it.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Form overrides Dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, managed objects must not be touched, so the container is
        ' disposed only on an explicit Dispose call.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form is disposed on both paths, whether or not disposing is True.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' Holds the context menus, notify icons, timer and image list that InitializeComponent creates
    ''' with Me.components, so disposing it disposes them.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these items once InitializeComponent assigns them.
    ''' </summary>
    Friend WithEvents OthersToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RapidCodesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ManualToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenameCodeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InformationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZalleNia))
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Stardard Group", 9, 10)
        Me.CTRLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label2 = New System.Windows.Forms.Label
        Me.Box_Data = New System.Windows.Forms.RichTextBox
        Me.Menu_copy = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_Macro = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SHIFTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ALTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.Icon_down = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Menu_Icon = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.en_KR = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Timerx = New System.Windows.Forms.Timer(Me.components)
        Me.Menu_Form = New System.Windows.Forms.MenuStrip
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CK_key = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.b_options = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OthersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RapidCodesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.b_license = New System.Windows.Forms.ToolStripMenuItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Toolbar_text = New System.Windows.Forms.ToolStrip
        Me.M_cut = New System.Windows.Forms.ToolStripButton
        Me.m_copy = New System.Windows.Forms.ToolStripButton
        Me.m_paste = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.Code_list_Text = New System.Windows.Forms.ToolStripDropDownButton
        Me.Toolbar_Macro = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton
        Me.Code_list_macro = New System.Windows.Forms.ToolStripDropDownButton
        Me.rtf_temp = New System.Windows.Forms.RichTextBox
        Me.Toolbar_RTF = New System.Windows.Forms.ToolStrip
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripMenuItem
        Me.b_cut = New System.Windows.Forms.ToolStripMenuItem
        Me.b_paste = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.font_Type = New System.Windows.Forms.ToolStripComboBox
        Me.font_size = New System.Windows.Forms.ToolStripComboBox
        Me.b_font_Select1 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.font_B = New System.Windows.Forms.ToolStripButton
        Me.font_I = New System.Windows.Forms.ToolStripButton
        Me.font_U = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.font_aL1 = New System.Windows.Forms.ToolStripButton
        Me.font_aL2 = New System.Windows.Forms.ToolStripButton
        Me.font_aL3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.font_list2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.font_tab1 = New System.Windows.Forms.ToolStripButton
        Me.font_tab2 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.CodeList = New System.Windows.Forms.ToolStripDropDownButton
        Me.Talrovik_list = New System.Windows.Forms.ToolStripDropDownButton
        Me.Type_file = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.list_all = New System.Windows.Forms.ListView
        Me.Col_Cod = New System.Windows.Forms.ColumnHeader
        Me.Col_path = New System.Windows.Forms.ColumnHeader
        Me.IMX1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Com_Code = New System.Windows.Forms.TextBox
        Me.Toolbar_Files = New System.Windows.Forms.ToolStrip
        Me.BR_NEW = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.BR_SAVE = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.b_rename = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.BR_REMOVE = New System.Windows.Forms.ToolStripButton
        Me.text_digit = New System.Windows.Forms.TextBox
        Me.Font_Color = New System.Windows.Forms.ColorDialog
        Me.CK_balloon = New System.Windows.Forms.CheckBox
        Me.t_Search = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.B_search = New System.Windows.Forms.Button
        Me.b_cancel = New System.Windows.Forms.Button
        Me.list_codes = New System.Windows.Forms.ListView
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.Label4 = New System.Windows.Forms.Label
        Me.Save_IN = New System.Windows.Forms.ComboBox
        Me.Icon_Disabled = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.List_Group = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.List_Filter = New System.Windows.Forms.TreeView
        Me.Menu_Groups = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.senttoNewGroupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SentoToExistingGroupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameGroupToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Menu_copy.SuspendLayout()
        Me.Menu_Macro.SuspendLayout()
        Me.Menu_Icon.SuspendLayout()
        Me.Menu_Form.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Toolbar_text.SuspendLayout()
        Me.Toolbar_Macro.SuspendLayout()
        Me.Toolbar_RTF.SuspendLayout()
        Me.Toolbar_Files.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Menu_Groups.SuspendLayout()
        Me.SuspendLayout()
        '
        'CTRLToolStripMenuItem
        '
        Me.CTRLToolStripMenuItem.Name = "CTRLToolStripMenuItem"
        Me.CTRLToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.CTRLToolStripMenuItem.Text = "CTRL"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(117, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Code:"
        '
        'Box_Data
        '
        Me.Box_Data.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Box_Data.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box_Data.ContextMenuStrip = Me.Menu_copy
        Me.Box_Data.HideSelection = False
        Me.Box_Data.Location = New System.Drawing.Point(0, 28)
        Me.Box_Data.Name = "Box_Data"
        Me.Box_Data.ShowSelectionMargin = True
        Me.Box_Data.Size = New System.Drawing.Size(596, 472)
        Me.Box_Data.TabIndex = 0
        Me.Box_Data.Text = ""
        '
        'Menu_copy
        '
        Me.Menu_copy.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem})
        Me.Menu_copy.Name = "Menu_copy"
        Me.Menu_copy.Size = New System.Drawing.Size(113, 70)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(112, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'Menu_Macro
        '
        Me.Menu_Macro.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SHIFTToolStripMenuItem, Me.CTRLToolStripMenuItem, Me.ALTToolStripMenuItem, Me.ToolStripSeparator4})
        Me.Menu_Macro.Name = "Macro_Menu"
        Me.Menu_Macro.Size = New System.Drawing.Size(115, 76)
        '
        'SHIFTToolStripMenuItem
        '
        Me.SHIFTToolStripMenuItem.Name = "SHIFTToolStripMenuItem"
        Me.SHIFTToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.SHIFTToolStripMenuItem.Text = "SHIFT"
        '
        'ALTToolStripMenuItem
        '
        Me.ALTToolStripMenuItem.Name = "ALTToolStripMenuItem"
        Me.ALTToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.ALTToolStripMenuItem.Text = "ALT"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(111, 6)
        '
        'Icon_down
        '
        Me.Icon_down.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.Icon_down.ContextMenuStrip = Me.Menu_Icon
        Me.Icon_down.Icon = CType(resources.GetObject("Icon_down.Icon"), System.Drawing.Icon)
        Me.Icon_down.Text = "ZalleNia"
        Me.Icon_down.Visible = True
        '
        'Menu_Icon
        '
        Me.Menu_Icon.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.en_KR, Me.ToolStripSeparator3, Me.EsciToolStripMenuItem})
        Me.Menu_Icon.Name = "ContextMenuStrip1"
        Me.Menu_Icon.Size = New System.Drawing.Size(209, 104)
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.OpenToolStripMenuItem.Text = "&Open"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.AboutToolStripMenuItem.Text = "&About ..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(205, 6)
        '
        'en_KR
        '
        Me.en_KR.Name = "en_KR"
        Me.en_KR.Size = New System.Drawing.Size(208, 22)
        Me.en_KR.Text = "Enable Keyboard Reading"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(205, 6)
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.EsciToolStripMenuItem.Text = "&Exit"
        '
        'Timerx
        '
        Me.Timerx.Interval = 1
        '
        'Menu_Form
        '
        Me.Menu_Form.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem, Me.OthersToolStripMenuItem, Me.HelpToolStripMenuItem, Me.XToolStripMenuItem, Me.b_license})
        Me.Menu_Form.Location = New System.Drawing.Point(0, 0)
        Me.Menu_Form.Name = "Menu_Form"
        Me.Menu_Form.Size = New System.Drawing.Size(792, 24)
        Me.Menu_Form.TabIndex = 2
        Me.Menu_Form.Text = "MenuStrip1"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewCodeToolStripMenuItem, Me.SaveToolStripMenuItem, Me.RenameCodeToolStripMenuItem, Me.DeleteToolStripMenuItem, Me.ToolStripSeparator2, Me.CK_key, Me.ToolStripSeparator9, Me.b_options, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem1})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.OptionsToolStripMenuItem.Text = "&File"
        Me.OptionsToolStripMenuItem.ToolTipText = "File"
        '
        'NewCodeToolStripMenuItem
        '
        Me.NewCodeToolStripMenuItem.Image = CType(resources.GetObject("NewCodeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewCodeToolStripMenuItem.Name = "NewCodeToolStripMenuItem"
        Me.NewCodeToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.NewCodeToolStripMenuItem.Text = "&New"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.SaveToolStripMenuItem.Text = "&Save"
        '
        'RenameCodeToolStripMenuItem
        '
        Me.RenameCodeToolStripMenuItem.Name = "RenameCodeToolStripMenuItem"
        Me.RenameCodeToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.RenameCodeToolStripMenuItem.Text = "&Rename"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Image = CType(resources.GetObject("DeleteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.DeleteToolStripMenuItem.Text = "&Delete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(205, 6)
        '
        'CK_key
        '
        Me.CK_key.Name = "CK_key"
        Me.CK_key.Size = New System.Drawing.Size(208, 22)
        Me.CK_key.Text = "Enable Keyboard Reading"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(205, 6)
        '
        'b_options
        '
        Me.b_options.Name = "b_options"
        Me.b_options.Size = New System.Drawing.Size(208, 22)
        Me.b_options.Text = "&Settings"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(205, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(208, 22)
        Me.ExitToolStripMenuItem1.Text = "&Exit"
        '
        'OthersToolStripMenuItem
        '
        Me.OthersToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RapidCodesToolStripMenuItem})
        Me.OthersToolStripMenuItem.Name = "OthersToolStripMenuItem"
        Me.OthersToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.OthersToolStripMenuItem.Text = "&Tools"
        Me.OthersToolStripMenuItem.ToolTipText = "Tools"
        '
        'RapidCodesToolStripMenuItem
        '
        Me.RapidCodesToolStripMenuItem.Image = CType(resources.GetObject("RapidCodesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RapidCodesToolStripMenuItem.Name = "RapidCodesToolStripMenuItem"
        Me.RapidCodesToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RapidCodesToolStripMenuItem.Text = "&Codes"
        '
        'XToolStripMenuItem
        '
        Me.XToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.XToolStripMenuItem.Image = CType(resources.GetObject("XToolStripMenuItem.Image"), System.Drawing.Image)
        Me.XToolStripMenuItem.Name = "XToolStripMenuItem"
        Me.XToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.XToolStripMenuItem.Text = "Hide"
        Me.XToolStripMenuItem.ToolTipText = "Hide Window"
        '
        'b_license
        '
        Me.b_license.Image = CType(resources.GetObject("b_license.Image"), System.Drawing.Image)
        Me.b_license.Name = "b_license"
        Me.b_license.Size = New System.Drawing.Size(70, 20)
        Me.b_license.Text = "License"
        Me.b_license.ToolTipText = "Zallenia License"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Toolbar_text)
        Me.Panel2.Controls.Add(Me.Toolbar_Macro)
        Me.Panel2.Controls.Add(Me.rtf_temp)
        Me.Panel2.Controls.Add(Me.Toolbar_RTF)
        Me.Panel2.Controls.Add(Me.Box_Data)
        Me.Panel2.Location = New System.Drawing.Point(6, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(593, 503)
        Me.Panel2.TabIndex = 2
        '
        'Toolbar_text
        '
        Me.Toolbar_text.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.M_cut, Me.m_copy, Me.m_paste, Me.ToolStripSeparator15, Me.Code_list_Text})
        Me.Toolbar_text.Location = New System.Drawing.Point(0, 25)
        Me.Toolbar_text.Name = "Toolbar_text"
        Me.Toolbar_text.Size = New System.Drawing.Size(593, 25)
        Me.Toolbar_text.TabIndex = 27
        Me.Toolbar_text.Text = "ToolStrip1"
        Me.Toolbar_text.Visible = False
        '
        'M_cut
        '
        Me.M_cut.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.M_cut.Image = CType(resources.GetObject("M_cut.Image"), System.Drawing.Image)
        Me.M_cut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.M_cut.Name = "M_cut"
        Me.M_cut.Size = New System.Drawing.Size(23, 22)
        Me.M_cut.Text = "Cut"
        '
        'm_copy
        '
        Me.m_copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.m_copy.Image = CType(resources.GetObject("m_copy.Image"), System.Drawing.Image)
        Me.m_copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_copy.Name = "m_copy"
        Me.m_copy.Size = New System.Drawing.Size(23, 22)
        Me.m_copy.Text = "Copy"
        '
        'm_paste
        '
        Me.m_paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.m_paste.Image = CType(resources.GetObject("m_paste.Image"), System.Drawing.Image)
        Me.m_paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.m_paste.Name = "m_paste"
        Me.m_paste.Size = New System.Drawing.Size(23, 22)
        Me.m_paste.Text = "Paste"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 25)
        '
        'Code_list_Text
        '
        Me.Code_list_Text.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Code_list_Text.Image = CType(resources.GetObject("Code_list_Text.Image"), System.Drawing.Image)
        Me.Code_list_Text.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Code_list_Text.Name = "Code_list_Text"
        Me.Code_list_Text.Size = New System.Drawing.Size(29, 22)
        Me.Code_list_Text.Text = "Code"
        Me.Code_list_Text.ToolTipText = "Insert Code"
        '
        'Toolbar_Macro
        '
        Me.Toolbar_Macro.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator14, Me.ToolStripButton6, Me.Code_list_macro})
        Me.Toolbar_Macro.Location = New System.Drawing.Point(0, 25)
        Me.Toolbar_Macro.Name = "Toolbar_Macro"
        Me.Toolbar_Macro.Size = New System.Drawing.Size(593, 25)
        Me.Toolbar_Macro.TabIndex = 28
        Me.Toolbar_Macro.Text = "ToolStrip1"
        Me.Toolbar_Macro.Visible = False
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Cut"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "ToolStripButton5"
        Me.ToolStripButton4.ToolTipText = "Copy"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "ToolStripButton4"
        Me.ToolStripButton5.ToolTipText = "Paste"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(100, 22)
        Me.ToolStripButton6.Text = "Special Buttons"
        '
        'Code_list_macro
        '
        Me.Code_list_macro.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Code_list_macro.Image = CType(resources.GetObject("Code_list_macro.Image"), System.Drawing.Image)
        Me.Code_list_macro.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Code_list_macro.Name = "Code_list_macro"
        Me.Code_list_macro.Size = New System.Drawing.Size(29, 22)
        Me.Code_list_macro.Text = "Code"
        Me.Code_list_macro.ToolTipText = "Insert Code"
        '
        'rtf_temp
        '
        Me.rtf_temp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtf_temp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtf_temp.HideSelection = False
        Me.rtf_temp.Location = New System.Drawing.Point(6, 35)
        Me.rtf_temp.Name = "rtf_temp"
        Me.rtf_temp.ShowSelectionMargin = True
        Me.rtf_temp.Size = New System.Drawing.Size(62, 213)
        Me.rtf_temp.TabIndex = 26
        Me.rtf_temp.Text = ""
        Me.rtf_temp.Visible = False
        '
        'Toolbar_RTF
        '
        Me.Toolbar_RTF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1, Me.ToolStripSeparator13, Me.font_Type, Me.font_size, Me.b_font_Select1, Me.ToolStripSeparator11, Me.font_B, Me.font_I, Me.font_U, Me.ToolStripSeparator8, Me.font_aL1, Me.font_aL2, Me.font_aL3, Me.ToolStripSeparator10, Me.font_list2, Me.ToolStripSeparator12, Me.font_tab1, Me.font_tab2, Me.ToolStripSeparator16, Me.CodeList, Me.Talrovik_list})
        Me.Toolbar_RTF.Location = New System.Drawing.Point(0, 0)
        Me.Toolbar_RTF.Name = "Toolbar_RTF"
        Me.Toolbar_RTF.Size = New System.Drawing.Size(593, 25)
        Me.Toolbar_RTF.TabIndex = 4
        Me.Toolbar_RTF.Text = "ToolStrip2"
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton7, Me.b_cut, Me.b_paste})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(41, 22)
        Me.ToolStripSplitButton1.Text = "&Edit"
        Me.ToolStripSplitButton1.ToolTipText = "Edit Menu"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(152, 22)
        Me.ToolStripButton7.Text = "&Copy"
        Me.ToolStripButton7.ToolTipText = "Copy"
        '
        'b_cut
        '
        Me.b_cut.Image = CType(resources.GetObject("b_cut.Image"), System.Drawing.Image)
        Me.b_cut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.b_cut.Name = "b_cut"
        Me.b_cut.Size = New System.Drawing.Size(152, 22)
        Me.b_cut.Text = "&Cut"
        Me.b_cut.ToolTipText = "Cut"
        '
        'b_paste
        '
        Me.b_paste.Image = CType(resources.GetObject("b_paste.Image"), System.Drawing.Image)
        Me.b_paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.b_paste.Name = "b_paste"
        Me.b_paste.Size = New System.Drawing.Size(152, 22)
        Me.b_paste.Text = "&Paste"
        Me.b_paste.ToolTipText = "Paste"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 25)
        '
        'font_Type
        '
        Me.font_Type.AutoSize = False
        Me.font_Type.DropDownWidth = 150
        Me.font_Type.Name = "font_Type"
        Me.font_Type.Size = New System.Drawing.Size(120, 21)
        Me.font_Type.ToolTipText = "Font Type"
        '
        'font_size
        '
        Me.font_size.AutoSize = False
        Me.font_size.Items.AddRange(New Object() {"8", "10", "11", "12", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.font_size.Name = "font_size"
        Me.font_size.Size = New System.Drawing.Size(40, 21)
        Me.font_size.ToolTipText = "Font Size"
        '
        'b_font_Select1
        '
        Me.b_font_Select1.Image = CType(resources.GetObject("b_font_Select1.Image"), System.Drawing.Image)
        Me.b_font_Select1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.b_font_Select1.Name = "b_font_Select1"
        Me.b_font_Select1.Size = New System.Drawing.Size(52, 22)
        Me.b_font_Select1.Text = "C&olor"
        Me.b_font_Select1.ToolTipText = "Font Color"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 25)
        '
        'font_B
        '
        Me.font_B.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_B.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.font_B.Image = CType(resources.GetObject("font_B.Image"), System.Drawing.Image)
        Me.font_B.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_B.Name = "font_B"
        Me.font_B.Size = New System.Drawing.Size(23, 22)
        Me.font_B.Text = "&b"
        Me.font_B.ToolTipText = "Bold"
        '
        'font_I
        '
        Me.font_I.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_I.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.font_I.Image = CType(resources.GetObject("font_I.Image"), System.Drawing.Image)
        Me.font_I.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_I.Name = "font_I"
        Me.font_I.Size = New System.Drawing.Size(23, 22)
        Me.font_I.Text = "&i"
        Me.font_I.ToolTipText = "Italic"
        '
        'font_U
        '
        Me.font_U.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_U.Font = New System.Drawing.Font("Tahoma", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.font_U.Image = CType(resources.GetObject("font_U.Image"), System.Drawing.Image)
        Me.font_U.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_U.Name = "font_U"
        Me.font_U.Size = New System.Drawing.Size(23, 22)
        Me.font_U.Text = "&u"
        Me.font_U.ToolTipText = "Underline"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 25)
        '
        'font_aL1
        '
        Me.font_aL1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_aL1.Image = CType(resources.GetObject("font_aL1.Image"), System.Drawing.Image)
        Me.font_aL1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_aL1.Name = "font_aL1"
        Me.font_aL1.Size = New System.Drawing.Size(23, 22)
        Me.font_aL1.Text = "ToolStripButton7"
        Me.font_aL1.ToolTipText = "Align Left"
        '
        'font_aL2
        '
        Me.font_aL2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_aL2.Image = CType(resources.GetObject("font_aL2.Image"), System.Drawing.Image)
        Me.font_aL2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_aL2.Name = "font_aL2"
        Me.font_aL2.Size = New System.Drawing.Size(23, 22)
        Me.font_aL2.Text = "ToolStripButton8"
        Me.font_aL2.ToolTipText = "Align Center"
        '
        'font_aL3
        '
        Me.font_aL3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_aL3.Image = CType(resources.GetObject("font_aL3.Image"), System.Drawing.Image)
        Me.font_aL3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_aL3.Name = "font_aL3"
        Me.font_aL3.Size = New System.Drawing.Size(23, 22)
        Me.font_aL3.Text = "ToolStripButton6"
        Me.font_aL3.ToolTipText = "Align Right"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 25)
        '
        'font_list2
        '
        Me.font_list2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_list2.Image = CType(resources.GetObject("font_list2.Image"), System.Drawing.Image)
        Me.font_list2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_list2.Name = "font_list2"
        Me.font_list2.Size = New System.Drawing.Size(23, 22)
        Me.font_list2.Text = "ToolStripButton12"
        Me.font_list2.ToolTipText = "Bullets"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 25)
        '
        'font_tab1
        '
        Me.font_tab1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_tab1.Image = CType(resources.GetObject("font_tab1.Image"), System.Drawing.Image)
        Me.font_tab1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_tab1.Name = "font_tab1"
        Me.font_tab1.Size = New System.Drawing.Size(23, 22)
        Me.font_tab1.Text = "ToolStripButton13"
        Me.font_tab1.ToolTipText = "Decrease Indent"
        '
        'font_tab2
        '
        Me.font_tab2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.font_tab2.Image = CType(resources.GetObject("font_tab2.Image"), System.Drawing.Image)
        Me.font_tab2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.font_tab2.Name = "font_tab2"
        Me.font_tab2.Size = New System.Drawing.Size(23, 22)
        Me.font_tab2.Text = "ToolStripButton14"
        Me.font_tab2.ToolTipText = "Increase Indent"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 25)
        '
        'CodeList
        '
        Me.CodeList.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CodeList.Image = CType(resources.GetObject("CodeList.Image"), System.Drawing.Image)
        Me.CodeList.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CodeList.Name = "CodeList"
        Me.CodeList.Size = New System.Drawing.Size(29, 22)
        Me.CodeList.Text = "Insert Code"
        '
        'Talrovik_list
        '
        Me.Talrovik_list.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Talrovik_list.Image = CType(resources.GetObject("Talrovik_list.Image"), System.Drawing.Image)
        Me.Talrovik_list.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Talrovik_list.Name = "Talrovik_list"
        Me.Talrovik_list.Size = New System.Drawing.Size(29, 22)
        Me.Talrovik_list.Text = "Insert RTF inside"
        '
        'Type_file
        '
        Me.Type_file.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Type_file.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Type_file.FormattingEnabled = True
        Me.Type_file.Items.AddRange(New Object() {"Text File", "RTF File", "Macro"})
        Me.Type_file.Location = New System.Drawing.Point(35, 6)
        Me.Type_file.Name = "Type_file"
        Me.Type_file.Size = New System.Drawing.Size(76, 21)
        Me.Type_file.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "File:"
        '
        'list_all
        '
        Me.list_all.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.list_all.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Col_Cod, Me.Col_path})
        Me.list_all.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.list_all.FullRowSelect = True
        Me.list_all.HideSelection = False
        Me.list_all.Location = New System.Drawing.Point(9, 291)
        Me.list_all.MultiSelect = False
        Me.list_all.Name = "list_all"
        Me.list_all.Size = New System.Drawing.Size(176, 6)
        Me.list_all.SmallImageList = Me.IMX1
        Me.list_all.TabIndex = 3
        Me.list_all.UseCompatibleStateImageBehavior = False
        Me.list_all.View = System.Windows.Forms.View.Details
        Me.list_all.Visible = False
        '
        'Col_Cod
        '
        Me.Col_Cod.Text = "Code"
        Me.Col_Cod.Width = 156
        '
        'Col_path
        '
        Me.Col_path.Text = "Path"
        Me.Col_path.Width = 0
        '
        'IMX1
        '
        Me.IMX1.ImageStream = CType(resources.GetObject("IMX1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IMX1.TransparentColor = System.Drawing.Color.Transparent
        Me.IMX1.Images.SetKeyName(0, "1 - Text.GIF")
        Me.IMX1.Images.SetKeyName(1, "2 - Rtf.gif")
        Me.IMX1.Images.SetKeyName(2, "3 - Macro.gif")
        Me.IMX1.Images.SetKeyName(3, "1 - Text - User.GIF")
        Me.IMX1.Images.SetKeyName(4, "2 - Rtf - User.gif")
        Me.IMX1.Images.SetKeyName(5, "3 - Macro - User.gif")
        Me.IMX1.Images.SetKeyName(6, "1 - Text - GR.GIF")
        Me.IMX1.Images.SetKeyName(7, "2 - Rtf - GR.gif")
        Me.IMX1.Images.SetKeyName(8, "3 - Macro - GR.gif")
        Me.IMX1.Images.SetKeyName(9, "folder1.GIF")
        Me.IMX1.Images.SetKeyName(10, "folder2.GIF")
        '
        'Com_Code
        '
        Me.Com_Code.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Com_Code.Location = New System.Drawing.Point(158, 6)
        Me.Com_Code.MaxLength = 100
        Me.Com_Code.Name = "Com_Code"
        Me.Com_Code.Size = New System.Drawing.Size(306, 20)
        Me.Com_Code.TabIndex = 1
        '
        'Toolbar_Files
        '
        Me.Toolbar_Files.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BR_NEW, Me.ToolStripSeparator6, Me.BR_SAVE, Me.ToolStripSeparator7, Me.b_rename, Me.ToolStripSeparator17, Me.BR_REMOVE})
        Me.Toolbar_Files.Location = New System.Drawing.Point(0, 24)
        Me.Toolbar_Files.Name = "Toolbar_Files"
        Me.Toolbar_Files.Size = New System.Drawing.Size(792, 25)
        Me.Toolbar_Files.TabIndex = 19
        Me.Toolbar_Files.Text = "ToolStrip1"
        '
        'BR_NEW
        '
        Me.BR_NEW.Image = CType(resources.GetObject("BR_NEW.Image"), System.Drawing.Image)
        Me.BR_NEW.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BR_NEW.Name = "BR_NEW"
        Me.BR_NEW.Size = New System.Drawing.Size(48, 22)
        Me.BR_NEW.Text = "New"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 25)
        '
        'BR_SAVE
        '
        Me.BR_SAVE.Image = CType(resources.GetObject("BR_SAVE.Image"), System.Drawing.Image)
        Me.BR_SAVE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BR_SAVE.Name = "BR_SAVE"
        Me.BR_SAVE.Size = New System.Drawing.Size(51, 22)
        Me.BR_SAVE.Text = "Save"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 25)
        '
        'b_rename
        '
        Me.b_rename.Image = CType(resources.GetObject("b_rename.Image"), System.Drawing.Image)
        Me.b_rename.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.b_rename.Name = "b_rename"
        Me.b_rename.Size = New System.Drawing.Size(66, 22)
        Me.b_rename.Text = "Rename"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 25)
        '
        'BR_REMOVE
        '
        Me.BR_REMOVE.Image = CType(resources.GetObject("BR_REMOVE.Image"), System.Drawing.Image)
        Me.BR_REMOVE.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BR_REMOVE.Name = "BR_REMOVE"
        Me.BR_REMOVE.Size = New System.Drawing.Size(58, 22)
        Me.BR_REMOVE.Text = "Delete"
        '
        'text_digit
        '
        Me.text_digit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.text_digit.Location = New System.Drawing.Point(12, 97)
        Me.text_digit.MaxLength = 100
        Me.text_digit.Name = "text_digit"
        Me.text_digit.Size = New System.Drawing.Size(173, 20)
        Me.text_digit.TabIndex = 8
        Me.text_digit.Visible = False
        '
        'CK_balloon
        '
        Me.CK_balloon.AutoSize = True
        Me.CK_balloon.Checked = True
        Me.CK_balloon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CK_balloon.Location = New System.Drawing.Point(64, 143)
        Me.CK_balloon.Name = "CK_balloon"
        Me.CK_balloon.Size = New System.Drawing.Size(80, 17)
        Me.CK_balloon.TabIndex = 25
        Me.CK_balloon.Text = "CK_balloon"
        Me.CK_balloon.UseVisualStyleBackColor = True
        Me.CK_balloon.Visible = False
        '
        't_Search
        '
        Me.t_Search.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.t_Search.Location = New System.Drawing.Point(40, 511)
        Me.t_Search.MaxLength = 100
        Me.t_Search.MinimumSize = New System.Drawing.Size(50, 4)
        Me.t_Search.Name = "t_Search"
        Me.t_Search.Size = New System.Drawing.Size(58, 20)
        Me.t_Search.TabIndex = 29
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 514)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 12)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Search:"
        '
        'B_search
        '
        Me.B_search.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.B_search.Image = CType(resources.GetObject("B_search.Image"), System.Drawing.Image)
        Me.B_search.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.B_search.Location = New System.Drawing.Point(104, 508)
        Me.B_search.Name = "B_search"
        Me.B_search.Size = New System.Drawing.Size(26, 25)
        Me.B_search.TabIndex = 31
        Me.B_search.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.B_search.UseVisualStyleBackColor = True
        '
        'b_cancel
        '
        Me.b_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b_cancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b_cancel.Location = New System.Drawing.Point(134, 508)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.Size = New System.Drawing.Size(43, 25)
        Me.b_cancel.TabIndex = 32
        Me.b_cancel.Text = "Reset"
        Me.b_cancel.UseVisualStyleBackColor = True
        '
        'list_codes
        '
        Me.list_codes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.list_codes.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4})
        Me.list_codes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.list_codes.FullRowSelect = True
        Me.list_codes.HideSelection = False
        Me.list_codes.Location = New System.Drawing.Point(18, 143)
        Me.list_codes.MultiSelect = False
        Me.list_codes.Name = "list_codes"
        Me.list_codes.Size = New System.Drawing.Size(153, 6)
        Me.list_codes.TabIndex = 33
        Me.list_codes.UseCompatibleStateImageBehavior = False
        Me.list_codes.View = System.Windows.Forms.View.Details
        Me.list_codes.Visible = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Code"
        Me.ColumnHeader3.Width = 129
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Description"
        Me.ColumnHeader4.Width = 282
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(470, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Save In:"
        '
        'Save_IN
        '
        Me.Save_IN.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Save_IN.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.Save_IN.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Save_IN.FormattingEnabled = True
        Me.Save_IN.Items.AddRange(New Object() {"Local", "User", "Group"})
        Me.Save_IN.Location = New System.Drawing.Point(523, 6)
        Me.Save_IN.Name = "Save_IN"
        Me.Save_IN.Size = New System.Drawing.Size(76, 21)
        Me.Save_IN.TabIndex = 34
        Me.Save_IN.Text = "Local"
        '
        'Icon_Disabled
        '
        Me.Icon_Disabled.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.Icon_Disabled.ContextMenuStrip = Me.Menu_Icon
        Me.Icon_Disabled.Icon = CType(resources.GetObject("Icon_Disabled.Icon"), System.Drawing.Icon)
        Me.Icon_Disabled.Text = "ZalleNia - Disabled"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 52)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.List_Group)
        Me.SplitContainer1.Panel1.Controls.Add(Me.List_Filter)
        Me.SplitContainer1.Panel1.Controls.Add(Me.list_codes)
        Me.SplitContainer1.Panel1.Controls.Add(Me.text_digit)
        Me.SplitContainer1.Panel1.Controls.Add(Me.CK_balloon)
        Me.SplitContainer1.Panel1.Controls.Add(Me.list_all)
        Me.SplitContainer1.Panel1.Controls.Add(Me.t_Search)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.B_search)
        Me.SplitContainer1.Panel1.Controls.Add(Me.b_cancel)
        Me.SplitContainer1.Panel1MinSize = 180
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Save_IN)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Type_file)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label4)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Panel2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Com_Code)
        Me.SplitContainer1.Size = New System.Drawing.Size(789, 539)
        Me.SplitContainer1.SplitterDistance = 180
        Me.SplitContainer1.TabIndex = 40
        '
        'List_Group
        '
        Me.List_Group.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.List_Group.Location = New System.Drawing.Point(18, 261)
        Me.List_Group.Name = "List_Group"
        Me.List_Group.Size = New System.Drawing.Size(112, 123)
        Me.List_Group.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.List_Group.TabIndex = 29
        Me.List_Group.UseCompatibleStateImageBehavior = False
        Me.List_Group.View = System.Windows.Forms.View.Details
        Me.List_Group.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "File"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Group"
        '
        'List_Filter
        '
        Me.List_Filter.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.List_Filter.FullRowSelect = True
        Me.List_Filter.HideSelection = False
        Me.List_Filter.ImageIndex = 9
        Me.List_Filter.ImageList = Me.IMX1
        Me.List_Filter.Location = New System.Drawing.Point(6, 3)
        Me.List_Filter.Name = "List_Filter"
        TreeNode4.BackColor = System.Drawing.Color.White
        TreeNode4.ImageIndex = 9
        TreeNode4.Name = "Node0"
        TreeNode4.NodeFont = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        TreeNode4.SelectedImageIndex = 10
        TreeNode4.Text = "Stardard Group"
        Me.List_Filter.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode4})
        Me.List_Filter.SelectedImageIndex = 0
        Me.List_Filter.Size = New System.Drawing.Size(168, 502)
        Me.List_Filter.TabIndex = 40
        '
        'Menu_Groups
        '
        Me.Menu_Groups.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.senttoNewGroupToolStripMenuItem1, Me.SentoToExistingGroupToolStripMenuItem, Me.RenameGroupToolStripMenuItem1, Me.RenameFileToolStripMenuItem})
        Me.Menu_Groups.Name = "Menu_Groups"
        Me.Menu_Groups.Size = New System.Drawing.Size(195, 92)
        '
        'senttoNewGroupToolStripMenuItem1
        '
        Me.senttoNewGroupToolStripMenuItem1.Image = CType(resources.GetObject("senttoNewGroupToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.senttoNewGroupToolStripMenuItem1.Name = "senttoNewGroupToolStripMenuItem1"
        Me.senttoNewGroupToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.senttoNewGroupToolStripMenuItem1.Text = "Send to New Group"
        Me.senttoNewGroupToolStripMenuItem1.ToolTipText = "Send to New Group"
        '
        'SentoToExistingGroupToolStripMenuItem
        '
        Me.SentoToExistingGroupToolStripMenuItem.Image = CType(resources.GetObject("SentoToExistingGroupToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SentoToExistingGroupToolStripMenuItem.Name = "SentoToExistingGroupToolStripMenuItem"
        Me.SentoToExistingGroupToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SentoToExistingGroupToolStripMenuItem.Text = "Send to Existing Group"
        Me.SentoToExistingGroupToolStripMenuItem.ToolTipText = "Send to Existing Group"
        '
        'RenameGroupToolStripMenuItem1
        '
        Me.RenameGroupToolStripMenuItem1.Image = CType(resources.GetObject("RenameGroupToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.RenameGroupToolStripMenuItem1.Name = "RenameGroupToolStripMenuItem1"
        Me.RenameGroupToolStripMenuItem1.Size = New System.Drawing.Size(194, 22)
        Me.RenameGroupToolStripMenuItem1.Text = "Rename Group"
        Me.RenameGroupToolStripMenuItem1.ToolTipText = "Rename Group"
        '
        'RenameFileToolStripMenuItem
        '
        Me.RenameFileToolStripMenuItem.Image = CType(resources.GetObject("RenameFileToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RenameFileToolStripMenuItem.Name = "RenameFileToolStripMenuItem"
        Me.RenameFileToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RenameFileToolStripMenuItem.Text = "Rename File"
        Me.RenameFileToolStripMenuItem.ToolTipText = "Rename File"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ManualToolStripMenuItem, Me.InformationToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        Me.HelpToolStripMenuItem.ToolTipText = "Help"
        '
        'ManualToolStripMenuItem
        '
        Me.ManualToolStripMenuItem.Enabled = False
        Me.ManualToolStripMenuItem.Name = "ManualToolStripMenuItem"
        Me.ManualToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ManualToolStripMenuItem.Text = "Manual"
        '
        'InformationToolStripMenuItem
        '
        Me.InformationToolStripMenuItem.Name = "InformationToolStripMenuItem"
        Me.InformationToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.InformationToolStripMenuItem.Text = "&About ..."
        '
        'ZalleNia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(792, 592)
        Me.ControlBox = False
        Me.Controls.Add(Me.Toolbar_Files)
        Me.Controls.Add(Me.Menu_Form)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.Menu_Form
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "ZalleNia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ZalleNia"
        Me.Menu_copy.ResumeLayout(False)
        Me.Menu_Macro.ResumeLayout(False)
        Me.Menu_Icon.ResumeLayout(False)
        Me.Menu_Form.ResumeLayout(False)
        Me.Menu_Form.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Toolbar_text.ResumeLayout(False)
        Me.Toolbar_text.PerformLayout()
        Me.Toolbar_Macro.ResumeLayout(False)
        Me.Toolbar_Macro.PerformLayout()
        Me.Toolbar_RTF.ResumeLayout(False)
        Me.Toolbar_RTF.PerformLayout()
        Me.Toolbar_Files.ResumeLayout(False)
        Me.Toolbar_Files.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Menu_Groups.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
