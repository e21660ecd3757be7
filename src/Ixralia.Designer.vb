Partial Class Ixralia
    Inherits System.Windows.Forms.Form

    Private fileToPrint As System.IO.StreamReader
    Private printFont As Font
    Private sumFont As Font
    Private pageFont As Font
    Private TitleFont As Font
    Private DateFont As Font

    Dim savnam As String
    Dim Pname As String

    Friend WithEvents ButtonOK110 As System.Windows.Forms.Button
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents OK110 As System.Windows.Forms.RadioButton
    Friend WithEvents Calgary As System.Windows.Forms.RadioButton
    Friend WithEvents MOE As System.Windows.Forms.RadioButton
    Friend WithEvents Toronto As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents F95 As System.Windows.Forms.RadioButton
    Friend WithEvents NJDEP As System.Windows.Forms.RadioButton
    Friend WithEvents NurpRB As System.Windows.Forms.RadioButton
    Friend WithEvents Templbl As System.Windows.Forms.Label
    Friend WithEvents Tempbox As System.Windows.Forms.TextBox
    Friend WithEvents Raintable As System.Data.DataTable
    Friend WithEvents DataColumn47 As System.Data.DataColumn
    Friend WithEvents DataColumn48 As System.Data.DataColumn
    Friend WithEvents DataColumn49 As System.Data.DataColumn
    Friend WithEvents DataColumn50 As System.Data.DataColumn
    Friend WithEvents DataColumn51 As System.Data.DataColumn
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents DataColumn53 As System.Data.DataColumn
    Friend WithEvents DataColumn57 As System.Data.DataColumn
    Friend WithEvents DataColumn66 As System.Data.DataColumn
    Friend WithEvents DataColumn67 As System.Data.DataColumn
    Friend WithEvents DataColumn68 As System.Data.DataColumn
    Friend WithEvents DataColumn69 As System.Data.DataColumn
    Friend WithEvents DataColumn70 As System.Data.DataColumn
    Friend WithEvents DataColumn71 As System.Data.DataColumn
    Friend WithEvents DataColumn72 As System.Data.DataColumn
    Friend WithEvents OBOdata As System.Data.DataSet
    Friend WithEvents OBOtable As System.Data.DataTable
    Friend WithEvents DataColumn73 As System.Data.DataColumn
    Friend WithEvents DataColumn74 As System.Data.DataColumn
    Friend WithEvents DataColumn75 As System.Data.DataColumn
    Friend WithEvents DataColumn76 As System.Data.DataColumn
    Friend WithEvents DataColumn77 As System.Data.DataColumn
    Friend WithEvents DataColumn78 As System.Data.DataColumn
    Friend WithEvents DataColumn79 As System.Data.DataColumn
    Friend WithEvents DataColumn81 As System.Data.DataColumn
    Friend WithEvents DataColumn82 As System.Data.DataColumn
    Friend WithEvents DataColumn83 As System.Data.DataColumn
    Friend WithEvents DataColumn84 As System.Data.DataColumn
    Friend WithEvents DataColumn85 As System.Data.DataColumn
    Friend WithEvents DataColumn86 As System.Data.DataColumn
    Friend WithEvents DataColumn87 As System.Data.DataColumn
    Friend WithEvents DataColumn88 As System.Data.DataColumn
    Friend WithEvents DataColumn89 As System.Data.DataColumn
    Friend WithEvents DataColumn90 As System.Data.DataColumn
    Friend WithEvents DataColumn91 As System.Data.DataColumn
    Friend WithEvents DataColumn92 As System.Data.DataColumn
    Friend WithEvents PictureBoxcad As System.Windows.Forms.PictureBox
    Friend WithEvents Picturecontextmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSelect As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripPan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripZoom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripZoom200 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripZoom100 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripZoom75 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripZoom50 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripZoom25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CADMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectionToolToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopySelectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSelectionToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IconsToolstrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Menustrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents Filemenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG4iToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG10ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SelectToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopySelectionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintSelectionToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZoomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem11 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetImageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintDocument3 As System.Drawing.Printing.PrintDocument
    Friend WithEvents DataColumn94 As System.Data.DataColumn
    Friend WithEvents DataColumn97 As System.Data.DataColumn
    Friend WithEvents DataColumn96 As System.Data.DataColumn
    Friend WithEvents DataColumn95 As System.Data.DataColumn
    Friend WithEvents DataColumn93 As System.Data.DataColumn
    Friend WithEvents PSDGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SizeumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PSDTablelabel As System.Windows.Forms.Label
    Friend WithEvents SizeumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SGDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResultsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Resultslbl As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents EvapGridView As System.Windows.Forms.DataGridView
    Friend WithEvents JanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FebDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AprDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MayDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JunDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JulDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AugDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OctDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NovDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DecDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents PSDGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents StoreGridView As System.Windows.Forms.DataGridView
    Friend WithEvents StorageDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DischargeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RainGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents LblDrop As System.Windows.Forms.Label
    Friend WithEvents DropGridView As System.Windows.Forms.DataGridView
    Friend WithEvents LblOildep As System.Windows.Forms.Label
    Friend WithEvents BaffGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Lblweir As System.Windows.Forms.Label
    Friend WithEvents InsertHGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Lblsump As System.Windows.Forms.Label
    Friend WithEvents SumpGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Maintab As System.Windows.Forms.TabControl
    Friend WithEvents ModelDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DepthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OilDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SedimentDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalVolumeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DimensionGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TSScritlbl As System.Windows.Forms.Label
    Friend WithEvents TSSCrittxt As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents ProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HydroguardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HydroStormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnitsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents USToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MetricToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Chart1 As System.Windows.Forms.DataVisualization.Charting.Chart
    Friend WithEvents Kitchener As System.Windows.Forms.RadioButton
    Friend WithEvents UserTSS As System.Windows.Forms.RadioButton
    Friend WithEvents Lblpeak As System.Windows.Forms.Label
    Friend WithEvents LblDiam As System.Windows.Forms.Label
    Friend WithEvents DiamGridView As System.Windows.Forms.DataGridView
    Friend WithEvents HS9DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DiamData As System.Data.DataSet
    Friend WithEvents DiamTable As System.Data.DataTable
    Friend WithEvents DataColumn54 As System.Data.DataColumn
    Friend WithEvents DataColumn55 As System.Data.DataColumn
    Friend WithEvents DataColumn56 As System.Data.DataColumn
    Friend WithEvents DataColumn65 As System.Data.DataColumn
    Friend WithEvents DataColumn80 As System.Data.DataColumn
    Friend WithEvents DataColumn98 As System.Data.DataColumn
    Friend WithEvents DataColumn99 As System.Data.DataColumn
    Friend WithEvents DataColumn100 As System.Data.DataColumn
    Friend WithEvents Othertab As System.Windows.Forms.TabPage
    Friend WithEvents SAchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents Pecletchkbox As System.Windows.Forms.CheckBox
    Friend WithEvents Regressonlychk As System.Windows.Forms.CheckBox
    Friend WithEvents Regresschk As System.Windows.Forms.CheckBox
    Friend WithEvents Extrapchk As System.Windows.Forms.CheckBox
    Friend WithEvents Finesbox As System.Windows.Forms.GroupBox
    Friend WithEvents Scalebox As System.Windows.Forms.GroupBox
    Friend WithEvents HydroDomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HG3DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HG3DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HG3DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS3DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS4DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS5DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS6DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS7DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS8DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS10DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS12DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS3DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS4DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS5DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS6DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS7DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS8DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS10DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS12DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS3DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS4DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS5DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS6DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS7DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS8DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS10DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS12DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS3DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS4DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS5DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS6DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS7DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS8DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS10DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS12DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS3DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS4DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS5DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS6DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS7DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS8DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS10DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS12DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HydroFilterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HS3DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS4DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS5DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS6DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS7DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS8DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS10DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HS12DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Filterbox As System.Windows.Forms.GroupBox
    Friend WithEvents Cartbutt As System.Windows.Forms.Button
    Friend WithEvents NCarttxt As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Annrechtxt As System.Windows.Forms.TextBox
    Friend WithEvents HFFlowtxt As System.Windows.Forms.TextBox
    Friend WithEvents Rechlabel As System.Windows.Forms.Label
    Friend WithEvents Inftab As System.Windows.Forms.TabPage
    Friend WithEvents Soilbox As System.Windows.Forms.GroupBox
    Friend WithEvents Perctxt As System.Windows.Forms.TextBox
    Friend WithEvents lblPerc As System.Windows.Forms.Label
    Friend WithEvents Trenchbox As System.Windows.Forms.GroupBox
    Friend WithEvents RVOL As System.Windows.Forms.TextBox
    Friend WithEvents Lblrevol As System.Windows.Forms.Label
    Friend WithEvents PerforatedDiameterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NperfP As System.Windows.Forms.TextBox
    Friend WithEvents Soilntxt As System.Windows.Forms.TextBox
    Friend WithEvents PerforatedDiameterLabel As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Trenchdtxt As System.Windows.Forms.TextBox
    Friend WithEvents Trenchwtxt As System.Windows.Forms.TextBox
    Friend WithEvents TrenchLtxt As System.Windows.Forms.TextBox
    Friend WithEvents TrenchDepthLabel As System.Windows.Forms.Label
    Friend WithEvents TrenchWidthLabel As System.Windows.Forms.Label
    Friend WithEvents TrenchLengthLabel As System.Windows.Forms.Label
    Friend WithEvents LabLabel As System.Windows.Forms.Label
    Friend WithEvents Infcheck As System.Windows.Forms.CheckBox
    Friend WithEvents InfAreabox As System.Windows.Forms.GroupBox
    Friend WithEvents RadioPAB As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPAH As System.Windows.Forms.RadioButton
    Friend WithEvents RadioPAF As System.Windows.Forms.RadioButton
    Friend WithEvents PercQtxt As System.Windows.Forms.TextBox
    Friend WithEvents LblPercQ As System.Windows.Forms.Label
    Friend WithEvents SizeumDataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SGDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Compbox As System.Windows.Forms.GroupBox
    Friend WithEvents Tapebutton As System.Windows.Forms.RadioButton
    Friend WithEvents Specbutton As System.Windows.Forms.RadioButton
    Friend WithEvents HSoilbox As System.Windows.Forms.GroupBox
    Friend WithEvents PreOilCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Pre5050CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PreSedchk As System.Windows.Forms.CheckBox
    Friend WithEvents HSLabbox As System.Windows.Forms.GroupBox
    Friend WithEvents EtvLabCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents NjCatLabCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ParkBox As System.Windows.Forms.GroupBox
    Friend WithEvents Orificetxt As System.Windows.Forms.TextBox
    Friend WithEvents Headtxt As System.Windows.Forms.TextBox
    Friend WithEvents Orificelbl As System.Windows.Forms.Label
    Friend WithEvents Headlbl As System.Windows.Forms.Label
    Friend WithEvents HDBybox As System.Windows.Forms.GroupBox
    Friend WithEvents Nobycheck As System.Windows.Forms.CheckBox
    Friend WithEvents Bypcheck As System.Windows.Forms.CheckBox
    Friend WithEvents Filtertxt As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents HGCustomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Videotab As System.Windows.Forms.TabPage
    Friend WithEvents VideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListViewvid As System.Windows.Forms.ListView
    Friend WithEvents HydroStormToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HydroguardToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HydroDomeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PickUnitBox As System.Windows.Forms.GroupBox
    Friend WithEvents ModelList As System.Windows.Forms.ListBox
    Friend WithEvents Unitbox As System.Windows.Forms.TextBox
    Friend WithEvents ChooseModelbutt As System.Windows.Forms.RadioButton
    Friend WithEvents ChooseTSSbutt As System.Windows.Forms.RadioButton
    Friend WithEvents TSSRembox As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TSSUnitbox As System.Windows.Forms.GroupBox
    Friend WithEvents Standard As System.Windows.Forms.RadioButton
    Friend WithEvents ModelDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QLowDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QHighDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FlowCaptureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TSSRemovalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents State As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RainidDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatenamDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LocationDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearsFromDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearsToDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YearsDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ElevDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NSDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LatdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EWDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LongdDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimestepDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Alden As System.Windows.Forms.RadioButton
    Friend WithEvents HDplus As System.Windows.Forms.GroupBox
    Friend WithEvents Insertlbl As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Insertbox As System.Windows.Forms.ComboBox
    Friend WithEvents CustInsbox As System.Windows.Forms.CheckBox
    Friend WithEvents ChkInlets As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMinimize As System.Windows.Forms.ToolStripButton
    Friend WithEvents HDSizelbl As System.Windows.Forms.Label
    Friend WithEvents HDPreCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents HFHDBox As System.Windows.Forms.GroupBox
    Friend WithEvents HDTSS As System.Windows.Forms.Label
    Friend WithEvents HFTSS As System.Windows.Forms.Label
    Friend WithEvents HDQ As System.Windows.Forms.Label
    Friend WithEvents HFQ As System.Windows.Forms.Label
    Friend WithEvents HDlbl As System.Windows.Forms.Label
    Friend WithEvents HFlbl As System.Windows.Forms.Label
    Friend WithEvents TotHFHDTSS As System.Windows.Forms.Label
    Friend WithEvents TotHFHDQ As System.Windows.Forms.Label
    Friend WithEvents HDHFTot As System.Windows.Forms.Label
    Friend WithEvents Peaktxt As System.Windows.Forms.TextBox

