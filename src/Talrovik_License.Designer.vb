<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Talrovik_License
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
        Me.b_activa = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.activa = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pc_CODE = New System.Windows.Forms.TextBox
        Me.Username = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Software = New System.Windows.Forms.TextBox
        Me.Link_request = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'b_activa
        '
        Me.b_activa.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b_activa.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.b_activa.Location = New System.Drawing.Point(362, 134)
        Me.b_activa.Name = "b_activa"
        Me.b_activa.Size = New System.Drawing.Size(102, 28)
        Me.b_activa.TabIndex = 41
        Me.b_activa.Text = "Activate"
        Me.b_activa.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(15, 106)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 13)
        Me.Label17.TabIndex = 40
        Me.Label17.Text = "Activation Code:"
        '
        'activa
        '
        Me.activa.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.activa.BackColor = System.Drawing.Color.White
        Me.activa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.activa.Location = New System.Drawing.Point(106, 104)
        Me.activa.Name = "activa"
        Me.activa.Size = New System.Drawing.Size(358, 20)
        Me.activa.TabIndex = 39
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(48, 65)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(52, 13)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "PC Code:"
        '
        'pc_CODE
        '
        Me.pc_CODE.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pc_CODE.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pc_CODE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pc_CODE.Location = New System.Drawing.Point(106, 63)
        Me.pc_CODE.Name = "pc_CODE"
        Me.pc_CODE.ReadOnly = True
        Me.pc_CODE.Size = New System.Drawing.Size(358, 20)
        Me.pc_CODE.TabIndex = 37
        '
        'Username
        '
        Me.Username.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Username.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Username.Location = New System.Drawing.Point(106, 22)
        Me.Username.Name = "Username"
        Me.Username.Size = New System.Drawing.Size(358, 20)
        Me.Username.TabIndex = 36
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(37, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "User Name:"
        '
        'Software
        '
        Me.Software.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Software.Location = New System.Drawing.Point(106, -4)
        Me.Software.Name = "Software"
        Me.Software.Size = New System.Drawing.Size(56, 20)
        Me.Software.TabIndex = 42
        Me.Software.Text = "ZalleNia"
        Me.Software.Visible = False
        '
        'Link_request
        '
        Me.Link_request.BackColor = System.Drawing.Color.Navy
        Me.Link_request.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Link_request.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Link_request.LinkColor = System.Drawing.Color.Yellow
        Me.Link_request.Location = New System.Drawing.Point(106, 134)
        Me.Link_request.Name = "Link_request"
        Me.Link_request.Size = New System.Drawing.Size(161, 28)
        Me.Link_request.TabIndex = 43
        Me.Link_request.TabStop = True
        Me.Link_request.Text = "Buy License "
        Me.Link_request.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Talrovik_License
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(475, 174)
        Me.Controls.Add(Me.Link_request)
        Me.Controls.Add(Me.Software)
        Me.Controls.Add(Me.b_activa)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.activa)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.pc_CODE)
        Me.Controls.Add(Me.Username)
        Me.Controls.Add(Me.Label15)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Talrovik_License"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ZalleNia License"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b_activa As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents activa As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pc_CODE As System.Windows.Forms.TextBox
    Friend WithEvents Username As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Software As System.Windows.Forms.TextBox
    Friend WithEvents Link_request As System.Windows.Forms.LinkLabel
End Class
