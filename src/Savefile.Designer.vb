<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Savefile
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Savinbutt As System.Windows.Forms.RadioButton
    Friend WithEvents Savoutbutt As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Savefile))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Savoutbutt = New System.Windows.Forms.RadioButton
        Me.Savinbutt = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Savoutbutt)
        Me.GroupBox1.Controls.Add(Me.Savinbutt)
        Me.GroupBox1.Location = New System.Drawing.Point(72, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(152, 72)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Savoutbutt
        '
        Me.Savoutbutt.Location = New System.Drawing.Point(24, 40)
        Me.Savoutbutt.Name = "Savoutbutt"
        Me.Savoutbutt.Size = New System.Drawing.Size(112, 24)
        Me.Savoutbutt.TabIndex = 1
        Me.Savoutbutt.Text = "Save Output File"
        '
        'Savinbutt
        '
        Me.Savinbutt.Location = New System.Drawing.Point(24, 16)
        Me.Savinbutt.Name = "Savinbutt"
        Me.Savinbutt.Size = New System.Drawing.Size(112, 24)
        Me.Savinbutt.TabIndex = 0
        Me.Savinbutt.Text = "Save Input File"
        '
        'Savefile
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(310, 94)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Savefile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Save File Options"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
