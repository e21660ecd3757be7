' Recomputes each model tank's area, volumes, sediment depth and floatables volume into shared
' 1-based arrays, and lists the results in Dimtable. It also keeps site and watershed fields in
' step with their text boxes. Depchange loops over models 1 to Nmodel, picks the formulas by the
' Product code and the Metric flag, and adds one formatted row per model. Most text handlers route
' through Inputsub, which writes the parsed value into the field passed ByRef and calls Sizeclr
' whenever a value actually changes.
Partial Public Class Ixralia
    Inherits System.Windows.Forms.Form

    'CHANGE CONCRETE TANK PHYSICAL PARAMETERS

    Private Sub Depchange()
        ' Clearing first means each call rebuilds the grid from scratch, with one row per model
        ' index from 1 to Nmodel.
        Dimtable.Clear()
        Dim dimrow As DataRow

        For icnt = 1 To Nmodel
            ' Circle area with pi taken as 3.1416; for example, diam 6 gives 3.1416 * 9 = 28.27.
            Atank(icnt) = 3.1416 * (diam(icnt) / 2.0F) ^ 2
            TankVolumes(icnt) = 3.1416 * (diam(icnt) / 2.0F) ^ 2 * DTanki(icnt)
            ' The 0.43 and 0.57 shares always add up to the whole of TankVolumes.
            TankVolumeFirst(icnt) = 0.43 * TankVolumes(icnt)
            TankVolumeSecond(icnt) = 0.57 * TankVolumes(icnt)

            ' A Product other than HG, HS or HD leaves Seddep and Floatvol holding whatever values
            ' they had before.
            Select Case Product
                Case "HG"
                    ' OutletBoxHeight changes only when Dinpipe is positive; otherwise the earlier
                    ' value for that model is used.
                    If Dinpipe > 0.0F Then
                        If Metric = 0 Then
                            OutletBoxHeight(icnt) = Dinpipe - 1.0F
                        Else
                            OutletBoxHeight(icnt) = Dinpipe - 25.0F
                        End If
                    End If

                    If Metric = 0 Then
                        ' Depth in feet is turned into inches, the inch heights are taken off, and
                        ' the result goes back to feet; for example, DTanki 8, HeightGrade 20 and
                        ' OutletBoxHeight 11 give (96 - 20 - 11) / 12 = 5.42.
                        Seddep(icnt) = (DTanki(icnt) * 12.0F - HeightGrade(icnt) - OutletBoxHeight(icnt)) / 12.0
                        ' 7.48 turns cubic feet into US gallons.
                        Floatvol(icnt) = (HeightGrade(icnt) / 12.0F * Atank(icnt)) * 0.78 * 7.48
                    Else
                        Seddep(icnt) = (DTanki(icnt) * 1000.0F - HeightGrade(icnt) - OutletBoxHeight(icnt)) / 1000.0
                        Floatvol(icnt) = (HeightGrade(icnt) * 0.78) * Atank(icnt)
                    End If
                Case "HS"
                    If Metric = 0 Then
                        ' Preoil sets how much of Pretreath comes off the sediment depth (1 the
                        ' whole, 2 three quarters, 0 half). It also sets its floatables weight
                        ' (0.75, 0.375, 0.25). Any other value leaves the previous results in
                        ' place.
                        Select Case Preoil
                            Case 1      'Choice is to treat HS as a pumping station, use pretreatment dimensions
                                Seddep(icnt) = (DTanki(icnt) * 12.0F - HeightGrade(icnt) - Pretreath(icnt) - Outh(icnt)) / 12.0
                                Floatvol(icnt) = ((HeightGrade(icnt) * 0.95 + Pretreath(icnt) * 0.75 + Outh(icnt) / 4.0) / 12.0) * Atank(icnt) * 7.48
                            Case 0
                                Seddep(icnt) = (DTanki(icnt) * 12.0F - HeightGrade(icnt) - Pretreath(icnt) * 0.5 - Outh(icnt)) / 12.0
                                Floatvol(icnt) = ((HeightGrade(icnt) * 0.95 + (Outh(icnt) + Pretreath(icnt)) / 4.0) / 12.0) * Atank(icnt) * 7.48
                            Case 2
                                Seddep(icnt) = (DTanki(icnt) * 12.0F - HeightGrade(icnt) - 0.75 * Pretreath(icnt) - Outh(icnt)) / 12.0
                                Floatvol(icnt) = ((HeightGrade(icnt) * 0.95 + 0.375 * Pretreath(icnt) + Outh(icnt) / 4.0) / 12.0) * Atank(icnt) * 7.48

                        End Select
                    Else
                        Select Case Preoil
                            Case 1      'Choice is to treat HS as a pumping station, use pretreatment dimensions
                                ' In metric, HeightGrade is taken with the 1000 factor while
                                ' Pretreath and Outh are multiplied by 25.4, so those two fields
                                ' stay in inches.
                                Seddep(icnt) = (DTanki(icnt) * 1000.0F - HeightGrade(icnt) - Pretreath(icnt) * 25.4 - Outh(icnt) * 25.4) / 1000.0
                                Floatvol(icnt) = (HeightGrade(icnt) * 0.95 + Pretreath(icnt) * 25.4 * 0.75 + Outh(icnt) * 25.4 / 4.0) * Atank(icnt)
                            Case 0
                                Seddep(icnt) = (DTanki(icnt) * 1000.0F - HeightGrade(icnt) - Pretreath(icnt) * 25.4 * 0.5 - Outh(icnt) * 25.4) / 1000.0
                                Floatvol(icnt) = (HeightGrade(icnt) * 0.95 + (Outh(icnt) + Pretreath(icnt)) * 25.4 / 4.0) * Atank(icnt)
                            Case 2
                                Seddep(icnt) = (DTanki(icnt) * 1000.0F - HeightGrade(icnt) - 0.75 * Pretreath(icnt) * 25.4 - Outh(icnt) * 25.4) / 1000.0
                                Floatvol(icnt) = (HeightGrade(icnt) * 0.95 + 0.375 * Pretreath(icnt) * 25.4 + Outh(icnt) * 25.4 / 4.0) * Atank(icnt)
                        End Select
                    End If

                Case "HD"
                    If Metric = 0 Then
                        ' For HD, OutletBoxWidth, not the height, is subtracted. Floatables count
                        ' only the area outside HoodA.
                        Seddep(icnt) = (DTanki(icnt) * 12.0F - HeightGrade(icnt) - OutletBoxWidth(icnt)) / 12.0
                        Floatvol(icnt) = (Atank(icnt) - HoodA(icnt)) * HeightGrade(icnt) / 12.0 * 7.48
                    Else
                        Seddep(icnt) = (DTanki(icnt) * 1000.0F - HeightGrade(icnt) - OutletBoxWidth(icnt)) / 1000.0
                        ' 0.09290304 turns square feet into square metres, so HoodA stays in
                        ' square feet even in metric mode.
                        Floatvol(icnt) = (Atank(icnt) - HoodA(icnt) * 0.09290304) * HeightGrade(icnt)
                    End If
            End Select


            'common code
            If Metric = 0 Then
                Totvol(icnt) = Atank(icnt) * DTanki(icnt) * Lconv * 7.4805
                ' 0.3048 turns feet into metres, so Sedmax is in metres in both branches.
                Sedmax(icnt) = Seddep(icnt) * 0.3048
            Else
                Totvol(icnt) = Atank(icnt) * DTanki(icnt)
                Sedmax(icnt) = Seddep(icnt)
            End If
            Sedvol(icnt) = Atank(icnt) * Seddep(icnt)

            ' Seddep goes negative when the fittings are deeper than the tank, so a negative
            ' volume is clamped to zero.
            If Sedvol(icnt) <= 0.0F Then
                Sedvol(icnt) = 0.0F
            End If

            If Totvol(icnt) <= 0.0F Then
                Totvol(icnt) = 0.0F
            End If

            dimrow = Dimtable.NewRow

            ' With no columns defined, no row is added. Filling the row needs at least six
            ' columns.
            If Dimtable.Columns.Count > 0 Then
                dimrow(0) = Model(icnt)
                dimrow(1) = Format(diam(icnt), "##.##")
                dimrow(2) = Format(DTanki(icnt), "##.##")
                dimrow(3) = Format(Floatvol(icnt), "####")
                ' Zero is written as "0" because the "####" pattern turns zero into an empty
                ' string.
                If Sedvol(icnt) = 0.0F Then
                    dimrow(4) = "0"
                ElseIf Metric = 0 Then
                    dimrow(4) = Format(Sedvol(icnt), "####")
                Else
                    dimrow(4) = Format(Sedvol(icnt), "###.#")
                End If

                If Metric = 0 Then
                    dimrow(5) = Format(Totvol(icnt), "#####")
                Else
                    dimrow(5) = Format(Totvol(icnt), "####.#")
                End If

                Dimtable.Rows.Add(dimrow)

            End If
            ' This refresh runs once per model, inside the loop.
            DimensionGridView.Refresh()
        Next
    End Sub


    Private Sub Buttsitereset_Click(sender As Object, e As EventArgs) Handles Buttsitereset.Click
        ' When Metric is 1, WatershedVars 7 to 10, HLAllow and the 12 EvaporationRates entries are
        ' multiplied by 25.4 after Sitedef runs. Changeunits is called last, so it sees the scaled
        ' values.
        Sitedef()
        If Metric = 1 Then
            WatershedVars(7) = WatershedVars(7) * 25.4
            WatershedVars(8) = WatershedVars(8) * 25.4
            WatershedVars(9) = WatershedVars(9) * 25.4
            WatershedVars(10) = WatershedVars(10) * 25.4
            HLAllow = HLAllow * 25.4
            For icnt = 1 To 12
                EvaporationRates(icnt) = EvaporationRates(icnt) * 25.4
            Next
        End If

        Changeunits()

    End Sub


    Private Sub Txtmaint_TextChanged(sender As Object, e As EventArgs) Handles Txtmaint.TextChanged
        Inputsub(Txtmaint.Text, Imaint, "Maintenance")
    End Sub

    Private Sub Txtimpn_TextChanged(sender As Object, e As EventArgs) Handles Txtimpn.TextChanged
        Inputsub(Txtimpn.Text, WatershedVars(5), "Impervious n")
    End Sub
    ''' <summary>
    ''' arg2 is ByRef, so the caller's field or array element is overwritten. A numeric arg1 is
    ''' converted when compared, and Sizeclr runs only if the value differs. Empty text or a lone
    ''' "." is accepted without changing arg2, which allows typing in progress. Any other
    ''' non-numeric text raises Inerror with the arg3 label.
    ''' </summary>
    Public Sub Inputsub(arg1 As String, ByRef arg2 As Single, arg3 As String)
        'validate input from existing textboxes
        If IsNumeric(arg1) Then
            If arg2 <> arg1 Then
                Sizeclr()
            End If
            arg2 = arg1
        ElseIf arg1 <> "" And arg1 <> "." Then
            Inerror(arg3)
        End If
    End Sub
    Private Sub Txtpervn_TextChanged(sender As Object, e As EventArgs) Handles Txtpervn.TextChanged
        Inputsub(Txtpervn.Text, WatershedVars(6), "Pervious n")
    End Sub

    Private Sub Txtimpdep_TextChanged(sender As Object, e As EventArgs) Handles Txtimpdep.TextChanged
        Inputsub(Txtimpdep.Text, WatershedVars(7), "Impervious Depression Storage")
    End Sub

    Private Sub Txtpervdep_TextChanged(sender As Object, e As EventArgs) Handles Txtpervdep.TextChanged
        Inputsub(Txtpervdep.Text, WatershedVars(8), "Pervious Depression Storage")
    End Sub

    Private Sub Txtmaxinf_TextChanged(sender As Object, e As EventArgs) Handles Txtmaxinf.TextChanged
        Inputsub(Txtmaxinf.Text, WatershedVars(9), "Maximum Infiltration Rate")
    End Sub
    Private Sub Txtmininf_TextChanged(sender As Object, e As EventArgs) Handles Txtmininf.TextChanged
        Inputsub(Txtmininf.Text, WatershedVars(10), "Minimum Infiltration Rate")
    End Sub

    Private Sub Txtinfdecay_TextChanged(sender As Object, e As EventArgs) Handles Txtinfdecay.TextChanged
        Inputsub(Txtinfdecay.Text, WatershedVars(11), "Infiltration Decay Rate")
    End Sub

    Private Sub Txtinfregen_TextChanged_1(sender As Object, e As EventArgs) Handles Txtinfregen.TextChanged
        Inputsub(Txtinfregen.Text, WatershedVars(12), "Infiltration Regeneration Rate")
    End Sub

    Private Sub Txtslope_TextChanged(sender As Object, e As EventArgs) Handles Txtslope.TextChanged
        Inputsub(Txtslope.Text, Slope, "Slope")
        ' This runs even when the text was rejected, and then uses the previous Slope. A percent
        ' becomes a fraction: 2 gives 0.02.
        WatershedVars(4) = Slope / 100.0
    End Sub

    Private Sub Txttitle1_TextChanged(sender As Object, e As EventArgs) Handles Txttitle1.TextChanged
        ' Titles are copied as typed, with no validation and no call to Sizeclr.
        Title1 = Txttitle1.Text
    End Sub

    Private Sub Txttitle2_TextChanged(sender As Object, e As EventArgs) Handles Txttitle2.TextChanged
        Title2 = Txttitle2.Text
    End Sub
End Class
