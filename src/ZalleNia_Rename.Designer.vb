<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalleNia_Rename
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZalleNia_Rename))
        Me.t_Code1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.t_path = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.t_Code2 = New System.Windows.Forms.TextBox
        Me.b_ok = New System.Windows.Forms.Button
        Me.b_cancel = New System.Windows.Forms.Button
        Me.t_path2 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        't_Code1
        '
        Me.t_Code1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.t_Code1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_Code1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_Code1.ForeColor = System.Drawing.Color.White
        Me.t_Code1.Location = New System.Drawing.Point(86, 19)
        Me.t_Code1.Name = "t_Code1"
        Me.t_Code1.ReadOnly = True
        Me.t_Code1.Size = New System.Drawing.Size(285, 22)
        Me.t_Code1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Actual Code:"
        '
        't_path
        '
        Me.t_path.Location = New System.Drawing.Point(386, 38)
        Me.t_path.Name = "t_path"
        Me.t_path.Size = New System.Drawing.Size(103, 20)
        Me.t_path.TabIndex = 0
        Me.t_path.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "New Code:"
        '
        't_Code2
        '
        Me.t_Code2.AcceptsReturn = True
        Me.t_Code2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.t_Code2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.t_Code2.Location = New System.Drawing.Point(86, 67)
        Me.t_Code2.Name = "t_Code2"
        Me.t_Code2.Size = New System.Drawing.Size(285, 22)
        Me.t_Code2.TabIndex = 0
        '
        'b_ok
        '
        Me.b_ok.Location = New System.Drawing.Point(296, 115)
        Me.b_ok.Name = "b_ok"
        Me.b_ok.Size = New System.Drawing.Size(75, 37)
        Me.b_ok.TabIndex = 1
        Me.b_ok.Text = "&OK"
        Me.b_ok.UseVisualStyleBackColor = True
        '
        'b_cancel
        '
        Me.b_cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.b_cancel.Location = New System.Drawing.Point(12, 115)
        Me.b_cancel.Name = "b_cancel"
        Me.b_cancel.Size = New System.Drawing.Size(75, 37)
        Me.b_cancel.TabIndex = 2
        Me.b_cancel.Text = "&Cancel"
        Me.b_cancel.UseVisualStyleBackColor = True
        '
        't_path2
        '
        Me.t_path2.Location = New System.Drawing.Point(386, 64)
        Me.t_path2.Name = "t_path2"
        Me.t_path2.Size = New System.Drawing.Size(103, 20)
        Me.t_path2.TabIndex = 6
        Me.t_path2.Visible = False
        '
        'ZalleNia_Rename
        '
        Me.AcceptButton = Me.b_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CancelButton = Me.b_cancel
        Me.ClientSize = New System.Drawing.Size(383, 166)
        Me.ControlBox = False
        Me.Controls.Add(Me.t_path2)
        Me.Controls.Add(Me.b_cancel)
        Me.Controls.Add(Me.b_ok)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.t_Code2)
        Me.Controls.Add(Me.t_path)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.t_Code1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ZalleNia_Rename"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZalleNia - Rename"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents t_Code1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents t_path As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents t_Code2 As System.Windows.Forms.TextBox
    Friend WithEvents b_ok As System.Windows.Forms.Button
    Friend WithEvents b_cancel As System.Windows.Forms.Button
    Friend WithEvents t_path2 As System.Windows.Forms.TextBox
End Class
