Option Strict Off
Imports System.Math
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.ComponentModel
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic
Imports ActiveLock3_6Net.ActiveLock3_6Net.ActiveLock
Imports System.Data.SqlClient
Imports System.Security.AccessControl
Imports System
Imports VB = Microsoft.VisualBasic
Imports SMDILib
Imports System.Windows.Forms
Imports System.Data
Imports System.Windows.Forms.DataVisualization
Imports System.Windows.Forms.DataVisualization.Charting
Imports System.Security.Permissions
Imports System.Threading.Thread
Imports System.Drawing.Printing
Imports System.Runtime.Serialization.Formatters.Binary
Imports AxWMPLib
Imports System.Media
Imports ActiveLock3_6Net
Imports System.Data.DataRowExtensions

Partial Public Class Ixralia

    Inherits System.Windows.Forms.Form

    Private Sub Ixralia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Changeunits()
        Txttitle1.Text = Title1
        Txttitle2.Text = Title2
        Listmodels()
    End Sub

    Private Sub Listmodels()
        ModelList.Items.Clear()
        For imod As Integer = 1 To Nmodel
            ModelList.Items.Add(Model(imod))
        Next
    End Sub

    Private Sub Inerror(ByVal arg As String)
        MessageBox.Show("The value entered for " & arg & " is not a valid number", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' An input changed, so the size chosen for the old inputs no longer stands.
    ''' </summary>
    Private Sub Sizeclr()
        RecSize = 0
        HDModel1.Text = ""
        ModelList.ClearSelected()
        Lblnote.ForeColor = Color.Black
        Lblnote.Text = "Note: Results vary significantly based on particle size distribution"
    End Sub

    ''' <summary>
    ''' Units converts the stored values when the unit system changed; this shows them.
    ''' </summary>
    Private Sub Changeunits()
        Units()
        Txtslope.Text = Slope
        Txtimpn.Text = WatershedVars(5)
        Txtpervn.Text = WatershedVars(6)
        Txtimpdep.Text = WatershedVars(7)
        Txtpervdep.Text = WatershedVars(8)
        Txtmaxinf.Text = WatershedVars(9)
        Txtmininf.Text = WatershedVars(10)
        Txtinfdecay.Text = WatershedVars(11)
        Txtinfregen.Text = WatershedVars(12)
        Txtmaint.Text = Imaint
        Txtdinpipe.Text = Dinpipe
        Peaktxt.Text = QUS / IIf(Metric = 1, 35.315, 1)
        Lblimpdep.Text = "Impervious Depression Storage" & Depunit
        Lblpervdep.Text = "Pervious Depression Storage" & Depunit
        Lblpipe.Text = "Pipe Diameter" & Depunit
        Lblmaxinf.Text = "Maximum Infiltration Rate" & Intunit
        Lblmininf.Text = "Minimum Infiltration Rate" & Intunit
        Lblpeak.Text = "Design Peak Flow" & Flowunit
        DiamDataGridViewTextBoxColumn.HeaderText = "Diameter" & Widunit
        DepthDataGridViewTextBoxColumn.HeaderText = "Depth" & Widunit
        OilDataGridViewTextBoxColumn.HeaderText = "Floatables" & Gallunit
        SedimentDataGridViewTextBoxColumn.HeaderText = "Sediment" & Storunit
        ' The total is in gallons in US units but in m3 in metric, as Baffledef and Units keep it.
        TotalVolumeDataGridViewTextBoxColumn.HeaderText = "Total" & IIf(Metric = 1, Storunit, Gallunit)
        ChkUS.Checked = (Metric = 0)
        Chkmetric.Checked = (Metric = 1)
        Depchange()
    End Sub

    Private Sub ChkUS_CheckedChanged(sender As Object, e As EventArgs) Handles ChkUS.CheckedChanged
        Setunits(IIf(ChkUS.Checked, 0, 1))
    End Sub

    Private Sub Chkmetric_CheckedChanged(sender As Object, e As EventArgs) Handles Chkmetric.CheckedChanged
        Setunits(IIf(Chkmetric.Checked, 1, 0))
    End Sub

    Private Sub Setunits(ByVal units As Integer)
        ' The values are converted only when the unit system really changes; Changeunits sets
        ' both boxes, whose handlers then find nothing left to do.
        If units = LMetric Then Return
        Metric = units
        Changeunits()
        Listmodels()
    End Sub

    Private Sub Txtdinpipe_TextChanged(sender As Object, e As EventArgs) Handles Txtdinpipe.TextChanged
        Inputsub(Txtdinpipe.Text, Dinpipe, "Pipe Diameter")
        ' Units takes 25 mm to the inch for pipes.
        If Metric = 0 Then
            Dpipeft = Dinpipe / 12
        Else
            Dpipeft = Dinpipe / 25 / 12
        End If
        Qcheck()
    End Sub

    Private Sub Txtpslope_TextChanged(sender As Object, e As EventArgs) Handles Txtpslope.TextChanged
        Inputsub(Txtpslope.Text, PSlope, "Pipe Slope")
        Qcheck()
    End Sub

    Private Sub Peaktxt_TextChanged(sender As Object, e As EventArgs) Handles Peaktxt.TextChanged
        ' QUS is kept in cfs in both systems; a metric entry is in m3/s.
        Dim Qconv As Single = IIf(Metric = 1, 35.315, 1)
        Dim Qshown As Single = QUS / Qconv
        Inputsub(Peaktxt.Text, Qshown, "Design Peak Flow")
        QUS = Qshown * Qconv
    End Sub

    Private Sub ModelList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ModelList.SelectedIndexChanged
        If ModelList.SelectedIndex < 0 Then Return
        RecSize = ModelList.SelectedIndex + 1
        HDModel1.Text = ModelList.Text
        Fillbox()
        HDinsert = 0
        If CustInsbox.Checked Then
            ' Unchecking runs the size checks for the unit's own size.
            CustInsbox.Checked = False
        Else
            Resizeinsert()
        End If
    End Sub

    Private Sub Insertbox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Insertbox.SelectedIndexChanged
        If Insertbox.SelectedIndex < 0 Then Return
        Custinsert = Insertbox.Text
        Insertchg()
        If HDinsert <> 9 Then Resizeinsert()
    End Sub

    Private Sub HydError()
        MessageBox.Show("The chosen insert does not fit this unit. It must be the unit's own size or the next size up or down.", "Insert Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Head over each model's weir at the design flow, by Q = 3.33 x L x H^1.5, in inches (mm in
    ''' metric). Example: weir 2.5 ft and 11.3 cfs give 1.226 ft, 14.7 in.
    ''' </summary>
    Private Sub HDHL()
        Dim Q As Single
        If QUS > 0 Then
            Q = QUS
        Else
            Q = Qful
        End If
        For imod As Integer = 1 To Nmodel
            HDhdloss(imod) = (Q / (3.33 * HDweir(imod))) ^ (2 / 3) * 12
            If Metric = 1 Then HDhdloss(imod) = HDhdloss(imod) * 25.4
        Next
        If RecSize > 0 Then HLPeak = HDhdloss(RecSize)
    End Sub

    ''' <summary>
    ''' Drawing 1 is the filter unit alone, 2 the filter with its HD pre-treatment.
    ''' </summary>
    Private Sub PicFile(ByVal n As Integer)
        PictureBoxcad.Image = Image.FromFile(IO.Path.Combine(Apppath, "Drawings", "Drawing" & n & ".png"))
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        formab.ShowDialog()
    End Sub

End Class
