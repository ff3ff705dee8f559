Partial Class drmForm
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponent()
        '
        'drmForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 273)
        Me.Name = "drmForm"

    End Sub
End Class
