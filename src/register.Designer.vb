Imports ActiveLock3_6NET

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class register
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Txtfirst As System.Windows.Forms.TextBox
    Friend WithEvents txtphone As System.Windows.Forms.TextBox
    Friend WithEvents txtlast As System.Windows.Forms.TextBox
    Friend WithEvents FaxBox As System.Windows.Forms.TextBox
    Friend WithEvents txtaddress As System.Windows.Forms.TextBox
    Friend WithEvents txtemail As System.Windows.Forms.TextBox
    Friend WithEvents txtcity As System.Windows.Forms.TextBox
    Friend WithEvents txtstate As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents unlockbutt As System.Windows.Forms.Button
    Friend WithEvents regbutt As System.Windows.Forms.Button
    Friend WithEvents txtunlock As System.Windows.Forms.TextBox
    Friend WithEvents printregbutt As System.Windows.Forms.Button
    Friend WithEvents PrintDialog3 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents txtcode As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(register))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtunlock = New System.Windows.Forms.TextBox()
        Me.unlockbutt = New System.Windows.Forms.Button()
        Me.Txtfirst = New System.Windows.Forms.TextBox()
        Me.txtphone = New System.Windows.Forms.TextBox()
        Me.txtlast = New System.Windows.Forms.TextBox()
        Me.FaxBox = New System.Windows.Forms.TextBox()
        Me.txtaddress = New System.Windows.Forms.TextBox()
        Me.txtemail = New System.Windows.Forms.TextBox()
        Me.txtcity = New System.Windows.Forms.TextBox()
        Me.txtstate = New System.Windows.Forms.TextBox()
        Me.ZipBox = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.regbutt = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.printregbutt = New System.Windows.Forms.Button()
        Me.PrintDialog3 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument3 = New System.Drawing.Printing.PrintDocument()
        Me.txtcode = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(468, 37)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Registration of the Ixralia Sizing Program is free for users designing Ixralia' products or regulatory agencies reviewing Ixralia' designs."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 291)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(543, 83)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(18, 383)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(178, 18)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Please Enter Unlock Code"
        '
        'txtunlock
        '
        Me.txtunlock.Location = New System.Drawing.Point(18, 411)
        Me.txtunlock.Multiline = True
        Me.txtunlock.Name = "txtunlock"
        Me.txtunlock.Size = New System.Drawing.Size(234, 28)
        Me.txtunlock.TabIndex = 22
        '
        'unlockbutt
        '
        Me.unlockbutt.BackColor = System.Drawing.SystemColors.Control
        Me.unlockbutt.Cursor = System.Windows.Forms.Cursors.Default
        Me.unlockbutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.unlockbutt.Location = New System.Drawing.Point(280, 401)
        Me.unlockbutt.Name = "unlockbutt"
        Me.unlockbutt.Size = New System.Drawing.Size(132, 38)
        Me.unlockbutt.TabIndex = 23
        Me.unlockbutt.Text = "Unlock Program"
        Me.unlockbutt.UseVisualStyleBackColor = False
        '
        'Txtfirst
        '
        Me.Txtfirst.Location = New System.Drawing.Point(84, 56)
        Me.Txtfirst.Name = "Txtfirst"
        Me.Txtfirst.Size = New System.Drawing.Size(178, 20)
        Me.Txtfirst.TabIndex = 10
        '
        'txtphone
        '
        Me.txtphone.Location = New System.Drawing.Point(346, 56)
        Me.txtphone.Name = "txtphone"
        Me.txtphone.Size = New System.Drawing.Size(122, 20)
        Me.txtphone.TabIndex = 16
        '
        'txtlast
        '
        Me.txtlast.Location = New System.Drawing.Point(84, 84)
        Me.txtlast.Name = "txtlast"
        Me.txtlast.Size = New System.Drawing.Size(178, 20)
        Me.txtlast.TabIndex = 11
        '
        'FaxBox
        '
        Me.FaxBox.Location = New System.Drawing.Point(346, 84)
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Size = New System.Drawing.Size(122, 20)
        Me.FaxBox.TabIndex = 17
        '
        'txtaddress
        '
        Me.txtaddress.Location = New System.Drawing.Point(84, 112)
        Me.txtaddress.Name = "txtaddress"
        Me.txtaddress.Size = New System.Drawing.Size(178, 20)
        Me.txtaddress.TabIndex = 12
        '
        'txtemail
        '
        Me.txtemail.Location = New System.Drawing.Point(346, 112)
        Me.txtemail.Name = "txtemail"
        Me.txtemail.Size = New System.Drawing.Size(206, 20)
        Me.txtemail.TabIndex = 18
        '
        'txtcity
        '
        Me.txtcity.Location = New System.Drawing.Point(84, 140)
        Me.txtcity.Name = "txtcity"
        Me.txtcity.Size = New System.Drawing.Size(178, 20)
        Me.txtcity.TabIndex = 13
        '
        'txtstate
        '
        Me.txtstate.Location = New System.Drawing.Point(346, 140)
        Me.txtstate.Name = "txtstate"
        Me.txtstate.Size = New System.Drawing.Size(84, 20)
        Me.txtstate.TabIndex = 14
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(477, 140)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Size = New System.Drawing.Size(75, 20)
        Me.ZipBox.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(9, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 19)
        Me.Label2.TabIndex = 19
        Me.Label2.Text = "First Name"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(9, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 19)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Last Name"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(9, 116)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(57, 19)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Address"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(9, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 19)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "City"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(271, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 19)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "State/Prov."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(439, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 19)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Zip"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(271, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 19)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Phone"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(271, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 19)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Fax"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(271, 116)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(43, 19)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "E-mail"
        '
        'regbutt
        '
        Me.regbutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.regbutt.Location = New System.Drawing.Point(412, 178)
        Me.regbutt.Name = "regbutt"
        Me.regbutt.Size = New System.Drawing.Size(121, 46)
        Me.regbutt.TabIndex = 19
        Me.regbutt.Text = "Register"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(18, 252)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(375, 39)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "If you do not have an internet connection , please fax the registration informati" & _
            "on, including software code to Ixralia, LLC at (555) 010-0199"
        '
        'printregbutt
        '
        Me.printregbutt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.printregbutt.Location = New System.Drawing.Point(412, 235)
        Me.printregbutt.Name = "printregbutt"
        Me.printregbutt.Size = New System.Drawing.Size(121, 47)
        Me.printregbutt.TabIndex = 20
        Me.printregbutt.Text = "Print Registration"
        '
        'PrintDocument3
        '
        '
        'txtcode
        '
        Me.txtcode.Location = New System.Drawing.Point(84, 178)
        Me.txtcode.Multiline = True
        Me.txtcode.Name = "txtcode"
        Me.txtcode.Size = New System.Drawing.Size(309, 60)
        Me.txtcode.TabIndex = 30
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 178)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 33)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Software Code"
        '
        'register
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(572, 460)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtcode)
        Me.Controls.Add(Me.printregbutt)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.regbutt)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.txtstate)
        Me.Controls.Add(Me.txtcity)
        Me.Controls.Add(Me.txtemail)
        Me.Controls.Add(Me.txtaddress)
        Me.Controls.Add(Me.FaxBox)
        Me.Controls.Add(Me.txtlast)
        Me.Controls.Add(Me.txtphone)
        Me.Controls.Add(Me.Txtfirst)
        Me.Controls.Add(Me.unlockbutt)
        Me.Controls.Add(Me.txtunlock)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "register"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Registration"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
