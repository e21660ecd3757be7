<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Splash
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

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Lblproduct As System.Windows.Forms.Label
    Friend WithEvents Lblcopywrite As System.Windows.Forms.Label
    Friend WithEvents Lblver As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Splash))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Lblproduct = New System.Windows.Forms.Label
        Me.Lblcopywrite = New System.Windows.Forms.Label
        Me.Lblver = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(47, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Lblproduct
        '
        Me.Lblproduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblproduct.Location = New System.Drawing.Point(15, 15)
        Me.Lblproduct.Name = "Lblproduct"
        Me.Lblproduct.Size = New System.Drawing.Size(190, 15)
        Me.Lblproduct.TabIndex = 1
        Me.Lblproduct.Text = "Product Name"
        Me.Lblproduct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lblcopywrite
        '
        Me.Lblcopywrite.Location = New System.Drawing.Point(22, 121)
        Me.Lblcopywrite.Name = "Lblcopywrite"
        Me.Lblcopywrite.Size = New System.Drawing.Size(175, 23)
        Me.Lblcopywrite.TabIndex = 2
        Me.Lblcopywrite.Text = "copyright"
        Me.Lblcopywrite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lblver
        '
        Me.Lblver.Location = New System.Drawing.Point(29, 151)
        Me.Lblver.Name = "Lblver"
        Me.Lblver.Size = New System.Drawing.Size(161, 23)
        Me.Lblver.TabIndex = 3
        Me.Lblver.Text = "Version"
        Me.Lblver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Splash
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(221, 191)
        Me.ControlBox = False
        Me.Controls.Add(Me.Lblver)
        Me.Controls.Add(Me.Lblcopywrite)
        Me.Controls.Add(Me.Lblproduct)
        Me.Controls.Add(Me.PictureBox1)
        Me.Enabled = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Splash"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
