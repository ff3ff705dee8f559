Partial Friend Class ucTitleBar
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides Dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components Is Nothing = False Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblTitle As drmLabel
    Friend WithEvents picClose As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents picHelp As System.Windows.Forms.PictureBox
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents picMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents picMinimizeOver As System.Windows.Forms.PictureBox
    Friend WithEvents picCloseOver As System.Windows.Forms.PictureBox
    Friend WithEvents picHelpNormal As System.Windows.Forms.PictureBox
    Friend WithEvents picMinimizeNormal As System.Windows.Forms.PictureBox
    Friend WithEvents picCloseNormal As System.Windows.Forms.PictureBox
    Friend WithEvents panControl As System.Windows.Forms.Panel
    Friend WithEvents panIcon As System.Windows.Forms.Panel
    Friend WithEvents picMaximize As System.Windows.Forms.PictureBox
    Friend WithEvents picMaximizeNormal As System.Windows.Forms.PictureBox
    Friend WithEvents picMaximizeOver As System.Windows.Forms.PictureBox
    Friend WithEvents picMaximizeNormal2 As System.Windows.Forms.PictureBox
    Friend WithEvents picMaximizeOver2 As System.Windows.Forms.PictureBox
    Friend WithEvents picHelpOver As System.Windows.Forms.PictureBox
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ucTitleBar))
        Me.lblTitle = New drmLabel
        Me.picClose = New System.Windows.Forms.PictureBox
        Me.picMinimize = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.picHelp = New System.Windows.Forms.PictureBox
        Me.panControl = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.picMaximizeOver2 = New System.Windows.Forms.PictureBox
        Me.picMaximizeNormal2 = New System.Windows.Forms.PictureBox
        Me.picMaximizeOver = New System.Windows.Forms.PictureBox
        Me.picMaximizeNormal = New System.Windows.Forms.PictureBox
        Me.picMaximize = New System.Windows.Forms.PictureBox
        Me.picCloseOver = New System.Windows.Forms.PictureBox
        Me.picMinimizeOver = New System.Windows.Forms.PictureBox
        Me.picHelpOver = New System.Windows.Forms.PictureBox
        Me.picCloseNormal = New System.Windows.Forms.PictureBox
        Me.picMinimizeNormal = New System.Windows.Forms.PictureBox
        Me.picHelpNormal = New System.Windows.Forms.PictureBox
        Me.panIcon = New System.Windows.Forms.Panel
        Me.picIcon = New System.Windows.Forms.PictureBox
        Me.panControl.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.panIcon.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblTitle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(548, 23)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "TORMEVEL DRM"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picClose
        '
        Me.picClose.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.picClose.Image = CType(resources.GetObject("picClose.Image"), System.Drawing.Image)
        Me.picClose.Location = New System.Drawing.Point(528, 4)
        Me.picClose.Name = "picClose"
        Me.picClose.Size = New System.Drawing.Size(16, 16)
        Me.picClose.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picClose.TabIndex = 3
        Me.picClose.TabStop = False
        '
        'picMinimize
        '
        Me.picMinimize.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.picMinimize.Image = CType(resources.GetObject("picMinimize.Image"), System.Drawing.Image)
        Me.picMinimize.Location = New System.Drawing.Point(488, 4)
        Me.picMinimize.Name = "picMinimize"
        Me.picMinimize.Size = New System.Drawing.Size(16, 16)
        Me.picMinimize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMinimize.TabIndex = 9
        Me.picMinimize.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 23)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(568, 1)
        Me.Panel1.TabIndex = 10
        '
        'picHelp
        '
        Me.picHelp.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.picHelp.Image = CType(resources.GetObject("picHelp.Image"), System.Drawing.Image)
        Me.picHelp.Location = New System.Drawing.Point(468, 4)
        Me.picHelp.Name = "picHelp"
        Me.picHelp.Size = New System.Drawing.Size(16, 16)
        Me.picHelp.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelp.TabIndex = 11
        Me.picHelp.TabStop = False
        '
        'panControl
        '
        Me.panControl.Controls.Add(Me.Panel4)
        Me.panControl.Controls.Add(Me.Panel1)
        Me.panControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.panControl.Location = New System.Drawing.Point(0, 0)
        Me.panControl.Name = "panControl"
        Me.panControl.Size = New System.Drawing.Size(568, 24)
        Me.panControl.TabIndex = 12
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Controls.Add(Me.panIcon)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(568, 23)
        Me.Panel4.TabIndex = 11
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.picMaximizeOver2)
        Me.Panel5.Controls.Add(Me.picMaximizeNormal2)
        Me.Panel5.Controls.Add(Me.picMaximizeOver)
        Me.Panel5.Controls.Add(Me.picMaximizeNormal)
        Me.Panel5.Controls.Add(Me.picMaximize)
        Me.Panel5.Controls.Add(Me.picClose)
        Me.Panel5.Controls.Add(Me.picMinimize)
        Me.Panel5.Controls.Add(Me.picCloseOver)
        Me.Panel5.Controls.Add(Me.picMinimizeOver)
        Me.Panel5.Controls.Add(Me.picHelpOver)
        Me.Panel5.Controls.Add(Me.picCloseNormal)
        Me.Panel5.Controls.Add(Me.picMinimizeNormal)
        Me.Panel5.Controls.Add(Me.picHelpNormal)
        Me.Panel5.Controls.Add(Me.picHelp)
        Me.Panel5.Controls.Add(Me.lblTitle)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(20, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(548, 23)
        Me.Panel5.TabIndex = 1
        '
        'picMaximizeOver2
        '
        Me.picMaximizeOver2.Image = CType(resources.GetObject("picMaximizeOver2.Image"), System.Drawing.Image)
        Me.picMaximizeOver2.Location = New System.Drawing.Point(324, 4)
        Me.picMaximizeOver2.Name = "picMaximizeOver2"
        Me.picMaximizeOver2.Size = New System.Drawing.Size(16, 16)
        Me.picMaximizeOver2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMaximizeOver2.TabIndex = 22
        Me.picMaximizeOver2.TabStop = False
        Me.picMaximizeOver2.Visible = False
        '
        'picMaximizeNormal2
        '
        Me.picMaximizeNormal2.Image = CType(resources.GetObject("picMaximizeNormal2.Image"), System.Drawing.Image)
        Me.picMaximizeNormal2.Location = New System.Drawing.Point(304, 4)
        Me.picMaximizeNormal2.Name = "picMaximizeNormal2"
        Me.picMaximizeNormal2.Size = New System.Drawing.Size(16, 16)
        Me.picMaximizeNormal2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMaximizeNormal2.TabIndex = 21
        Me.picMaximizeNormal2.TabStop = False
        Me.picMaximizeNormal2.Visible = False
        '
        'picMaximizeOver
        '
        Me.picMaximizeOver.Image = CType(resources.GetObject("picMaximizeOver.Image"), System.Drawing.Image)
        Me.picMaximizeOver.Location = New System.Drawing.Point(284, 4)
        Me.picMaximizeOver.Name = "picMaximizeOver"
        Me.picMaximizeOver.Size = New System.Drawing.Size(16, 16)
        Me.picMaximizeOver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMaximizeOver.TabIndex = 20
        Me.picMaximizeOver.TabStop = False
        Me.picMaximizeOver.Visible = False
        '
        'picMaximizeNormal
        '
        Me.picMaximizeNormal.Image = CType(resources.GetObject("picMaximizeNormal.Image"), System.Drawing.Image)
        Me.picMaximizeNormal.Location = New System.Drawing.Point(256, 4)
        Me.picMaximizeNormal.Name = "picMaximizeNormal"
        Me.picMaximizeNormal.Size = New System.Drawing.Size(16, 16)
        Me.picMaximizeNormal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMaximizeNormal.TabIndex = 19
        Me.picMaximizeNormal.TabStop = False
        Me.picMaximizeNormal.Visible = False
        '
        'picMaximize
        '
        Me.picMaximize.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.picMaximize.Image = CType(resources.GetObject("picMaximize.Image"), System.Drawing.Image)
        Me.picMaximize.Location = New System.Drawing.Point(508, 4)
        Me.picMaximize.Name = "picMaximize"
        Me.picMaximize.Size = New System.Drawing.Size(16, 16)
        Me.picMaximize.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMaximize.TabIndex = 18
        Me.picMaximize.TabStop = False
        '
        'picCloseOver
        '
        Me.picCloseOver.Image = CType(resources.GetObject("picCloseOver.Image"), System.Drawing.Image)
        Me.picCloseOver.Location = New System.Drawing.Point(520, 4)
        Me.picCloseOver.Name = "picCloseOver"
        Me.picCloseOver.Size = New System.Drawing.Size(16, 16)
        Me.picCloseOver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCloseOver.TabIndex = 14
        Me.picCloseOver.TabStop = False
        Me.picCloseOver.Visible = False
        '
        'picMinimizeOver
        '
        Me.picMinimizeOver.Image = CType(resources.GetObject("picMinimizeOver.Image"), System.Drawing.Image)
        Me.picMinimizeOver.Location = New System.Drawing.Point(500, 4)
        Me.picMinimizeOver.Name = "picMinimizeOver"
        Me.picMinimizeOver.Size = New System.Drawing.Size(16, 16)
        Me.picMinimizeOver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMinimizeOver.TabIndex = 13
        Me.picMinimizeOver.TabStop = False
        Me.picMinimizeOver.Visible = False
        '
        'picHelpOver
        '
        Me.picHelpOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.picHelpOver.Image = CType(resources.GetObject("picHelpOver.Image"), System.Drawing.Image)
        Me.picHelpOver.Location = New System.Drawing.Point(480, 4)
        Me.picHelpOver.Name = "picHelpOver"
        Me.picHelpOver.Size = New System.Drawing.Size(16, 16)
        Me.picHelpOver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelpOver.TabIndex = 12
        Me.picHelpOver.TabStop = False
        Me.picHelpOver.Visible = False
        '
        'picCloseNormal
        '
        Me.picCloseNormal.Image = CType(resources.GetObject("picCloseNormal.Image"), System.Drawing.Image)
        Me.picCloseNormal.Location = New System.Drawing.Point(520, 4)
        Me.picCloseNormal.Name = "picCloseNormal"
        Me.picCloseNormal.Size = New System.Drawing.Size(16, 16)
        Me.picCloseNormal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picCloseNormal.TabIndex = 17
        Me.picCloseNormal.TabStop = False
        Me.picCloseNormal.Visible = False
        '
        'picMinimizeNormal
        '
        Me.picMinimizeNormal.Image = CType(resources.GetObject("picMinimizeNormal.Image"), System.Drawing.Image)
        Me.picMinimizeNormal.Location = New System.Drawing.Point(500, 4)
        Me.picMinimizeNormal.Name = "picMinimizeNormal"
        Me.picMinimizeNormal.Size = New System.Drawing.Size(16, 16)
        Me.picMinimizeNormal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picMinimizeNormal.TabIndex = 16
        Me.picMinimizeNormal.TabStop = False
        Me.picMinimizeNormal.Visible = False
        '
        'picHelpNormal
        '
        Me.picHelpNormal.Image = CType(resources.GetObject("picHelpNormal.Image"), System.Drawing.Image)
        Me.picHelpNormal.Location = New System.Drawing.Point(480, 4)
        Me.picHelpNormal.Name = "picHelpNormal"
        Me.picHelpNormal.Size = New System.Drawing.Size(16, 16)
        Me.picHelpNormal.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picHelpNormal.TabIndex = 15
        Me.picHelpNormal.TabStop = False
        Me.picHelpNormal.Visible = False
        '
        'panIcon
        '
        Me.panIcon.Controls.Add(Me.picIcon)
        Me.panIcon.Dock = System.Windows.Forms.DockStyle.Left
        Me.panIcon.Location = New System.Drawing.Point(0, 0)
        Me.panIcon.Name = "panIcon"
        Me.panIcon.Size = New System.Drawing.Size(20, 23)
        Me.panIcon.TabIndex = 0
        '
        'picIcon
        '
        Me.picIcon.Location = New System.Drawing.Point(3, 4)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(16, 16)
        Me.picIcon.TabIndex = 13
        Me.picIcon.TabStop = False
        '
        'ucTitleBar
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(249, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(28, Byte), Integer))
        Me.Controls.Add(Me.panControl)
        Me.Name = "ucTitleBar"
        Me.Size = New System.Drawing.Size(568, 24)
        Me.panControl.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.panIcon.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
