<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalleNia_Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZalleNia_Options))
        Me.b_OK = New System.Windows.Forms.Button
        Me.B_cancel = New System.Windows.Forms.Button
        Me.Path1 = New System.Windows.Forms.TextBox
        Me.Path2 = New System.Windows.Forms.TextBox
        Me.Path3 = New System.Windows.Forms.TextBox
        Me.b_folder1 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Ck_path2 = New System.Windows.Forms.CheckBox
        Me.CK_path3 = New System.Windows.Forms.CheckBox
        Me.ck_balloon = New System.Windows.Forms.CheckBox
        Me.CK_Code = New System.Windows.Forms.CheckBox
        Me.Code = New System.Windows.Forms.ComboBox
        Me.CK_path1 = New System.Windows.Forms.CheckBox
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.SuspendLayout()
        '
        'b_OK
        '
        Me.b_OK.Location = New System.Drawing.Point(433, 158)
        Me.b_OK.Name = "b_OK"
        Me.b_OK.Size = New System.Drawing.Size(86, 31)
        Me.b_OK.TabIndex = 0
        Me.b_OK.Text = "&OK"
        Me.b_OK.UseVisualStyleBackColor = True
        '
        'B_cancel
        '
        Me.B_cancel.Location = New System.Drawing.Point(13, 158)
        Me.B_cancel.Name = "B_cancel"
        Me.B_cancel.Size = New System.Drawing.Size(86, 31)
        Me.B_cancel.TabIndex = 1
        Me.B_cancel.Text = "&Cancel"
        Me.B_cancel.UseVisualStyleBackColor = True
        '
        'Path1
        '
        Me.Path1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Path1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Path1.Location = New System.Drawing.Point(115, 15)
        Me.Path1.Name = "Path1"
        Me.Path1.ReadOnly = True
        Me.Path1.Size = New System.Drawing.Size(366, 20)
        Me.Path1.TabIndex = 3
        '
        'Path2
        '
        Me.Path2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Path2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Path2.Location = New System.Drawing.Point(98, 49)
        Me.Path2.Name = "Path2"
        Me.Path2.ReadOnly = True
        Me.Path2.Size = New System.Drawing.Size(383, 20)
        Me.Path2.TabIndex = 5
        '
        'Path3
        '
        Me.Path3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Path3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Path3.Location = New System.Drawing.Point(98, 83)
        Me.Path3.Name = "Path3"
        Me.Path3.ReadOnly = True
        Me.Path3.Size = New System.Drawing.Size(383, 20)
        Me.Path3.TabIndex = 7
        '
        'b_folder1
        '
        Me.b_folder1.Image = CType(resources.GetObject("b_folder1.Image"), System.Drawing.Image)
        Me.b_folder1.Location = New System.Drawing.Point(488, 44)
        Me.b_folder1.Name = "b_folder1"
        Me.b_folder1.Size = New System.Drawing.Size(31, 29)
        Me.b_folder1.TabIndex = 8
        Me.b_folder1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(487, 78)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(31, 29)
        Me.Button1.TabIndex = 9
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Ck_path2
        '
        Me.Ck_path2.AutoSize = True
        Me.Ck_path2.Location = New System.Drawing.Point(12, 51)
        Me.Ck_path2.Name = "Ck_path2"
        Me.Ck_path2.Size = New System.Drawing.Size(79, 17)
        Me.Ck_path2.TabIndex = 10
        Me.Ck_path2.Text = "User  Path:"
        Me.Ck_path2.UseVisualStyleBackColor = True
        '
        'CK_path3
        '
        Me.CK_path3.AutoSize = True
        Me.CK_path3.Location = New System.Drawing.Point(12, 85)
        Me.CK_path3.Name = "CK_path3"
        Me.CK_path3.Size = New System.Drawing.Size(83, 17)
        Me.CK_path3.TabIndex = 11
        Me.CK_path3.Text = "Group Path:"
        Me.CK_path3.UseVisualStyleBackColor = True
        '
        'ck_balloon
        '
        Me.ck_balloon.AutoSize = True
        Me.ck_balloon.Location = New System.Drawing.Point(12, 119)
        Me.ck_balloon.Name = "ck_balloon"
        Me.ck_balloon.Size = New System.Drawing.Size(178, 17)
        Me.ck_balloon.TabIndex = 12
        Me.ck_balloon.Text = "Show Balloon when insert code."
        Me.ck_balloon.UseVisualStyleBackColor = True
        '
        'CK_Code
        '
        Me.CK_Code.AutoSize = True
        Me.CK_Code.Location = New System.Drawing.Point(254, 121)
        Me.CK_Code.Name = "CK_Code"
        Me.CK_Code.Size = New System.Drawing.Size(203, 17)
        Me.CK_Code.TabIndex = 13
        Me.CK_Code.Text = "Accept code only after the Character:"
        Me.CK_Code.UseVisualStyleBackColor = True
        Me.CK_Code.Visible = False
        '
        'Code
        '
        Me.Code.FormattingEnabled = True
        Me.Code.Items.AddRange(New Object() {"<", "=", ">", "/", "\", "[", "#"})
        Me.Code.Location = New System.Drawing.Point(463, 119)
        Me.Code.Name = "Code"
        Me.Code.Size = New System.Drawing.Size(55, 21)
        Me.Code.TabIndex = 14
        Me.Code.Visible = False
        '
        'CK_path1
        '
        Me.CK_path1.AutoSize = True
        Me.CK_path1.Location = New System.Drawing.Point(12, 17)
        Me.CK_path1.Name = "CK_path1"
        Me.CK_path1.Size = New System.Drawing.Size(97, 17)
        Me.CK_path1.TabIndex = 15
        Me.CK_path1.Text = "Standard Path:"
        Me.CK_path1.UseVisualStyleBackColor = True
        '
        'ZalleNia_Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ClientSize = New System.Drawing.Size(531, 202)
        Me.Controls.Add(Me.CK_path1)
        Me.Controls.Add(Me.Code)
        Me.Controls.Add(Me.CK_Code)
        Me.Controls.Add(Me.ck_balloon)
        Me.Controls.Add(Me.CK_path3)
        Me.Controls.Add(Me.Ck_path2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.b_folder1)
        Me.Controls.Add(Me.Path3)
        Me.Controls.Add(Me.Path2)
        Me.Controls.Add(Me.Path1)
        Me.Controls.Add(Me.B_cancel)
        Me.Controls.Add(Me.b_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ZalleNia_Options"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = " ZalleNia Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b_OK As System.Windows.Forms.Button
    Friend WithEvents B_cancel As System.Windows.Forms.Button
    Friend WithEvents Path1 As System.Windows.Forms.TextBox
    Friend WithEvents Path2 As System.Windows.Forms.TextBox
    Friend WithEvents Path3 As System.Windows.Forms.TextBox
    Friend WithEvents b_folder1 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Ck_path2 As System.Windows.Forms.CheckBox
    Friend WithEvents CK_path3 As System.Windows.Forms.CheckBox
    Friend WithEvents ck_balloon As System.Windows.Forms.CheckBox
    Friend WithEvents CK_Code As System.Windows.Forms.CheckBox
    Friend WithEvents Code As System.Windows.Forms.ComboBox
    Friend WithEvents CK_path1 As System.Windows.Forms.CheckBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
End Class
