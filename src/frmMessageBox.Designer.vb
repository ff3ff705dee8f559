Partial Class frmMessageBox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents UcTitleBar1 As ucTitleBar
    Friend WithEvents btnOK As clsButton
    Friend WithEvents btnCancel As clsButton
    Friend WithEvents btnYes As clsButton
    Friend WithEvents btnNo As clsButton
    Friend WithEvents panForm As System.Windows.Forms.Panel
    Friend WithEvents panMAndB As System.Windows.Forms.Panel
    Friend WithEvents btnViewLog As clsButton
    Friend WithEvents panButtons As System.Windows.Forms.Panel
    Friend WithEvents panMessage As System.Windows.Forms.Panel

    Friend WithEvents lblMessage As drmLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMessageBox))
        Me.panForm = New System.Windows.Forms.Panel
        Me.panMAndB = New System.Windows.Forms.Panel
        Me.panMessage = New System.Windows.Forms.Panel
        Me.lblMessage = New drmLabel
        Me.panButtons = New System.Windows.Forms.Panel
        Me.btnViewLog = New clsButton
        Me.btnNo = New clsButton
        Me.btnYes = New clsButton
        Me.btnCancel = New clsButton
        Me.btnOK = New clsButton
        Me.UcTitleBar1 = New ucTitleBar
        Me.panForm.SuspendLayout()
        Me.panMAndB.SuspendLayout()
        Me.panMessage.SuspendLayout()
        Me.panButtons.SuspendLayout()
        Me.SuspendLayout()
        '
        'panForm
        '
        Me.panForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panForm.Controls.Add(Me.panMAndB)
        Me.panForm.Controls.Add(Me.UcTitleBar1)
        Me.panForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panForm.Location = New System.Drawing.Point(0, 0)
        Me.panForm.Name = "panForm"
        Me.panForm.Size = New System.Drawing.Size(400, 220)
        Me.panForm.TabIndex = 0
        '
        'panMAndB
        '
        Me.panMAndB.Controls.Add(Me.panMessage)
        Me.panMAndB.Controls.Add(Me.panButtons)
        Me.panMAndB.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panMAndB.Location = New System.Drawing.Point(0, 24)
        Me.panMAndB.Name = "panMAndB"
        Me.panMAndB.Size = New System.Drawing.Size(398, 194)
        Me.panMAndB.TabIndex = 1
        '
        'panMessage
        '
        Me.panMessage.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.panMessage.AutoScroll = True
        Me.panMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panMessage.Controls.Add(Me.lblMessage)
        Me.panMessage.Location = New System.Drawing.Point(4, 4)
        Me.panMessage.Name = "panMessage"
        Me.panMessage.Size = New System.Drawing.Size(390, 136)
        Me.panMessage.TabIndex = 2
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Top _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblMessage.BackColor = System.Drawing.Color.White
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblMessage.Location = New System.Drawing.Point(0, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(388, 134)
        Me.lblMessage.TabIndex = 0
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panButtons
        '
        Me.panButtons.Controls.Add(Me.btnViewLog)
        Me.panButtons.Controls.Add(Me.btnNo)
        Me.panButtons.Controls.Add(Me.btnYes)
        Me.panButtons.Controls.Add(Me.btnCancel)
        Me.panButtons.Controls.Add(Me.btnOK)
        Me.panButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panButtons.Location = New System.Drawing.Point(0, 142)
        Me.panButtons.Name = "panButtons"
        Me.panButtons.Size = New System.Drawing.Size(398, 52)
        Me.panButtons.TabIndex = 0
        '
        'btnViewLog
        '
        Me.btnViewLog.BackColor = System.Drawing.Color.Transparent
        Me.btnViewLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewLog.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewLog.ForeColor = System.Drawing.Color.White
        Me.btnViewLog.Location = New System.Drawing.Point(324, 12)
        Me.btnViewLog.Name = "btnViewLog"
        Me.btnViewLog.Size = New System.Drawing.Size(80, 28)
        Me.btnViewLog.TabIndex = 7
        Me.btnViewLog.Text = "View Log"
        Me.btnViewLog.Visible = False
        '
        'btnNo
        '
        Me.btnNo.BackColor = System.Drawing.Color.Transparent
        Me.btnNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNo.ForeColor = System.Drawing.Color.White
        Me.btnNo.Location = New System.Drawing.Point(84, 12)
        Me.btnNo.Name = "btnNo"
        Me.btnNo.Size = New System.Drawing.Size(80, 28)
        Me.btnNo.TabIndex = 6
        Me.btnNo.Text = "No"
        Me.btnNo.Visible = False
        '
        'btnYes
        '
        Me.btnYes.BackColor = System.Drawing.Color.Transparent
        Me.btnYes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnYes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnYes.ForeColor = System.Drawing.Color.White
        Me.btnYes.Location = New System.Drawing.Point(4, 12)
        Me.btnYes.Name = "btnYes"
        Me.btnYes.Size = New System.Drawing.Size(80, 28)
        Me.btnYes.TabIndex = 5
        Me.btnYes.Text = "Yes"
        Me.btnYes.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(244, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 28)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Visible = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(164, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 28)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.Visible = False
        '
        'UcTitleBar1
        '
        Me.UcTitleBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.UcTitleBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcTitleBar1.Icon = CType(resources.GetObject("UcTitleBar1.Icon"), System.Drawing.Image)
        Me.UcTitleBar1.Location = New System.Drawing.Point(0, 0)
        Me.UcTitleBar1.Name = "UcTitleBar1"
        Me.UcTitleBar1.Size = New System.Drawing.Size(398, 24)
        Me.UcTitleBar1.TabIndex = 0
        Me.UcTitleBar1.Title = " TORMEVEL X-Change"
        Me.UcTitleBar1.UseClose = False
        Me.UcTitleBar1.UseHelp = False
        Me.UcTitleBar1.UseMaximize = False
        Me.UcTitleBar1.UseMinimize = False
        '
        'frmMessageBox
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(400, 220)
        Me.Controls.Add(Me.panForm)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMessageBox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmMessageBox"
        Me.panForm.ResumeLayout(False)
        Me.panMAndB.ResumeLayout(False)
        Me.panMessage.ResumeLayout(False)
        Me.panButtons.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
