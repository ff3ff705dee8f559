Partial Class ucConnection
    Inherits clsUserControlBase

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
    Friend WithEvents txtDatabase As RecFind2K1Report.drmTextbox
    Friend WithEvents txtServer As RecFind2K1Report.drmTextbox
    Friend WithEvents lblDatabase As RecFind2K1Report.drmLabel
    Friend WithEvents lblServer As RecFind2K1Report.drmLabel
    Friend WithEvents txtPassword As RecFind2K1Report.drmTextbox
    Friend WithEvents txtUserName As RecFind2K1Report.drmTextbox
    Friend WithEvents lblPassword As RecFind2K1Report.drmLabel
    Friend WithEvents lblUserName As RecFind2K1Report.drmLabel
    Friend WithEvents panChooseData As System.Windows.Forms.Panel
    Friend WithEvents panSideBottom As System.Windows.Forms.Panel
    Friend WithEvents panSideTop As System.Windows.Forms.Panel
    Friend WithEvents panSideRight As System.Windows.Forms.Panel
    Friend WithEvents panSideLeft As System.Windows.Forms.Panel
    Friend WithEvents optOracle As RecFind2K1Report.clsRadio
    Friend WithEvents optSQLServer As RecFind2K1Report.clsRadio
    Friend WithEvents btnChange As RecFind2K1Report.clsButton
    Friend WithEvents panConnectData As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents panDB As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents btnTest As RecFind2K1Report.clsButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtDatabase = New RecFind2K1Report.drmTextbox
        Me.txtServer = New RecFind2K1Report.drmTextbox
        Me.lblDatabase = New RecFind2K1Report.drmLabel
        Me.lblServer = New RecFind2K1Report.drmLabel
        Me.btnChange = New RecFind2K1Report.clsButton
        Me.txtPassword = New RecFind2K1Report.drmTextbox
        Me.txtUserName = New RecFind2K1Report.drmTextbox
        Me.lblPassword = New RecFind2K1Report.drmLabel
        Me.lblUserName = New RecFind2K1Report.drmLabel
        Me.panChooseData = New System.Windows.Forms.Panel
        Me.optSQLServer = New RecFind2K1Report.clsRadio
        Me.optOracle = New RecFind2K1Report.clsRadio
        Me.panSideBottom = New System.Windows.Forms.Panel
        Me.panSideTop = New System.Windows.Forms.Panel
        Me.panSideRight = New System.Windows.Forms.Panel
        Me.panSideLeft = New System.Windows.Forms.Panel
        Me.panConnectData = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.panDB = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.btnTest = New RecFind2K1Report.clsButton
        Me.panChooseData.SuspendLayout()
        Me.panConnectData.SuspendLayout()
        Me.panDB.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDatabase
        '
        Me.txtDatabase.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDatabase.Enabled = False
        Me.txtDatabase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtDatabase.Location = New System.Drawing.Point(8, 88)
        Me.txtDatabase.Name = "txtDatabase"
        Me.txtDatabase.Size = New System.Drawing.Size(296, 21)
        Me.txtDatabase.TabIndex = 5
        Me.txtDatabase.Text = ""
        '
        'txtServer
        '
        Me.txtServer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtServer.Enabled = False
        Me.txtServer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtServer.Location = New System.Drawing.Point(8, 36)
        Me.txtServer.Name = "txtServer"
        Me.txtServer.Size = New System.Drawing.Size(296, 21)
        Me.txtServer.TabIndex = 4
        Me.txtServer.Text = ""
        '
        'lblDatabase
        '
        Me.lblDatabase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblDatabase.Location = New System.Drawing.Point(8, 68)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(88, 20)
        Me.lblDatabase.TabIndex = 12
        Me.lblDatabase.Text = "Database"
        '
        'lblServer
        '
        Me.lblServer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblServer.Location = New System.Drawing.Point(8, 16)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(88, 20)
        Me.lblServer.TabIndex = 10
        Me.lblServer.Text = "Server"
        '
        'btnChange
        '
        Me.btnChange.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.btnChange.BackColor = System.Drawing.Color.Transparent
        Me.btnChange.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnChange.ForeColor = System.Drawing.Color.White
        Me.btnChange.Location = New System.Drawing.Point(88, 300)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(80, 28)
        Me.btnChange.TabIndex = 12
        Me.btnChange.Text = "Change"
        '
        'txtPassword
        '
        Me.txtPassword.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPassword.Enabled = False
        Me.txtPassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPassword.Location = New System.Drawing.Point(8, 192)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(296, 21)
        Me.txtPassword.TabIndex = 7
        Me.txtPassword.Text = ""
        '
        'txtUserName
        '
        Me.txtUserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtUserName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtUserName.Enabled = False
        Me.txtUserName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtUserName.Location = New System.Drawing.Point(8, 140)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(296, 21)
        Me.txtUserName.TabIndex = 6
        Me.txtUserName.Text = ""
        '
        'lblPassword
        '
        Me.lblPassword.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblPassword.Location = New System.Drawing.Point(8, 172)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(88, 20)
        Me.lblPassword.TabIndex = 23
        Me.lblPassword.Text = "Password"
        '
        'lblUserName
        '
        Me.lblUserName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblUserName.Location = New System.Drawing.Point(8, 120)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(88, 20)
        Me.lblUserName.TabIndex = 22
        Me.lblUserName.Text = "User ID"
        '
        'panChooseData
        '
        Me.panChooseData.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte), CType(158, Byte))
        Me.panChooseData.Controls.Add(Me.optSQLServer)
        Me.panChooseData.Controls.Add(Me.optOracle)
        Me.panChooseData.Controls.Add(Me.panSideBottom)
        Me.panChooseData.Controls.Add(Me.panSideTop)
        Me.panChooseData.Controls.Add(Me.panSideRight)
        Me.panChooseData.Controls.Add(Me.panSideLeft)
        Me.panChooseData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panChooseData.Location = New System.Drawing.Point(28, 28)
        Me.panChooseData.Name = "panChooseData"
        Me.panChooseData.Size = New System.Drawing.Size(188, 368)
        Me.panChooseData.TabIndex = 24
        '
        'optSQLServer
        '
        Me.optSQLServer.Checked = True
        Me.optSQLServer.Enabled = False
        Me.optSQLServer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optSQLServer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.optSQLServer.Location = New System.Drawing.Point(28, 148)
        Me.optSQLServer.Name = "optSQLServer"
        Me.optSQLServer.Size = New System.Drawing.Size(132, 24)
        Me.optSQLServer.TabIndex = 5
        Me.optSQLServer.TabStop = True
        Me.optSQLServer.Text = "SQL Server"
        Me.optSQLServer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optOracle
        '
        Me.optOracle.Enabled = False
        Me.optOracle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.optOracle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.optOracle.Location = New System.Drawing.Point(28, 180)
        Me.optOracle.Name = "optOracle"
        Me.optOracle.Size = New System.Drawing.Size(132, 24)
        Me.optOracle.TabIndex = 4
        Me.optOracle.Text = "Oracle"
        Me.optOracle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'panSideBottom
        '
        Me.panSideBottom.BackColor = System.Drawing.Color.White
        Me.panSideBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.panSideBottom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panSideBottom.Location = New System.Drawing.Point(1, 367)
        Me.panSideBottom.Name = "panSideBottom"
        Me.panSideBottom.Size = New System.Drawing.Size(186, 1)
        Me.panSideBottom.TabIndex = 3
        '
        'panSideTop
        '
        Me.panSideTop.BackColor = System.Drawing.Color.White
        Me.panSideTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.panSideTop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panSideTop.Location = New System.Drawing.Point(1, 0)
        Me.panSideTop.Name = "panSideTop"
        Me.panSideTop.Size = New System.Drawing.Size(186, 1)
        Me.panSideTop.TabIndex = 2
        '
        'panSideRight
        '
        Me.panSideRight.BackColor = System.Drawing.Color.White
        Me.panSideRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.panSideRight.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panSideRight.Location = New System.Drawing.Point(187, 0)
        Me.panSideRight.Name = "panSideRight"
        Me.panSideRight.Size = New System.Drawing.Size(1, 368)
        Me.panSideRight.TabIndex = 1
        '
        'panSideLeft
        '
        Me.panSideLeft.BackColor = System.Drawing.Color.White
        Me.panSideLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panSideLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panSideLeft.Location = New System.Drawing.Point(0, 0)
        Me.panSideLeft.Name = "panSideLeft"
        Me.panSideLeft.Size = New System.Drawing.Size(1, 368)
        Me.panSideLeft.TabIndex = 0
        '
        'panConnectData
        '
        Me.panConnectData.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte), CType(158, Byte))
        Me.panConnectData.Controls.Add(Me.Panel2)
        Me.panConnectData.Controls.Add(Me.Panel3)
        Me.panConnectData.Controls.Add(Me.Panel4)
        Me.panConnectData.Controls.Add(Me.Panel5)
        Me.panConnectData.Controls.Add(Me.btnChange)
        Me.panConnectData.Controls.Add(Me.panDB)
        Me.panConnectData.Controls.Add(Me.btnTest)
        Me.panConnectData.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panConnectData.Location = New System.Drawing.Point(220, 28)
        Me.panConnectData.Name = "panConnectData"
        Me.panConnectData.Size = New System.Drawing.Size(468, 368)
        Me.panConnectData.TabIndex = 25
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(1, 367)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(466, 1)
        Me.Panel2.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(1, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(466, 1)
        Me.Panel3.TabIndex = 2
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(467, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 368)
        Me.Panel4.TabIndex = 1
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 368)
        Me.Panel5.TabIndex = 0
        '
        'panDB
        '
        Me.panDB.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte), CType(158, Byte))
        Me.panDB.Controls.Add(Me.Panel6)
        Me.panDB.Controls.Add(Me.Panel7)
        Me.panDB.Controls.Add(Me.Panel8)
        Me.panDB.Controls.Add(Me.Panel9)
        Me.panDB.Controls.Add(Me.lblServer)
        Me.panDB.Controls.Add(Me.txtServer)
        Me.panDB.Controls.Add(Me.lblDatabase)
        Me.panDB.Controls.Add(Me.txtPassword)
        Me.panDB.Controls.Add(Me.txtUserName)
        Me.panDB.Controls.Add(Me.lblPassword)
        Me.panDB.Controls.Add(Me.lblUserName)
        Me.panDB.Controls.Add(Me.txtDatabase)
        Me.panDB.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.panDB.Location = New System.Drawing.Point(80, 60)
        Me.panDB.Name = "panDB"
        Me.panDB.Size = New System.Drawing.Size(312, 232)
        Me.panDB.TabIndex = 14
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel6.Location = New System.Drawing.Point(1, 231)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(310, 1)
        Me.Panel6.TabIndex = 3
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel7.Location = New System.Drawing.Point(1, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(310, 1)
        Me.Panel7.TabIndex = 2
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel8.Location = New System.Drawing.Point(311, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 232)
        Me.Panel8.TabIndex = 1
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 232)
        Me.Panel9.TabIndex = 0
        '
        'btnTest
        '
        Me.btnTest.Anchor = (System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right)
        Me.btnTest.BackColor = System.Drawing.Color.Transparent
        Me.btnTest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnTest.ForeColor = System.Drawing.Color.White
        Me.btnTest.Location = New System.Drawing.Point(304, 300)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(80, 28)
        Me.btnTest.TabIndex = 16
        Me.btnTest.Text = "Test"
        '
        'ucConnection
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(168, Byte), CType(168, Byte), CType(158, Byte))
        Me.Controls.Add(Me.panChooseData)
        Me.Controls.Add(Me.panConnectData)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucConnection"
        Me.Size = New System.Drawing.Size(718, 418)
        Me.panChooseData.ResumeLayout(False)
        Me.panConnectData.ResumeLayout(False)
        Me.panDB.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
