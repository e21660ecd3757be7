Partial Class PrintOpt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Pscreenbutt As System.Windows.Forms.RadioButton
    Friend WithEvents Pdetailbutt As System.Windows.Forms.RadioButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintOpt))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Pdetailbutt = New System.Windows.Forms.RadioButton()
        Me.Pscreenbutt = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Pdetailbutt)
        Me.GroupBox1.Controls.Add(Me.Pscreenbutt)
        Me.GroupBox1.Location = New System.Drawing.Point(59, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(215, 67)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Pdetailbutt
        '
        Me.Pdetailbutt.Location = New System.Drawing.Point(30, 41)
        Me.Pdetailbutt.Name = "Pdetailbutt"
        Me.Pdetailbutt.Size = New System.Drawing.Size(136, 16)
        Me.Pdetailbutt.TabIndex = 1
        Me.Pdetailbutt.Text = "Print Detailed Output File"
        '
        'Pscreenbutt
        '
        Me.Pscreenbutt.Location = New System.Drawing.Point(30, 17)
        Me.Pscreenbutt.Name = "Pscreenbutt"
        Me.Pscreenbutt.Size = New System.Drawing.Size(144, 16)
        Me.Pscreenbutt.TabIndex = 0
        Me.Pscreenbutt.Text = "Print Summary Report"
        '
        'PrintOpt
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(322, 116)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "PrintOpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Print Options"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
