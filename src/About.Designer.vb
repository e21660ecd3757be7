<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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

    Friend WithEvents Lblproduct As System.Windows.Forms.Label
    Friend WithEvents Lblver As System.Windows.Forms.Label
    Friend WithEvents Lblcopywrite As System.Windows.Forms.Label
    Friend WithEvents OKButton As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lblproduct = New System.Windows.Forms.Label
        Me.Lblver = New System.Windows.Forms.Label
        Me.Lblcopywrite = New System.Windows.Forms.Label
        Me.OKButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lblproduct
        '
        Me.Lblproduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblproduct.Location = New System.Drawing.Point(15, 15)
        Me.Lblproduct.Name = "Lblproduct"
        Me.Lblproduct.Size = New System.Drawing.Size(190, 15)
        Me.Lblproduct.TabIndex = 0
        Me.Lblproduct.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lblver
        '
        Me.Lblver.Location = New System.Drawing.Point(29, 40)
        Me.Lblver.Name = "Lblver"
        Me.Lblver.Size = New System.Drawing.Size(161, 23)
        Me.Lblver.TabIndex = 1
        Me.Lblver.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Lblcopywrite
        '
        Me.Lblcopywrite.Location = New System.Drawing.Point(22, 66)
        Me.Lblcopywrite.Name = "Lblcopywrite"
        Me.Lblcopywrite.Size = New System.Drawing.Size(175, 23)
        Me.Lblcopywrite.TabIndex = 2
        Me.Lblcopywrite.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKButton
        '
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Location = New System.Drawing.Point(73, 100)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(75, 23)
        Me.OKButton.TabIndex = 3
        Me.OKButton.Text = "OK"
        '
        'About
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(221, 135)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.Lblcopywrite)
        Me.Controls.Add(Me.Lblver)
        Me.Controls.Add(Me.Lblproduct)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
End Class