#Region "Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Generaltab As System.Windows.Forms.TabPage
    Friend WithEvents Storagetab As System.Windows.Forms.TabPage
    Friend WithEvents Areatab As System.Windows.Forms.TabPage
    Friend WithEvents Settletab As System.Windows.Forms.TabPage
    Friend WithEvents Raintab As System.Windows.Forms.TabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Txtarea As System.Windows.Forms.TextBox
    Friend WithEvents Lblarea As System.Windows.Forms.Label
    Friend WithEvents Lblimp As System.Windows.Forms.Label
    Friend WithEvents Txtboximp As System.Windows.Forms.TextBox
    Friend WithEvents GroupBoxsite As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxunits As System.Windows.Forms.GroupBox
    Friend WithEvents Rainbox As System.Windows.Forms.GroupBox
    Friend WithEvents Lblrainstation As System.Windows.Forms.Label
    Friend WithEvents Lblrainstate As System.Windows.Forms.Label
    Friend WithEvents Lblyrfrom As System.Windows.Forms.Label
    Friend WithEvents DataModel As System.Data.DataColumn
    Friend WithEvents DataFlw As System.Data.DataColumn
    Friend WithEvents DataTSS As System.Data.DataColumn
    Friend WithEvents VSData As System.Data.DataSet
    Friend WithEvents Sizedata As System.Data.DataColumn
    Friend WithEvents Percdata As System.Data.DataColumn
    Friend WithEvents Simbutt As System.Windows.Forms.Button
    Friend WithEvents Lblnote As System.Windows.Forms.Label
    Friend WithEvents TSSTable As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents VSTable As System.Data.DataTable
    Friend WithEvents Lblpsdnotes As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Mnufile As System.Windows.Forms.MenuItem
    Friend WithEvents Mnufileopen As System.Windows.Forms.MenuItem
    Friend WithEvents Mnufilesave As System.Windows.Forms.MenuItem
    Friend WithEvents Mnufileexit As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuview As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuviewhg4 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuviewhg6 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuviewhg8 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuviewhg10 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuviewhg12 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnutools As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuwindow As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuhelp As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuhelpabout As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuhelpupdates As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuhelphelp As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents StorData As System.Data.DataSet
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents Stortable As System.Data.DataTable
    Friend WithEvents Txtwidth As System.Windows.Forms.TextBox
    Friend WithEvents Lblwidth As System.Windows.Forms.Label
    Friend WithEvents Lblslope As System.Windows.Forms.Label
    Friend WithEvents Txtslope As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lblimpn As System.Windows.Forms.Label
    Friend WithEvents Lblpervn As System.Windows.Forms.Label
    Friend WithEvents Lblimpdep As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Txtimpdep As System.Windows.Forms.TextBox
    Friend WithEvents Txtpervn As System.Windows.Forms.TextBox
    Friend WithEvents Txtpervdep As System.Windows.Forms.TextBox
    Friend WithEvents Txtimpn As System.Windows.Forms.TextBox
    Friend WithEvents Evapbox As System.Windows.Forms.GroupBox
    Friend WithEvents Txtmaxinf As System.Windows.Forms.TextBox
    Friend WithEvents Txtmininf As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Txtmaint As System.Windows.Forms.TextBox
    Friend WithEvents Buttsitereset As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Txttitle1 As System.Windows.Forms.TextBox
    Friend WithEvents Txttitle2 As System.Windows.Forms.TextBox
    Friend WithEvents Lblpervdep As System.Windows.Forms.Label
    Friend WithEvents Pipebox As System.Windows.Forms.GroupBox
    Friend WithEvents Txtdinpipe As System.Windows.Forms.TextBox
    Friend WithEvents Evapdata As System.Data.DataSet
    Friend WithEvents Evaptable As System.Data.DataTable
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents Lblmininf As System.Windows.Forms.Label
    Friend WithEvents Lblmaxinf As System.Windows.Forms.Label
    Friend WithEvents Txtinfregen As System.Windows.Forms.TextBox
    Friend WithEvents Lblinfregen As System.Windows.Forms.Label
    Friend WithEvents Lblinfdecay As System.Windows.Forms.Label
    Friend WithEvents Txtinfdecay As System.Windows.Forms.TextBox
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents SGdata As System.Data.DataColumn
    Friend WithEvents DataGridTableStyle2 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents Txtpslope As System.Windows.Forms.TextBox
    Friend WithEvents CADTab As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Dimtab As System.Windows.Forms.TabPage
    Friend WithEvents Raindata As System.Data.DataSet
    Friend WithEvents Dimdata As System.Data.DataSet
    Friend WithEvents Dimtable As System.Data.DataTable
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents TSStab As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Txtsweepeff As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Sweepstrt As System.Windows.Forms.ComboBox
    Friend WithEvents Sweepstop As System.Windows.Forms.ComboBox
    Friend WithEvents Grptsswash As System.Windows.Forms.GroupBox
    Friend WithEvents Grpemc As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Grptssbuild As System.Windows.Forms.GroupBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Txtbasins As System.Windows.Forms.TextBox
    Friend WithEvents Lblsoillen As System.Windows.Forms.Label
    Friend WithEvents Lblsoilarea As System.Windows.Forms.Label
    Friend WithEvents Lbltsslimit As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Grperosion As System.Windows.Forms.GroupBox
    Friend WithEvents Txtavail As System.Windows.Forms.TextBox
    Friend WithEvents Txtclnfrq As System.Windows.Forms.TextBox
    Friend WithEvents ChkEros As System.Windows.Forms.CheckBox
    Friend WithEvents Txtemc As System.Windows.Forms.TextBox
    Friend WithEvents Txterop As System.Windows.Forms.TextBox
    Friend WithEvents Txteroc As System.Windows.Forms.TextBox
    Friend WithEvents Txterok As System.Windows.Forms.TextBox
    Friend WithEvents Txterolen As System.Windows.Forms.TextBox
    Friend WithEvents Txtsoilarea As System.Windows.Forms.TextBox
    Friend WithEvents Txtwashexp As System.Windows.Forms.TextBox
    Friend WithEvents Txtwashcoeff As System.Windows.Forms.TextBox
    Friend WithEvents Txttssexp As System.Windows.Forms.TextBox
    Friend WithEvents Txttsscoeff As System.Windows.Forms.TextBox
    Friend WithEvents Txttsslimit As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Baffledata As System.Data.DataSet
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents Bafftable As System.Data.DataTable
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDocument2 As System.Drawing.Printing.PrintDocument
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Dropdata As System.Data.DataSet
    Friend WithEvents DropTable As System.Data.DataTable
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents Raingroup As System.Windows.Forms.GroupBox
    Friend WithEvents Intenstxt As System.Windows.Forms.TextBox
    Friend WithEvents Rainintlbl As System.Windows.Forms.Label
    Friend WithEvents Intcheck As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Lblcurb As System.Windows.Forms.Label
    Friend WithEvents Txtgqlen As System.Windows.Forms.TextBox
    Friend WithEvents Radiocurb As System.Windows.Forms.RadioButton
    Friend WithEvents Radioarea As System.Windows.Forms.RadioButton
    Friend WithEvents Grpcurb As System.Windows.Forms.GroupBox
    Friend WithEvents Lbltssbldcoeff As System.Windows.Forms.Label
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents Mnuviewhg5 As System.Windows.Forms.MenuItem
    Friend WithEvents Mnuviewhg7 As System.Windows.Forms.MenuItem
    Friend WithEvents Lblbypass As System.Windows.Forms.Label
    Friend WithEvents Txtbypass As System.Windows.Forms.TextBox
    Friend WithEvents Bypasstab As System.Windows.Forms.TabPage
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Chktssbypass As System.Windows.Forms.CheckBox
    Friend WithEvents Customtab As System.Windows.Forms.TabPage
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents DataColumn41 As System.Data.DataColumn
    Friend WithEvents DataColumn42 As System.Data.DataColumn
    Friend WithEvents DataColumn43 As System.Data.DataColumn
    Friend WithEvents DataColumn44 As System.Data.DataColumn
    Friend WithEvents DataColumn45 As System.Data.DataColumn
    Friend WithEvents DataColumn46 As System.Data.DataColumn
    Friend WithEvents Inlettable As System.Data.DataTable
    Friend WithEvents Defbaffbutt As System.Windows.Forms.Button
    Friend WithEvents Inletdata As System.Data.DataSet
    Friend WithEvents Lblpipslope As System.Windows.Forms.Label
    Friend WithEvents Lblpipe As System.Windows.Forms.Label
    Friend WithEvents Lbltimestep As System.Windows.Forms.Label
    Friend WithEvents Mnufilenew As System.Windows.Forms.MenuItem
    Friend WithEvents Stategroup As System.Windows.Forms.GroupBox
    Friend WithEvents Statecombo As System.Windows.Forms.ComboBox
    Friend WithEvents ViewHg9MenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ViewHg4iMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ViewHgAltMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents Buttdeftss As System.Windows.Forms.Button
    Friend WithEvents Boxbase As System.Windows.Forms.GroupBox
    Friend WithEvents Lblbflow As System.Windows.Forms.Label
    Friend WithEvents BaseFlowTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Sumpdata As System.Data.DataSet
    Friend WithEvents DataColumn58 As System.Data.DataColumn
    Friend WithEvents DataColumn59 As System.Data.DataColumn
    Friend WithEvents DataColumn60 As System.Data.DataColumn
    Friend WithEvents DataColumn61 As System.Data.DataColumn
    Friend WithEvents DataColumn62 As System.Data.DataColumn
    Friend WithEvents DataColumn63 As System.Data.DataColumn
    Friend WithEvents DataColumn64 As System.Data.DataColumn
    Friend WithEvents Sumptable As System.Data.DataTable


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Menustrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IconsToolstrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripMinimize = New System.Windows.Forms.ToolStripButton()
        Me.Maintab = New System.Windows.Forms.TabControl()
        Me.Generaltab = New System.Windows.Forms.TabPage()
        Me.Txttitle1 = New System.Windows.Forms.TextBox()
        Me.Txttitle2 = New System.Windows.Forms.TextBox()
        Me.GroupBoxunits = New System.Windows.Forms.GroupBox()
        Me.ChkUS = New System.Windows.Forms.CheckBox()
        Me.Chkmetric = New System.Windows.Forms.CheckBox()
        Me.Pipebox = New System.Windows.Forms.GroupBox()
        Me.Lblpipe = New System.Windows.Forms.Label()
        Me.Txtdinpipe = New System.Windows.Forms.TextBox()
        Me.Lblpipslope = New System.Windows.Forms.Label()
        Me.Txtpslope = New System.Windows.Forms.TextBox()
        Me.Lblpeak = New System.Windows.Forms.Label()
        Me.Peaktxt = New System.Windows.Forms.TextBox()
        Me.Areatab = New System.Windows.Forms.TabPage()
        Me.Lblslope = New System.Windows.Forms.Label()
        Me.Txtslope = New System.Windows.Forms.TextBox()
        Me.Lblimpn = New System.Windows.Forms.Label()
        Me.Txtimpn = New System.Windows.Forms.TextBox()
        Me.Lblpervn = New System.Windows.Forms.Label()
        Me.Txtpervn = New System.Windows.Forms.TextBox()
        Me.Lblimpdep = New System.Windows.Forms.Label()
        Me.Txtimpdep = New System.Windows.Forms.TextBox()
        Me.Lblpervdep = New System.Windows.Forms.Label()
        Me.Txtpervdep = New System.Windows.Forms.TextBox()
        Me.Lblmaxinf = New System.Windows.Forms.Label()
        Me.Txtmaxinf = New System.Windows.Forms.TextBox()
        Me.Lblmininf = New System.Windows.Forms.Label()
        Me.Txtmininf = New System.Windows.Forms.TextBox()
        Me.Lblinfdecay = New System.Windows.Forms.Label()
        Me.Txtinfdecay = New System.Windows.Forms.TextBox()
        Me.Lblinfregen = New System.Windows.Forms.Label()
        Me.Txtinfregen = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txtmaint = New System.Windows.Forms.TextBox()
        Me.Buttsitereset = New System.Windows.Forms.Button()
        Me.Othertab = New System.Windows.Forms.TabPage()
        Me.PickUnitBox = New System.Windows.Forms.GroupBox()
        Me.ModelList = New System.Windows.Forms.ListBox()
        Me.HDplus = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.HDModel1 = New System.Windows.Forms.Label()
        Me.CustInsbox = New System.Windows.Forms.CheckBox()
        Me.Insertlbl = New System.Windows.Forms.Label()
        Me.Insertbox = New System.Windows.Forms.ComboBox()
        Me.ChkInlets = New System.Windows.Forms.CheckBox()
        Me.HDPreCheck = New System.Windows.Forms.CheckBox()
        Me.HDSizelbl = New System.Windows.Forms.Label()
        Me.HDPreCombo = New System.Windows.Forms.ComboBox()
        Me.Scalebox = New System.Windows.Forms.GroupBox()
        Me.Regresschk = New System.Windows.Forms.CheckBox()
        Me.Finesbox = New System.Windows.Forms.GroupBox()
        Me.SAchkbox = New System.Windows.Forms.CheckBox()
        Me.HSLabbox = New System.Windows.Forms.GroupBox()
        Me.Filterbox = New System.Windows.Forms.GroupBox()
        Me.TsTextBox = New System.Windows.Forms.TextBox()
        Me.HFFlowtxt = New System.Windows.Forms.TextBox()
        Me.HFHDBox = New System.Windows.Forms.GroupBox()
        Me.HFlbl = New System.Windows.Forms.Label()
        Me.HFQ = New System.Windows.Forms.Label()
        Me.HFTSS = New System.Windows.Forms.Label()
        Me.HDlbl = New System.Windows.Forms.Label()
        Me.HDQ = New System.Windows.Forms.Label()
        Me.HDTSS = New System.Windows.Forms.Label()
        Me.HDHFTot = New System.Windows.Forms.Label()
        Me.TotHFHDQ = New System.Windows.Forms.Label()
        Me.TotHFHDTSS = New System.Windows.Forms.Label()
        Me.Dimtab = New System.Windows.Forms.TabPage()
        Me.DimensionGridView = New System.Windows.Forms.DataGridView()
        Me.ModelDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DiamDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DepthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OilDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SedimentDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalVolumeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dimdata = New System.Data.DataSet()
        Me.Dimtable = New System.Data.DataTable()
        Me.DataColumn19 = New System.Data.DataColumn()
        Me.DataColumn20 = New System.Data.DataColumn()
        Me.DataColumn21 = New System.Data.DataColumn()
        Me.DataColumn22 = New System.Data.DataColumn()
        Me.DataColumn23 = New System.Data.DataColumn()
        Me.DataColumn24 = New System.Data.DataColumn()
        Me.CADTab = New System.Windows.Forms.TabPage()
        Me.PictureBoxcad = New System.Windows.Forms.PictureBox()
        Me.Lblnote = New System.Windows.Forms.Label()
        Me.Menustrip1.SuspendLayout()
        Me.IconsToolstrip.SuspendLayout()
        Me.Maintab.SuspendLayout()
        Me.Generaltab.SuspendLayout()
        Me.GroupBoxunits.SuspendLayout()
        Me.Pipebox.SuspendLayout()
        Me.Areatab.SuspendLayout()
        Me.Othertab.SuspendLayout()
        Me.PickUnitBox.SuspendLayout()
        Me.HDplus.SuspendLayout()
        Me.Scalebox.SuspendLayout()
        Me.Finesbox.SuspendLayout()
        Me.Filterbox.SuspendLayout()
        Me.HFHDBox.SuspendLayout()
        Me.Dimtab.SuspendLayout()
        CType(Me.DimensionGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dimtable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CADTab.SuspendLayout()
        CType(Me.PictureBoxcad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Menustrip1
        '
        Me.Menustrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.Menustrip1.Location = New System.Drawing.Point(0, 0)
        Me.Menustrip1.Name = "Menustrip1"
        Me.Menustrip1.Size = New System.Drawing.Size(800, 24)
        Me.Menustrip1.TabIndex = 0
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'IconsToolstrip
        '
        Me.IconsToolstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMinimize})
        Me.IconsToolstrip.Location = New System.Drawing.Point(0, 24)
        Me.IconsToolstrip.Name = "IconsToolstrip"
        Me.IconsToolstrip.Size = New System.Drawing.Size(800, 25)
        Me.IconsToolstrip.TabIndex = 1
        '
        'ToolStripMinimize
        '
        Me.ToolStripMinimize.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ToolStripMinimize.Name = "ToolStripMinimize"
        Me.ToolStripMinimize.Text = "Minimize"
        '
        'Maintab
        '
        Me.Maintab.Controls.Add(Me.Generaltab)
        Me.Maintab.Controls.Add(Me.Areatab)
        Me.Maintab.Controls.Add(Me.Othertab)
        Me.Maintab.Controls.Add(Me.Dimtab)
        Me.Maintab.Controls.Add(Me.CADTab)
        Me.Maintab.Location = New System.Drawing.Point(0, 52)
        Me.Maintab.Name = "Maintab"
        Me.Maintab.SelectedIndex = 0
        Me.Maintab.Size = New System.Drawing.Size(800, 500)
        Me.Maintab.TabIndex = 2
        '
        'Generaltab
        '
        Me.Generaltab.Controls.Add(Me.Txttitle1)
        Me.Generaltab.Controls.Add(Me.Txttitle2)
        Me.Generaltab.Controls.Add(Me.GroupBoxunits)
        Me.Generaltab.Controls.Add(Me.Pipebox)
        Me.Generaltab.Location = New System.Drawing.Point(4, 22)
        Me.Generaltab.Name = "Generaltab"
        Me.Generaltab.Size = New System.Drawing.Size(792, 474)
        Me.Generaltab.TabIndex = 0
        Me.Generaltab.Text = "General"
        '
        'Txttitle1
        '
        Me.Txttitle1.Location = New System.Drawing.Point(20, 20)
        Me.Txttitle1.Name = "Txttitle1"
        Me.Txttitle1.Size = New System.Drawing.Size(500, 20)
        Me.Txttitle1.TabIndex = 0
        '
        'Txttitle2
        '
        Me.Txttitle2.Location = New System.Drawing.Point(20, 50)
        Me.Txttitle2.Name = "Txttitle2"
        Me.Txttitle2.Size = New System.Drawing.Size(500, 20)
        Me.Txttitle2.TabIndex = 1
        '
        'GroupBoxunits
        '
        Me.GroupBoxunits.Controls.Add(Me.ChkUS)
        Me.GroupBoxunits.Controls.Add(Me.Chkmetric)
        Me.GroupBoxunits.Location = New System.Drawing.Point(20, 90)
        Me.GroupBoxunits.Name = "GroupBoxunits"
        Me.GroupBoxunits.Size = New System.Drawing.Size(200, 80)
        Me.GroupBoxunits.TabIndex = 2
        Me.GroupBoxunits.TabStop = False
        Me.GroupBoxunits.Text = "Units"
        '
        'ChkUS
        '
        Me.ChkUS.Checked = True
        Me.ChkUS.Location = New System.Drawing.Point(15, 20)
        Me.ChkUS.Name = "ChkUS"
        Me.ChkUS.Size = New System.Drawing.Size(150, 20)
        Me.ChkUS.TabIndex = 0
        Me.ChkUS.Text = "US"
        '
        'Chkmetric
        '
        Me.Chkmetric.Location = New System.Drawing.Point(15, 45)
        Me.Chkmetric.Name = "Chkmetric"
        Me.Chkmetric.Size = New System.Drawing.Size(150, 20)
        Me.Chkmetric.TabIndex = 1
        Me.Chkmetric.Text = "Metric"
        '
        'Pipebox
        '
        Me.Pipebox.Controls.Add(Me.Lblpipe)
        Me.Pipebox.Controls.Add(Me.Txtdinpipe)
        Me.Pipebox.Controls.Add(Me.Lblpipslope)
        Me.Pipebox.Controls.Add(Me.Txtpslope)
        Me.Pipebox.Controls.Add(Me.Lblpeak)
        Me.Pipebox.Controls.Add(Me.Peaktxt)
        Me.Pipebox.Location = New System.Drawing.Point(240, 90)
        Me.Pipebox.Name = "Pipebox"
        Me.Pipebox.Size = New System.Drawing.Size(360, 110)
        Me.Pipebox.TabIndex = 3
        Me.Pipebox.TabStop = False
        Me.Pipebox.Text = "Inlet Pipe"
        '
        'Lblpipe
        '
        Me.Lblpipe.Location = New System.Drawing.Point(10, 22)
        Me.Lblpipe.Name = "Lblpipe"
        Me.Lblpipe.Size = New System.Drawing.Size(200, 20)
        Me.Lblpipe.TabIndex = 0
        '
        'Txtdinpipe
        '
        Me.Txtdinpipe.Location = New System.Drawing.Point(220, 20)
        Me.Txtdinpipe.Name = "Txtdinpipe"
        Me.Txtdinpipe.Size = New System.Drawing.Size(80, 20)
        Me.Txtdinpipe.TabIndex = 1
        '
        'Lblpipslope
        '
        Me.Lblpipslope.Location = New System.Drawing.Point(10, 50)
        Me.Lblpipslope.Name = "Lblpipslope"
        Me.Lblpipslope.Size = New System.Drawing.Size(200, 20)
        Me.Lblpipslope.TabIndex = 2
        Me.Lblpipslope.Text = "Pipe Slope (%)"
        '
        'Txtpslope
        '
        Me.Txtpslope.Location = New System.Drawing.Point(220, 48)
        Me.Txtpslope.Name = "Txtpslope"
        Me.Txtpslope.Size = New System.Drawing.Size(80, 20)
        Me.Txtpslope.TabIndex = 3
        '
        'Lblpeak
        '
        Me.Lblpeak.Location = New System.Drawing.Point(10, 78)
        Me.Lblpeak.Name = "Lblpeak"
        Me.Lblpeak.Size = New System.Drawing.Size(200, 20)
        Me.Lblpeak.TabIndex = 4
        '
        'Peaktxt
        '
        Me.Peaktxt.Location = New System.Drawing.Point(220, 76)
        Me.Peaktxt.Name = "Peaktxt"
        Me.Peaktxt.Size = New System.Drawing.Size(80, 20)
        Me.Peaktxt.TabIndex = 5
        '
        'Areatab
        '
        Me.Areatab.Controls.Add(Me.Lblslope)
        Me.Areatab.Controls.Add(Me.Txtslope)
        Me.Areatab.Controls.Add(Me.Lblimpn)
        Me.Areatab.Controls.Add(Me.Txtimpn)
        Me.Areatab.Controls.Add(Me.Lblpervn)
        Me.Areatab.Controls.Add(Me.Txtpervn)
        Me.Areatab.Controls.Add(Me.Lblimpdep)
        Me.Areatab.Controls.Add(Me.Txtimpdep)
        Me.Areatab.Controls.Add(Me.Lblpervdep)
        Me.Areatab.Controls.Add(Me.Txtpervdep)
        Me.Areatab.Controls.Add(Me.Lblmaxinf)
        Me.Areatab.Controls.Add(Me.Txtmaxinf)
        Me.Areatab.Controls.Add(Me.Lblmininf)
        Me.Areatab.Controls.Add(Me.Txtmininf)
        Me.Areatab.Controls.Add(Me.Lblinfdecay)
        Me.Areatab.Controls.Add(Me.Txtinfdecay)
        Me.Areatab.Controls.Add(Me.Lblinfregen)
        Me.Areatab.Controls.Add(Me.Txtinfregen)
        Me.Areatab.Controls.Add(Me.Label15)
        Me.Areatab.Controls.Add(Me.Txtmaint)
        Me.Areatab.Controls.Add(Me.Buttsitereset)
        Me.Areatab.Location = New System.Drawing.Point(4, 22)
        Me.Areatab.Name = "Areatab"
        Me.Areatab.Size = New System.Drawing.Size(792, 474)
        Me.Areatab.TabIndex = 1
        Me.Areatab.Text = "Area"
        '
        'Lblslope
        '
        Me.Lblslope.Location = New System.Drawing.Point(20, 22)
        Me.Lblslope.Name = "Lblslope"
        Me.Lblslope.Size = New System.Drawing.Size(260, 20)
        Me.Lblslope.TabIndex = 0
        Me.Lblslope.Text = "Slope (%)"
        '
        'Txtslope
        '
        Me.Txtslope.Location = New System.Drawing.Point(290, 20)
        Me.Txtslope.Name = "Txtslope"
        Me.Txtslope.Size = New System.Drawing.Size(80, 20)
        Me.Txtslope.TabIndex = 1
        '
        'Lblimpn
        '
        Me.Lblimpn.Location = New System.Drawing.Point(20, 52)
        Me.Lblimpn.Name = "Lblimpn"
        Me.Lblimpn.Size = New System.Drawing.Size(260, 20)
        Me.Lblimpn.TabIndex = 2
        Me.Lblimpn.Text = "Impervious n"
        '
        'Txtimpn
        '
        Me.Txtimpn.Location = New System.Drawing.Point(290, 50)
        Me.Txtimpn.Name = "Txtimpn"
        Me.Txtimpn.Size = New System.Drawing.Size(80, 20)
        Me.Txtimpn.TabIndex = 3
        '
        'Lblpervn
        '
        Me.Lblpervn.Location = New System.Drawing.Point(20, 82)
        Me.Lblpervn.Name = "Lblpervn"
        Me.Lblpervn.Size = New System.Drawing.Size(260, 20)
        Me.Lblpervn.TabIndex = 4
        Me.Lblpervn.Text = "Pervious n"
        '
        'Txtpervn
        '
        Me.Txtpervn.Location = New System.Drawing.Point(290, 80)
        Me.Txtpervn.Name = "Txtpervn"
        Me.Txtpervn.Size = New System.Drawing.Size(80, 20)
        Me.Txtpervn.TabIndex = 5
        '
        'Lblimpdep
        '
        Me.Lblimpdep.Location = New System.Drawing.Point(20, 112)
        Me.Lblimpdep.Name = "Lblimpdep"
        Me.Lblimpdep.Size = New System.Drawing.Size(260, 20)
        Me.Lblimpdep.TabIndex = 6
        '
        'Txtimpdep
        '
        Me.Txtimpdep.Location = New System.Drawing.Point(290, 110)
        Me.Txtimpdep.Name = "Txtimpdep"
        Me.Txtimpdep.Size = New System.Drawing.Size(80, 20)
        Me.Txtimpdep.TabIndex = 7
        '
        'Lblpervdep
        '
        Me.Lblpervdep.Location = New System.Drawing.Point(20, 142)
        Me.Lblpervdep.Name = "Lblpervdep"
        Me.Lblpervdep.Size = New System.Drawing.Size(260, 20)
        Me.Lblpervdep.TabIndex = 8
        '
        'Txtpervdep
        '
        Me.Txtpervdep.Location = New System.Drawing.Point(290, 140)
        Me.Txtpervdep.Name = "Txtpervdep"
        Me.Txtpervdep.Size = New System.Drawing.Size(80, 20)
        Me.Txtpervdep.TabIndex = 9
        '
        'Lblmaxinf
        '
        Me.Lblmaxinf.Location = New System.Drawing.Point(20, 172)
        Me.Lblmaxinf.Name = "Lblmaxinf"
        Me.Lblmaxinf.Size = New System.Drawing.Size(260, 20)
        Me.Lblmaxinf.TabIndex = 10
        '
        'Txtmaxinf
        '
        Me.Txtmaxinf.Location = New System.Drawing.Point(290, 170)
        Me.Txtmaxinf.Name = "Txtmaxinf"
        Me.Txtmaxinf.Size = New System.Drawing.Size(80, 20)
        Me.Txtmaxinf.TabIndex = 11
        '
        'Lblmininf
        '
        Me.Lblmininf.Location = New System.Drawing.Point(20, 202)
        Me.Lblmininf.Name = "Lblmininf"
        Me.Lblmininf.Size = New System.Drawing.Size(260, 20)
        Me.Lblmininf.TabIndex = 12
        '
        'Txtmininf
        '
        Me.Txtmininf.Location = New System.Drawing.Point(290, 200)
        Me.Txtmininf.Name = "Txtmininf"
        Me.Txtmininf.Size = New System.Drawing.Size(80, 20)
        Me.Txtmininf.TabIndex = 13
        '
        'Lblinfdecay
        '
        Me.Lblinfdecay.Location = New System.Drawing.Point(20, 232)
        Me.Lblinfdecay.Name = "Lblinfdecay"
        Me.Lblinfdecay.Size = New System.Drawing.Size(260, 20)
        Me.Lblinfdecay.TabIndex = 14
        Me.Lblinfdecay.Text = "Infiltration Decay Rate (1/s)"
        '
        'Txtinfdecay
        '
        Me.Txtinfdecay.Location = New System.Drawing.Point(290, 230)
        Me.Txtinfdecay.Name = "Txtinfdecay"
        Me.Txtinfdecay.Size = New System.Drawing.Size(80, 20)
        Me.Txtinfdecay.TabIndex = 15
        '
        'Lblinfregen
        '
        Me.Lblinfregen.Location = New System.Drawing.Point(20, 262)
        Me.Lblinfregen.Name = "Lblinfregen"
        Me.Lblinfregen.Size = New System.Drawing.Size(260, 20)
        Me.Lblinfregen.TabIndex = 16
        Me.Lblinfregen.Text = "Infiltration Regeneration Rate (1/s)"
        '
        'Txtinfregen
        '
        Me.Txtinfregen.Location = New System.Drawing.Point(290, 260)
        Me.Txtinfregen.Name = "Txtinfregen"
        Me.Txtinfregen.Size = New System.Drawing.Size(80, 20)
        Me.Txtinfregen.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(20, 292)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(260, 20)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "Maintenance Intensity (in/hr)"
        '
        'Txtmaint
        '
        Me.Txtmaint.Location = New System.Drawing.Point(290, 290)
        Me.Txtmaint.Name = "Txtmaint"
        Me.Txtmaint.Size = New System.Drawing.Size(80, 20)
        Me.Txtmaint.TabIndex = 19
        '
        'Buttsitereset
        '
        Me.Buttsitereset.Location = New System.Drawing.Point(290, 330)
        Me.Buttsitereset.Name = "Buttsitereset"
        Me.Buttsitereset.Size = New System.Drawing.Size(110, 25)
        Me.Buttsitereset.TabIndex = 20
        Me.Buttsitereset.Text = "Reset Defaults"
        '
        'Othertab
        '
        Me.Othertab.Controls.Add(Me.PickUnitBox)
        Me.Othertab.Controls.Add(Me.HDplus)
        Me.Othertab.Controls.Add(Me.HDPreCheck)
        Me.Othertab.Controls.Add(Me.HDSizelbl)
        Me.Othertab.Controls.Add(Me.HDPreCombo)
        Me.Othertab.Controls.Add(Me.Scalebox)
        Me.Othertab.Controls.Add(Me.Finesbox)
        Me.Othertab.Controls.Add(Me.HSLabbox)
        Me.Othertab.Controls.Add(Me.Filterbox)
        Me.Othertab.Controls.Add(Me.HFHDBox)
        Me.Othertab.Location = New System.Drawing.Point(4, 22)
        Me.Othertab.Name = "Othertab"
        Me.Othertab.Size = New System.Drawing.Size(792, 474)
        Me.Othertab.TabIndex = 2
        Me.Othertab.Text = "Other"
        '
        'PickUnitBox
        '
        Me.PickUnitBox.Controls.Add(Me.ModelList)
        Me.PickUnitBox.Location = New System.Drawing.Point(10, 10)
        Me.PickUnitBox.Name = "PickUnitBox"
        Me.PickUnitBox.Size = New System.Drawing.Size(180, 200)
        Me.PickUnitBox.TabIndex = 0
        Me.PickUnitBox.TabStop = False
        Me.PickUnitBox.Text = "Unit to Design"
        '
        'ModelList
        '
        Me.ModelList.Location = New System.Drawing.Point(10, 20)
        Me.ModelList.Name = "ModelList"
        Me.ModelList.Size = New System.Drawing.Size(160, 170)
        Me.ModelList.TabIndex = 0
        '
        'HDplus
        '
        Me.HDplus.Controls.Add(Me.Label41)
        Me.HDplus.Controls.Add(Me.HDModel1)
        Me.HDplus.Controls.Add(Me.CustInsbox)
        Me.HDplus.Controls.Add(Me.Insertlbl)
        Me.HDplus.Controls.Add(Me.Insertbox)
        Me.HDplus.Controls.Add(Me.ChkInlets)
        Me.HDplus.Location = New System.Drawing.Point(200, 10)
        Me.HDplus.Name = "HDplus"
        Me.HDplus.Size = New System.Drawing.Size(260, 150)
        Me.HDplus.TabIndex = 1
        Me.HDplus.TabStop = False
        Me.HDplus.Text = "Unit"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(10, 22)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(60, 20)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Model"
        '
        'HDModel1
        '
        Me.HDModel1.Location = New System.Drawing.Point(80, 22)
        Me.HDModel1.Name = "HDModel1"
        Me.HDModel1.Size = New System.Drawing.Size(120, 20)
        Me.HDModel1.TabIndex = 1
        '
        'CustInsbox
        '
        Me.CustInsbox.Location = New System.Drawing.Point(10, 50)
        Me.CustInsbox.Name = "CustInsbox"
        Me.CustInsbox.Size = New System.Drawing.Size(200, 20)
        Me.CustInsbox.TabIndex = 2
        Me.CustInsbox.Text = "Custom Insert"
        '
        'Insertlbl
        '
        Me.Insertlbl.Location = New System.Drawing.Point(10, 80)
        Me.Insertlbl.Name = "Insertlbl"
        Me.Insertlbl.Size = New System.Drawing.Size(60, 20)
        Me.Insertlbl.TabIndex = 3
        Me.Insertlbl.Text = "Insert"
        Me.Insertlbl.Visible = False
        '
        'Insertbox
        '
        Me.Insertbox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Insertbox.Location = New System.Drawing.Point(80, 77)
        Me.Insertbox.Name = "Insertbox"
        Me.Insertbox.Size = New System.Drawing.Size(120, 21)
        Me.Insertbox.TabIndex = 4
        Me.Insertbox.Visible = False
        '
        'ChkInlets
        '
        Me.ChkInlets.Location = New System.Drawing.Point(10, 112)
        Me.ChkInlets.Name = "ChkInlets"
        Me.ChkInlets.Size = New System.Drawing.Size(200, 20)
        Me.ChkInlets.TabIndex = 5
        Me.ChkInlets.Text = "Multiple Inlet Pipes"
        '
        'HDPreCheck
        '
        Me.HDPreCheck.Location = New System.Drawing.Point(470, 15)
        Me.HDPreCheck.Name = "HDPreCheck"
        Me.HDPreCheck.Size = New System.Drawing.Size(200, 20)
        Me.HDPreCheck.TabIndex = 2
        Me.HDPreCheck.Text = "HD Pre-treatment"
        '
        'HDSizelbl
        '
        Me.HDSizelbl.Location = New System.Drawing.Point(470, 45)
        Me.HDSizelbl.Name = "HDSizelbl"
        Me.HDSizelbl.Size = New System.Drawing.Size(60, 20)
        Me.HDSizelbl.TabIndex = 3
        Me.HDSizelbl.Text = "HD Size"
        Me.HDSizelbl.Visible = False
        '
        'HDPreCombo
        '
        Me.HDPreCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HDPreCombo.Location = New System.Drawing.Point(540, 42)
        Me.HDPreCombo.Name = "HDPreCombo"
        Me.HDPreCombo.Size = New System.Drawing.Size(120, 21)
        Me.HDPreCombo.TabIndex = 4
        Me.HDPreCombo.Visible = False
        '
        'Scalebox
        '
        Me.Scalebox.Controls.Add(Me.Regresschk)
        Me.Scalebox.Location = New System.Drawing.Point(470, 75)
        Me.Scalebox.Name = "Scalebox"
        Me.Scalebox.Size = New System.Drawing.Size(150, 45)
        Me.Scalebox.TabIndex = 5
        Me.Scalebox.TabStop = False
        Me.Scalebox.Text = "Distribution"
        Me.Scalebox.Visible = False
        '
        'Regresschk
        '
        Me.Regresschk.Location = New System.Drawing.Point(10, 18)
        Me.Regresschk.Name = "Regresschk"
        Me.Regresschk.Size = New System.Drawing.Size(130, 20)
        Me.Regresschk.TabIndex = 0
        Me.Regresschk.Text = "Log Regression"
        '
        'Finesbox
        '
        Me.Finesbox.Controls.Add(Me.SAchkbox)
        Me.Finesbox.Location = New System.Drawing.Point(470, 125)
        Me.Finesbox.Name = "Finesbox"
        Me.Finesbox.Size = New System.Drawing.Size(150, 45)
        Me.Finesbox.TabIndex = 6
        Me.Finesbox.TabStop = False
        Me.Finesbox.Text = "Fines"
        Me.Finesbox.Visible = False
        '
        'SAchkbox
        '
        Me.SAchkbox.Location = New System.Drawing.Point(10, 18)
        Me.SAchkbox.Name = "SAchkbox"
        Me.SAchkbox.Size = New System.Drawing.Size(130, 20)
        Me.SAchkbox.TabIndex = 0
        Me.SAchkbox.Text = "PSA Distribution"
        '
        'HSLabbox
        '
        Me.HSLabbox.Location = New System.Drawing.Point(630, 75)
        Me.HSLabbox.Name = "HSLabbox"
        Me.HSLabbox.Size = New System.Drawing.Size(150, 95)
        Me.HSLabbox.TabIndex = 7
        Me.HSLabbox.TabStop = False
        Me.HSLabbox.Text = "Lab Data"
        Me.HSLabbox.Visible = False
        '
        'Filterbox
        '
        Me.Filterbox.Controls.Add(Me.TsTextBox)
        Me.Filterbox.Controls.Add(Me.HFFlowtxt)
        Me.Filterbox.Location = New System.Drawing.Point(200, 170)
        Me.Filterbox.Name = "Filterbox"
        Me.Filterbox.Size = New System.Drawing.Size(260, 80)
        Me.Filterbox.TabIndex = 8
        Me.Filterbox.TabStop = False
        Me.Filterbox.Text = "Filter"
        '
        'TsTextBox
        '
        Me.TsTextBox.Location = New System.Drawing.Point(130, 20)
        Me.TsTextBox.Name = "TsTextBox"
        Me.TsTextBox.Size = New System.Drawing.Size(80, 20)
        Me.TsTextBox.TabIndex = 0
        '
        'HFFlowtxt
        '
        Me.HFFlowtxt.Location = New System.Drawing.Point(130, 48)
        Me.HFFlowtxt.Name = "HFFlowtxt"
        Me.HFFlowtxt.Size = New System.Drawing.Size(80, 20)
        Me.HFFlowtxt.TabIndex = 1
        '
        'HFHDBox
        '
        Me.HFHDBox.Controls.Add(Me.HFlbl)
        Me.HFHDBox.Controls.Add(Me.HFQ)
        Me.HFHDBox.Controls.Add(Me.HFTSS)
        Me.HFHDBox.Controls.Add(Me.HDlbl)
        Me.HFHDBox.Controls.Add(Me.HDQ)
        Me.HFHDBox.Controls.Add(Me.HDTSS)
        Me.HFHDBox.Controls.Add(Me.HDHFTot)
        Me.HFHDBox.Controls.Add(Me.TotHFHDQ)
        Me.HFHDBox.Controls.Add(Me.TotHFHDTSS)
        Me.HFHDBox.Location = New System.Drawing.Point(470, 180)
        Me.HFHDBox.Name = "HFHDBox"
        Me.HFHDBox.Size = New System.Drawing.Size(310, 110)
        Me.HFHDBox.TabIndex = 9
        Me.HFHDBox.TabStop = False
        Me.HFHDBox.Text = "Results"
        Me.HFHDBox.Visible = False
        '
        'HFlbl
        '
        Me.HFlbl.Location = New System.Drawing.Point(10, 20)
        Me.HFlbl.Name = "HFlbl"
        Me.HFlbl.Size = New System.Drawing.Size(100, 20)
        Me.HFlbl.TabIndex = 0
        '
        'HFQ
        '
        Me.HFQ.Location = New System.Drawing.Point(110, 20)
        Me.HFQ.Name = "HFQ"
        Me.HFQ.Size = New System.Drawing.Size(95, 20)
        Me.HFQ.TabIndex = 1
        '
        'HFTSS
        '
        Me.HFTSS.Location = New System.Drawing.Point(205, 20)
        Me.HFTSS.Name = "HFTSS"
        Me.HFTSS.Size = New System.Drawing.Size(95, 20)
        Me.HFTSS.TabIndex = 2
        '
        'HDlbl
        '
        Me.HDlbl.Location = New System.Drawing.Point(10, 50)
        Me.HDlbl.Name = "HDlbl"
        Me.HDlbl.Size = New System.Drawing.Size(100, 20)
        Me.HDlbl.TabIndex = 3
        '
        'HDQ
        '
        Me.HDQ.Location = New System.Drawing.Point(110, 50)
        Me.HDQ.Name = "HDQ"
        Me.HDQ.Size = New System.Drawing.Size(95, 20)
        Me.HDQ.TabIndex = 4
        '
        'HDTSS
        '
        Me.HDTSS.Location = New System.Drawing.Point(205, 50)
        Me.HDTSS.Name = "HDTSS"
        Me.HDTSS.Size = New System.Drawing.Size(95, 20)
        Me.HDTSS.TabIndex = 5
        '
        'HDHFTot
        '
        Me.HDHFTot.Location = New System.Drawing.Point(10, 80)
        Me.HDHFTot.Name = "HDHFTot"
        Me.HDHFTot.Size = New System.Drawing.Size(100, 20)
        Me.HDHFTot.TabIndex = 6
        Me.HDHFTot.Text = "Total"
        '
        'TotHFHDQ
        '
        Me.TotHFHDQ.Location = New System.Drawing.Point(110, 80)
        Me.TotHFHDQ.Name = "TotHFHDQ"
        Me.TotHFHDQ.Size = New System.Drawing.Size(95, 20)
        Me.TotHFHDQ.TabIndex = 7
        '
        'TotHFHDTSS
        '
        Me.TotHFHDTSS.Location = New System.Drawing.Point(205, 80)
        Me.TotHFHDTSS.Name = "TotHFHDTSS"
        Me.TotHFHDTSS.Size = New System.Drawing.Size(95, 20)
        Me.TotHFHDTSS.TabIndex = 8
        '
        'Dimtab
        '
        Me.Dimtab.Controls.Add(Me.DimensionGridView)
        Me.Dimtab.Location = New System.Drawing.Point(4, 22)
        Me.Dimtab.Name = "Dimtab"
        Me.Dimtab.Size = New System.Drawing.Size(792, 474)
        Me.Dimtab.TabIndex = 3
        Me.Dimtab.Text = "Dimensions"
        '
        'DimensionGridView
        '
        Me.DimensionGridView.AllowUserToAddRows = False
        Me.DimensionGridView.AllowUserToDeleteRows = False
        Me.DimensionGridView.AutoGenerateColumns = False
        Me.DimensionGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ModelDataGridViewTextBoxColumn1, Me.DiamDataGridViewTextBoxColumn, Me.DepthDataGridViewTextBoxColumn, Me.OilDataGridViewTextBoxColumn, Me.SedimentDataGridViewTextBoxColumn, Me.TotalVolumeDataGridViewTextBoxColumn})
        Me.DimensionGridView.DataMember = "Dimtable"
        Me.DimensionGridView.DataSource = Me.Dimdata
        Me.DimensionGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DimensionGridView.Name = "DimensionGridView"
        Me.DimensionGridView.ReadOnly = True
        Me.DimensionGridView.TabIndex = 0
        '
        'ModelDataGridViewTextBoxColumn1
        '
        Me.ModelDataGridViewTextBoxColumn1.DataPropertyName = "Model"
        Me.ModelDataGridViewTextBoxColumn1.HeaderText = "Model"
        Me.ModelDataGridViewTextBoxColumn1.Name = "ModelDataGridViewTextBoxColumn1"
        '
        'DiamDataGridViewTextBoxColumn
        '
        Me.DiamDataGridViewTextBoxColumn.DataPropertyName = "Diameter"
        Me.DiamDataGridViewTextBoxColumn.Name = "DiamDataGridViewTextBoxColumn"
        '
        'DepthDataGridViewTextBoxColumn
        '
        Me.DepthDataGridViewTextBoxColumn.DataPropertyName = "Depth"
        Me.DepthDataGridViewTextBoxColumn.Name = "DepthDataGridViewTextBoxColumn"
        '
        'OilDataGridViewTextBoxColumn
        '
        Me.OilDataGridViewTextBoxColumn.DataPropertyName = "Floatables"
        Me.OilDataGridViewTextBoxColumn.Name = "OilDataGridViewTextBoxColumn"
        '
        'SedimentDataGridViewTextBoxColumn
        '
        Me.SedimentDataGridViewTextBoxColumn.DataPropertyName = "Sediment"
        Me.SedimentDataGridViewTextBoxColumn.Name = "SedimentDataGridViewTextBoxColumn"
        '
        'TotalVolumeDataGridViewTextBoxColumn
        '
        Me.TotalVolumeDataGridViewTextBoxColumn.DataPropertyName = "Total"
        Me.TotalVolumeDataGridViewTextBoxColumn.Name = "TotalVolumeDataGridViewTextBoxColumn"
        '
        'Dimdata
        '
        Me.Dimdata.DataSetName = "Dimdata"
        Me.Dimdata.Tables.AddRange(New System.Data.DataTable() {Me.Dimtable})
        '
        'Dimtable
        '
        Me.Dimtable.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn19, Me.DataColumn20, Me.DataColumn21, Me.DataColumn22, Me.DataColumn23, Me.DataColumn24})
        Me.Dimtable.TableName = "Dimtable"
        '
        'DataColumn19
        '
        Me.DataColumn19.ColumnName = "Model"
        '
        'DataColumn20
        '
        Me.DataColumn20.ColumnName = "Diameter"
        '
        'DataColumn21
        '
        Me.DataColumn21.ColumnName = "Depth"
        '
        'DataColumn22
        '
        Me.DataColumn22.ColumnName = "Floatables"
        '
        'DataColumn23
        '
        Me.DataColumn23.ColumnName = "Sediment"
        '
        'DataColumn24
        '
        Me.DataColumn24.ColumnName = "Total"
        '
        'CADTab
        '
        Me.CADTab.Controls.Add(Me.PictureBoxcad)
        Me.CADTab.Location = New System.Drawing.Point(4, 22)
        Me.CADTab.Name = "CADTab"
        Me.CADTab.Size = New System.Drawing.Size(792, 474)
        Me.CADTab.TabIndex = 4
        Me.CADTab.Text = "Drawing"
        '
        'PictureBoxcad
        '
        Me.PictureBoxcad.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBoxcad.Name = "PictureBoxcad"
        Me.PictureBoxcad.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBoxcad.TabIndex = 0
        Me.PictureBoxcad.TabStop = False
        '
        'Lblnote
        '
        Me.Lblnote.ForeColor = System.Drawing.Color.Black
        Me.Lblnote.Location = New System.Drawing.Point(12, 558)
        Me.Lblnote.Name = "Lblnote"
        Me.Lblnote.Size = New System.Drawing.Size(776, 36)
        Me.Lblnote.TabIndex = 3
        Me.Lblnote.Text = "Note: Results vary significantly based on particle size distribution"
        '
        'Ixralia
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.Lblnote)
        Me.Controls.Add(Me.Maintab)
        Me.Controls.Add(Me.IconsToolstrip)
        Me.Controls.Add(Me.Menustrip1)
        Me.MainMenuStrip = Me.Menustrip1
        Me.Name = "Ixralia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ixralia Sizing Program"
        Me.Menustrip1.ResumeLayout(False)
        Me.Menustrip1.PerformLayout()
        Me.IconsToolstrip.ResumeLayout(False)
        Me.IconsToolstrip.PerformLayout()
        Me.Maintab.ResumeLayout(False)
        Me.Generaltab.ResumeLayout(False)
        Me.Generaltab.PerformLayout()
        Me.GroupBoxunits.ResumeLayout(False)
        Me.Pipebox.ResumeLayout(False)
        Me.Pipebox.PerformLayout()
        Me.Areatab.ResumeLayout(False)
        Me.Areatab.PerformLayout()
        Me.Othertab.ResumeLayout(False)
        Me.PickUnitBox.ResumeLayout(False)
        Me.HDplus.ResumeLayout(False)
        Me.Scalebox.ResumeLayout(False)
        Me.Finesbox.ResumeLayout(False)
        Me.Filterbox.ResumeLayout(False)
        Me.Filterbox.PerformLayout()
        Me.HFHDBox.ResumeLayout(False)
        Me.Dimtab.ResumeLayout(False)
        CType(Me.DimensionGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dimtable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CADTab.ResumeLayout(False)
        CType(Me.PictureBoxcad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
