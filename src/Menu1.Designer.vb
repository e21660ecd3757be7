<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Menu1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("HydroStorm", 0)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("HydroDome", 1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("HydroFilter", 2)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Hydroguard", 3)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Menu1))
        Me.LabelSel = New System.Windows.Forms.Label()
        Me.ProductList = New System.Windows.Forms.ListView()
        Me.HydroStorm = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.HydroDome = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.HydroFilter = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Hydroguard = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GoButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LabelSel
        '
        Me.LabelSel.AutoSize = True
        Me.LabelSel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSel.Location = New System.Drawing.Point(297, 47)
        Me.LabelSel.Name = "LabelSel"
        Me.LabelSel.Size = New System.Drawing.Size(192, 16)
        Me.LabelSel.TabIndex = 0
        Me.LabelSel.Text = "Select a Product to Design"
        Me.LabelSel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ProductList
        '
        Me.ProductList.BackColor = System.Drawing.SystemColors.Control
        Me.ProductList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProductList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.HydroStorm, Me.HydroDome, Me.HydroFilter, Me.Hydroguard})
        Me.ProductList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductList.FullRowSelect = True
        Me.ProductList.HideSelection = False
        ListViewItem1.ToolTipText = "HydroDynamic Separator"
        ListViewItem2.ToolTipText = "Syphon Hood Separator"
        ListViewItem3.ToolTipText = "Filter / Infiltration"
        ListViewItem4.ToolTipText = "Hydrodynamic Separator"
        Me.ProductList.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4})
        Me.ProductList.LabelWrap = False
        Me.ProductList.LargeImageList = Me.ImageList1
        Me.ProductList.Location = New System.Drawing.Point(94, 113)
        Me.ProductList.MultiSelect = False
        Me.ProductList.Name = "ProductList"
        Me.ProductList.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ProductList.Size = New System.Drawing.Size(584, 187)
        Me.ProductList.SmallImageList = Me.ImageList1
        Me.ProductList.TabIndex = 1
        Me.ProductList.UseCompatibleStateImageBehavior = False
        '
        'HydroDome
        '
        Me.HydroDome.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HydroFilter
        '
        Me.HydroFilter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Hydroguard
        '
        Me.Hydroguard.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "HS.png")
        Me.ImageList1.Images.SetKeyName(1, "HD.png")
        Me.ImageList1.Images.SetKeyName(2, "HF.png")
        Me.ImageList1.Images.SetKeyName(3, "HG.png")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(417, 303)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 31)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Filtration / Infiltration"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(549, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 31)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Hydrodynamic Separator"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(117, 303)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(84, 31)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Hydrodynamic Separator"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(267, 303)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 31)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Siphon Separator"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GoButton
        '
        Me.GoButton.BackColor = System.Drawing.Color.MediumBlue
        Me.GoButton.FlatAppearance.BorderColor = System.Drawing.Color.MediumBlue
        Me.GoButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.MediumSeaGreen
        Me.GoButton.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.GoButton.Location = New System.Drawing.Point(336, 371)
        Me.GoButton.Name = "GoButton"
        Me.GoButton.Size = New System.Drawing.Size(105, 43)
        Me.GoButton.TabIndex = 6
        Me.GoButton.Text = "Go"
        Me.GoButton.UseVisualStyleBackColor = False
        '
        'Menu1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.GoButton)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelSel)
        Me.Controls.Add(Me.ProductList)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Menu1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixralia Sizing Program"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelSel As System.Windows.Forms.Label
    Friend WithEvents ProductList As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents HydroStorm As System.Windows.Forms.ColumnHeader
    Friend WithEvents HydroDome As System.Windows.Forms.ColumnHeader
    Friend WithEvents HydroFilter As System.Windows.Forms.ColumnHeader
    Friend WithEvents Hydroguard As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GoButton As System.Windows.Forms.Button
End Class
