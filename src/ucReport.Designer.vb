<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucReport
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

    Friend WithEvents txtReport As System.Windows.Forms.TextBox
    Friend WithEvents btnCreateReport As clsButton
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ucReport))
        Me.txtReport = New System.Windows.Forms.TextBox
        Me.btnCreateReport = New clsButton
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.btnSave = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'txtReport
        '
        Me.txtReport.Location = New System.Drawing.Point(8, 8)
        Me.txtReport.Multiline = True
        Me.txtReport.Name = "txtReport"
        Me.txtReport.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReport.Size = New System.Drawing.Size(704, 344)
        Me.txtReport.TabIndex = 0
        Me.txtReport.Text = ""
        '
        'btnCreateReport
        '
        Me.btnCreateReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateReport.BackColor = System.Drawing.Color.Transparent
        Me.btnCreateReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateReport.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnCreateReport.ForeColor = System.Drawing.Color.White
        Me.btnCreateReport.Location = New System.Drawing.Point(280, 368)
        Me.btnCreateReport.Name = "btnCreateReport"
        Me.btnCreateReport.Size = New System.Drawing.Size(148, 28)
        Me.btnCreateReport.TabIndex = 17
        Me.btnCreateReport.Text = "Create Report"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.FileName = "K1Report.txt"
        Me.SaveFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        '
        'btnSave
        '
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(684, 372)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(24, 24)
        Me.btnSave.TabIndex = 20
        Me.btnSave.TabStop = False
        '
        'ucReport
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCreateReport)
        Me.Controls.Add(Me.txtReport)
        Me.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ucReport"
        Me.Size = New System.Drawing.Size(718, 418)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSave As System.Windows.Forms.PictureBox

End Class
