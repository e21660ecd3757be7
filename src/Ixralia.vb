Partial Public Class Ixralia

    Inherits System.Windows.Forms.Form

    Private Sub Inerror(ByVal arg As String)
        MessageBox.Show("The value entered for " & arg & " is not a valid number", "Input Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' An input changed, so the size chosen for the old inputs no longer stands.
    ''' </summary>
    Private Sub Sizeclr()
        RecSize = 0
        HDModel1.Text = ""
        ListBox2.ClearSelected()
        Lblnote.ForeColor = Color.Black
        Lblnote.Text = "Note: Results vary significantly based on particle size distribution"
    End Sub

    ''' <summary>
    ''' Units converts the stored values when the unit system changed; this shows them.
    ''' </summary>
    Private Sub Changeunits()
        Units()
        Txtslope.Text = Slope
        Txtimpn.Text = WashWeights(5)
        Txtpervn.Text = WashWeights(6)
        Txtimpdep.Text = WashWeights(7)
        Txtpervdep.Text = WashWeights(8)
        Txtmaxinf.Text = WashWeights(9)
        Txtmininf.Text = WashWeights(10)
        Txtinfdecay.Text = WashWeights(11)
        Txtinfregen.Text = WashWeights(12)
        Txtmaint.Text = Imaint
        Txtdinpipe.Text = Dinpipe
        Lblimpdep.Text = "Impervious Depression Storage" & Depunit
        Lblpervdep.Text = "Pervious Depression Storage" & Depunit
        Lblpipe.Text = "Pipe Diameter" & Depunit
        Lblmaxinf.Text = "Maximum Infiltration Rate" & Intunit
        Lblmininf.Text = "Minimum Infiltration Rate" & Intunit
        Label15.Text = "Maintenance Intensity" & Intunit
        Lblpeak.Text = "Design Peak Flow" & Flowunit
        DiamDataGridViewTextBoxColumn.HeaderText = "Diameter" & Widunit
        DepthDataGridViewTextBoxColumn.HeaderText = "Depth" & Widunit
        OilDataGridViewTextBoxColumn.HeaderText = "Floatables" & Gallunit
        SedimentDataGridViewTextBoxColumn.HeaderText = "Sediment" & Storunit
        TotalVolumeDataGridViewTextBoxColumn.HeaderText = "Total" & Gallunit
        ChkUS.Checked = (Metric = 0)
        Chkmetric.Checked = (Metric = 1)
        Depchange()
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
            ' Qcheck leaves Qful in cms when metric.
            Q = Qful * IIf(Metric = 1, 35.315, 1)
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
