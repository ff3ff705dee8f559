Partial Public Class frmWizard
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents UcTitleBar1 As ucTitleBar
    Friend WithEvents panSideBar As System.Windows.Forms.Panel
    Friend WithEvents panButtons As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblHeadingText As System.Windows.Forms.Label
    Friend WithEvents panLine1 As System.Windows.Forms.Panel
    Friend WithEvents panLine2 As System.Windows.Forms.Panel
    Friend WithEvents btnNext As clsButton
    Friend WithEvents btnPrev As clsButton
    Friend WithEvents btnExit As clsButton
    Friend WithEvents panHeading As System.Windows.Forms.Panel
    Friend WithEvents panForm As System.Windows.Forms.Panel
    Friend WithEvents panSideRight As System.Windows.Forms.Panel
    Friend WithEvents panControl As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnDone As clsButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmWizard))
        Me.UcTitleBar1 = New ucTitleBar
        Me.btnNext = New clsButton
        Me.panSideBar = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.panLine1 = New System.Windows.Forms.Panel
        Me.panHeading = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblHeadingText = New System.Windows.Forms.Label
        Me.panButtons = New System.Windows.Forms.Panel
        Me.btnExit = New clsButton
        Me.btnPrev = New clsButton
        Me.panLine2 = New System.Windows.Forms.Panel
        Me.btnDone = New clsButton
        Me.panForm = New System.Windows.Forms.Panel
        Me.panSideRight = New System.Windows.Forms.Panel
        Me.panControl = New System.Windows.Forms.Panel
        Me.panSideBar.SuspendLayout()
        Me.panHeading.SuspendLayout()
        Me.panButtons.SuspendLayout()
        Me.panForm.SuspendLayout()
        Me.panSideRight.SuspendLayout()
        Me.SuspendLayout()
        '
        'UcTitleBar1
        '
        Me.UcTitleBar1.BackColor = System.Drawing.Color.FromArgb(CType(249, Byte), CType(146, Byte), CType(28, Byte))
        Me.UcTitleBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcTitleBar1.Icon = CType(resources.GetObject("UcTitleBar1.Icon"), System.Drawing.Image)
        Me.UcTitleBar1.Location = New System.Drawing.Point(0, 0)
        Me.UcTitleBar1.Name = "UcTitleBar1"
        Me.UcTitleBar1.Size = New System.Drawing.Size(798, 24)
        Me.UcTitleBar1.TabIndex = 0
        Me.UcTitleBar1.Title = "TORMEVEL RecFind2K1 Report"
        Me.UcTitleBar1.UseClose = True
        Me.UcTitleBar1.UseHelp = False
        Me.UcTitleBar1.UseMaximize = False
        Me.UcTitleBar1.UseMinimize = True
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.BackColor = System.Drawing.Color.Transparent
        Me.btnNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNext.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ForeColor = System.Drawing.Color.White
        Me.btnNext.Location = New System.Drawing.Point(628, 10)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(80, 28)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "Next"
        '
        'panSideBar
        '
        Me.panSideBar.BackColor = System.Drawing.Color.White
        Me.panSideBar.Controls.Add(Me.PictureBox1)
        Me.panSideBar.Controls.Add(Me.panLine1)
        Me.panSideBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.panSideBar.Location = New System.Drawing.Point(0, 24)
        Me.panSideBar.Name = "panSideBar"
        Me.panSideBar.Size = New System.Drawing.Size(80, 534)
        Me.panSideBar.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(4, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(72, 520)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'panLine1
        '
        Me.panLine1.BackColor = System.Drawing.Color.Black
        Me.panLine1.Dock = System.Windows.Forms.DockStyle.Right
        Me.panLine1.Location = New System.Drawing.Point(79, 0)
        Me.panLine1.Name = "panLine1"
        Me.panLine1.Size = New System.Drawing.Size(1, 534)
        Me.panLine1.TabIndex = 0
        '
        'panHeading
        '
        Me.panHeading.Controls.Add(Me.Panel1)
        Me.panHeading.Controls.Add(Me.lblHeadingText)
        Me.panHeading.Dock = System.Windows.Forms.DockStyle.Top
        Me.panHeading.Location = New System.Drawing.Point(0, 0)
        Me.panHeading.Name = "panHeading"
        Me.panHeading.Size = New System.Drawing.Size(718, 68)
        Me.panHeading.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 67)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(718, 1)
        Me.Panel1.TabIndex = 3
        '
        'lblHeadingText
        '
        Me.lblHeadingText.BackColor = System.Drawing.Color.White
        Me.lblHeadingText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblHeadingText.Location = New System.Drawing.Point(0, 0)
        Me.lblHeadingText.Name = "lblHeadingText"
        Me.lblHeadingText.Size = New System.Drawing.Size(718, 68)
        Me.lblHeadingText.TabIndex = 0
        Me.lblHeadingText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panButtons
        '
        Me.panButtons.Controls.Add(Me.btnExit)
        Me.panButtons.Controls.Add(Me.btnPrev)
        Me.panButtons.Controls.Add(Me.panLine2)
        Me.panButtons.Controls.Add(Me.btnDone)
        Me.panButtons.Controls.Add(Me.btnNext)
        Me.panButtons.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panButtons.Location = New System.Drawing.Point(0, 486)
        Me.panButtons.Name = "panButtons"
        Me.panButtons.Size = New System.Drawing.Size(718, 48)
        Me.panButtons.TabIndex = 2
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(8, 10)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 28)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "Exit"
        '
        'btnPrev
        '
        Me.btnPrev.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrev.BackColor = System.Drawing.Color.Transparent
        Me.btnPrev.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrev.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrev.ForeColor = System.Drawing.Color.White
        Me.btnPrev.Location = New System.Drawing.Point(540, 10)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(80, 28)
        Me.btnPrev.TabIndex = 2
        Me.btnPrev.Text = "Prev"
        '
        'panLine2
        '
        Me.panLine2.BackColor = System.Drawing.Color.Black
        Me.panLine2.Dock = System.Windows.Forms.DockStyle.Top
        Me.panLine2.Location = New System.Drawing.Point(0, 0)
        Me.panLine2.Name = "panLine2"
        Me.panLine2.Size = New System.Drawing.Size(718, 1)
        Me.panLine2.TabIndex = 2
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.Transparent
        Me.btnDone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDone.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.ForeColor = System.Drawing.Color.White
        Me.btnDone.Location = New System.Drawing.Point(628, 10)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(80, 28)
        Me.btnDone.TabIndex = 6
        Me.btnDone.Text = "Done"
        Me.btnDone.Visible = False
        '
        'panForm
        '
        Me.panForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panForm.Controls.Add(Me.panSideRight)
        Me.panForm.Controls.Add(Me.panSideBar)
        Me.panForm.Controls.Add(Me.UcTitleBar1)
        Me.panForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panForm.Location = New System.Drawing.Point(0, 0)
        Me.panForm.Name = "panForm"
        Me.panForm.Size = New System.Drawing.Size(800, 560)
        Me.panForm.TabIndex = 3
        '
        'panSideRight
        '
        Me.panSideRight.Controls.Add(Me.panControl)
        Me.panSideRight.Controls.Add(Me.panButtons)
        Me.panSideRight.Controls.Add(Me.panHeading)
        Me.panSideRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panSideRight.Location = New System.Drawing.Point(80, 24)
        Me.panSideRight.Name = "panSideRight"
        Me.panSideRight.Size = New System.Drawing.Size(718, 534)
        Me.panSideRight.TabIndex = 3
        '
        'panControl
        '
        Me.panControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panControl.Location = New System.Drawing.Point(0, 68)
        Me.panControl.Name = "panControl"
        Me.panControl.Size = New System.Drawing.Size(718, 418)
        Me.panControl.TabIndex = 3
        '
        'frmWizard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte), CType(158, Byte))
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.panForm)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TORMEVEL RecFind2K1 Report"
        Me.panSideBar.ResumeLayout(False)
        Me.panHeading.ResumeLayout(False)
        Me.panButtons.ResumeLayout(False)
        Me.panForm.ResumeLayout(False)
        Me.panSideRight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
