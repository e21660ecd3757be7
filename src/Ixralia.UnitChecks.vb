' Works out which neighbouring HydroDome size a customer insert stands for, copies that size's
' hydraulic limits into the recommended model's slot, checks pipe diameter and flow against them,
' and shows the result on the form. The Flag array carries state between the steps: Flag(1) and
' Flag(3) hold the pipe-size message, Flag(2) and Flag(4) the flow warning, Flag(5) the HydroDome
' note and Flag(6) the inlet note. Resizeinsert must run Checkpipe, CheckHD and CheckFlag in that
' order, because each step reads flags the one before it wrote. Qcheck supplies the full-pipe flow
' that CheckHD falls back on when no design peak flow is given.
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting
Imports AxWMPLib
Imports ActiveLock3_6Net.NetConst
Imports ActiveLock3_6Net.NetEngine
Imports System.Security.Permissions


Partial Public Class Ixralia
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns the chosen insert into an offset from HDModel1 along the size order 3, 4, 5, 6, 7, 8,
    ''' 10, 12: -1 for one size smaller, 0 for the same size, 1 for one size larger. For example,
    ''' model "HD 8" with insert "HD 10" gives 1. HDinsert starts at 9 as a "no match" marker. If it
    ''' is still 9 after the case runs, the insert is reported through HydError and the box goes
    ''' back to the model's own size. If the model text matches no case, HDinsert stays 9 and no
    ''' error is raised.
    ''' </summary>
    Private Sub Insertchg()
        HDinsert = 9
        Select Case HDModel1.Text
            Case "HD 3"
                If Custinsert = "HD 3" Then HDinsert = 0
                If Custinsert = "HD 4" Then HDinsert = 1
                If HDinsert = 9 Then
                    HydError()
                    ' For HD 3, Fillbox puts the model itself at index 0, since no smaller size is
                    ' listed.
                    Insertbox.SelectedIndex = 0
                End If
            Case "HD 4"
                If Custinsert = "HD 3" Then HDinsert = -1
                If Custinsert = "HD 4" Then HDinsert = 0
                If Custinsert = "HD 5" Then HDinsert = 1
                If HDinsert = 9 Then
                    HydError()
                    ' For every other model, Fillbox puts the model itself at index 1, after the
                    ' smaller neighbour.
                    Insertbox.SelectedIndex = 1
                End If

            Case "HD 5"
                If Custinsert = "HD 4" Then HDinsert = -1
                If Custinsert = "HD 5" Then HDinsert = 0
                If Custinsert = "HD 6" Then HDinsert = 1
                If HDinsert = 9 Then
                    HydError()
                    Insertbox.SelectedIndex = 1
                End If

            Case "HD 6"
                If Custinsert = "HD 5" Then HDinsert = -1
                If Custinsert = "HD 6" Then HDinsert = 0
                If Custinsert = "HD 7" Then HDinsert = 1
                If HDinsert = 9 Then
                    HydError()
                    Insertbox.SelectedIndex = 1
                End If

            Case "HD 7"
                If Custinsert = "HD 6" Then HDinsert = -1
                If Custinsert = "HD 7" Then HDinsert = 0
                If Custinsert = "HD 8" Then HDinsert = 1
                If HDinsert = 9 Then
                    HydError()
                    Insertbox.SelectedIndex = 1
                End If

            Case "HD 8"
                If Custinsert = "HD 7" Then HDinsert = -1
                If Custinsert = "HD 8" Then HDinsert = 0
                If Custinsert = "HD 10" Then HDinsert = 1
                If HDinsert = 9 Then
                    HydError()
                    Insertbox.SelectedIndex = 1
                End If

            Case "HD 10"
                If Custinsert = "HD 8" Then HDinsert = -1
                If Custinsert = "HD 10" Then HDinsert = 0
                If Custinsert = "HD 12" Then HDinsert = 1
                If HDinsert = 9 Then
                    HydError()
                    Insertbox.SelectedIndex = 1
                End If

            Case "HD 12"
                If Custinsert = "HD 10" Then HDinsert = -1
                If Custinsert = "HD 12" Then HDinsert = 0
                If HDinsert = 9 Then
                    HydError()
                    Insertbox.SelectedIndex = 1
                End If
        End Select
    End Sub

    Private Sub Resizeinsert()
        ' A RecSize of zero or less means no model is recommended, so there is no array slot to
        ' resize or check.
        If RecSize <= 0 Then Return
        Baffledef()
        ' Converts tank size from ft to m, and drop, baffle, outlet box and height-to-grade values
        ' from in to mm, as Units does, e.g. 2 ft becomes 0.6096 m; the conversion runs after
        ' Baffledef on the values it leaves.
        If Metric = 1 Then
            For icnt = 1 To Nmodel
                DTanki(icnt) = DTanki(icnt) * 0.3048
                Drop(icnt) = Drop(icnt) * 25.4
                Bafflh(icnt) = Bafflh(icnt) * 25.4
                OutletBoxHeight(icnt) = OutletBoxHeight(icnt) * 25.4
                OutletBoxWidth(icnt) = OutletBoxWidth(icnt) * 25.4
                HeightGrade(icnt) = HeightGrade(icnt) * 25.4
            Next
        End If
        ' Overwrites the recommended slot with the entries of the neighbouring size, so the later
        ' checks that read index RecSize see the insert's limits. For example, RecSize 5 with
        ' HDinsert -1 copies entry 4. An offset of 0 copies a slot onto itself.
        HDweir(RecSize) = HDweir(RecSize + HDinsert)
        HoodA(RecSize) = HoodA(RecSize + HDinsert)
        Oarea(RecSize) = Oarea(RecSize + HDinsert)
        Outh(RecSize) = Outh(RecSize + HDinsert)
        Maxpipe(RecSize) = Maxpipe(RecSize + HDinsert)
        MaxHeadFlow(RecSize) = MaxHeadFlow(RecSize + HDinsert)

        ' Checkpipe must come first because CheckHD builds its combined message from Flag(1) and
        ' Flag(3), and CheckFlag then reads every flag.
        Checkpipe()
        CheckHD()
        CheckFlag()

    End Sub

    ''' <summary>
    ''' Sets Flag(1) to the full pipe-size error and Flag(3) to a short form when Dinpipe is over
    ''' the model's Maxpipe. Otherwise Flag(1) is "None", which the later steps treat as "no pipe
    ''' problem", and Flag(3) is empty.
    ''' </summary>
    Private Sub Checkpipe()
        If RecSize <= 0 Then Return
        If Metric = 0 Then
            If Dinpipe > Maxpipe(RecSize) Then
                Flag(1) = "The pipe diameter" + Format$(Dinpipe, " (### in) ") + "is too large for the " + Model(RecSize) + Format(Maxpipe(RecSize), " (Max = ### in)") + ". Please choose a larger size of " + Product + " (Other tab) or contact Ixralia at 800-555-0100"
                Flag(3) = "The pipe diameter of " + Format$(Dinpipe, "###") + " inches is too large for the " + Model(RecSize)
                MessageBox.Show(Flag(1), "Pipe Size Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Flag(1) = "None"
                Flag(3) = ""
            End If
        ElseIf Dinpipe / 25.0F > Maxpipe(RecSize) Then
            Flag(1) = "The pipe diameter" + Format$(Dinpipe, " (#### mm) ") + "is too large for the " + Model(RecSize) + Format(Maxpipe(RecSize) * 25, " (Max = #### mm)") + ". Please choose a larger size of " + Product + " (Other tab) or contact Ixralia at 800-555-0100"
            Flag(3) = "The pipe diameter of " + Format$(Dinpipe, "###") + " mm is too large for the " + Model(RecSize)
            MessageBox.Show(Flag(1), "Pipe Size Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Flag(1) = "None"
            Flag(3) = ""
        End If

    End Sub

    ''' <summary>
    ''' Runs only for HD. It uses the design peak flow QUS when one is given and the full-pipe flow
    ''' Qful otherwise, and warns when that flow is over MaxHeadFlow. Every branch past the RecSize
    ''' check leaves Flag(1) containing Flag(5), so after this Flag(1) is never "None".
    ''' </summary>
    Private Sub CheckHD()
        If Product <> "HD" Then Return
        Flag(5) = "If there is underground detention storage upstream of the HydroDome please contact Ixralia" +
            vbCrLf + "to ensure it has been modeled correctly."
        HDHL()
        ' Flag(5) and HDHL are set up before this return, so the note is ready even when no model
        ' is recommended.
        If RecSize <= 0 Then Return
        If QUS > 0.0F Then
            If MaxHeadFlow(RecSize) < QUS Then
                If Metric = 0 Then
                    Flag(2) = "Please call Ixralia regarding a flow of " + Format$(QUS, "###.#") + " cfs in the " + Model(RecSize) + " at 800-555-0100 or choose a larger size of HydroDome (Other tab)"
                    Flag(4) = "Please call Ixralia regarding a flow of " + Format$(QUS, "###.#") + " cfs in the " + Model(RecSize)
                    MessageBox.Show(Flag(2), "Pipe Flow Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    ' Flows are kept in cfs; dividing by 35.315 gives cms, so 10 cfs shows as
                    ' 0.28.
                    Flag(2) = "Please call Ixralia regarding a flow of " + Format$(QUS / 35.315, "##.##") + " cms in the " + Model(RecSize) + " at 800-555-0100 or choose a larger size of HydroDome (Other tab)"
                    Flag(4) = "Please call Ixralia regarding a flow of " + Format$(QUS / 35.315, "##.##") + " cms in the " + Model(RecSize)
                    MessageBox.Show(Flag(2), "Pipe Flow Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
                If Flag(1) <> "None" Then
                    ' When Checkpipe reported a pipe error, Flag(1) is rebuilt as the short pipe
                    ' message, then the short flow message, then the note.
                    Flag(1) = Flag(3) + vbCrLf + Flag(4) + vbCrLf + Flag(5)
                Else
                    Flag(1) = Flag(4) + vbCrLf + Flag(5)
                End If
            Else
                Flag(2) = ""
                Flag(4) = ""
                If Flag(1) <> "None" Then
                    Flag(1) = Flag(3) + vbCrLf & Flag(5)
                Else
                    Flag(1) = Flag(5)
                End If
            End If
        ElseIf MaxHeadFlow(RecSize) < Qful Then
            ' Set only on the full-pipe-flow warning; CheckFlag switches to Othertab only while
            ' ipage is 0.
            ipage = 1
            If Metric = 0 Then
                Flag(2) = "Please call Ixralia regarding a flow of " + Format$(Qful, "###.#") + " cfs (full pipe flow) in the " + Model(RecSize) + " at 800-555-0100, or enter a design peak flow, or choose a larger size of HD (Other tab)"
                Flag(4) = "Please call Ixralia regarding a flow of " + Format$(Qful, "###.#") + " cfs (full pipe flow) in the " + Model(RecSize)
                MessageBox.Show(Flag(2), "Pipe Flow Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else
                Flag(2) = "Please call Ixralia regarding a flow of " + Format$(Qful / 35.315, "##.##") + " cms (full pipe flow) in the " + Model(RecSize) + " at 800-555-0100, or enter a design peak flow, or choose a larger size of HD (Other tab)"
                Flag(4) = "Please call Ixralia regarding a flow of " + Format$(Qful / 35.315, "##.##") + " cms (full pipe flow) in the " + Model(RecSize)
                MessageBox.Show(Flag(2), "Pipe Flow Warning", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            If Flag(1) <> "None" Then
                Flag(1) = Flag(3) + vbCrLf + Flag(4) + vbCrLf + Flag(5)
            Else
                Flag(1) = Flag(4) + vbCrLf + Flag(5)
            End If
        Else
            Flag(2) = ""
            Flag(4) = ""
            If Flag(1) <> "None" Then
                Flag(1) = Flag(3) + vbCrLf & Flag(5)
            Else
                Flag(1) = Flag(5)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows a red message only for a real problem: a pipe error or a flow warning. Flag(1) equal
    ''' to Flag(5) means CheckHD added just the note, so that case keeps the black default text.
    ''' </summary>
    Private Sub CheckFlag()
        If (Flag(1) <> "None" And Flag(1) <> Flag(5)) Or Flag(2) <> "" Then
            Lblnote.ForeColor = Color.Red

            ' Flag(3) is set only for a pipe size error; CheckHD folds a flow warning into Flag(1)
            ' as well, so Flag(1) alone can't tell the two apart.
            If Flag(3) <> "" Then
                If Flag(2) <> "" Then
                    Lblnote.Text = Flag(3) + vbCrLf + vbCrLf + Flag(4)
                Else
                    Lblnote.Text = Flag(3)
                End If

            Else
                ' When this line runs, the condition can only have passed through Flag(2), so
                ' Flag(4) holds the short flow text.
                Lblnote.Text = Flag(4)
            End If
        Else
            Lblnote.ForeColor = Color.Black
            Lblnote.Text = "Note: Results vary significantly based on particle size distribution"
        End If
        ' Moves to Othertab only for a pipe-size problem with no flow warning, where choosing a
        ' larger size is the suggested remedy.
        If Flag(1) <> "None" And Flag(1) <> Flag(5) And Flag(2) = "" Then
            If ipage = 0 Then Maintab.SelectedTab = Othertab
        End If

    End Sub
    ''' <summary>
    ''' Lists the model and its neighbours, the same sets that Insertchg accepts. The list order
    ''' fixes the indexes that Insertchg resets to.
    ''' </summary>
    Private Sub Fillbox()
        Insertbox.Items.Clear()
        Select Case HDModel1.Text
            Case "HD 3"
                Insertbox.Items.Add("HD 3")
                Insertbox.Items.Add("HD 4")

            Case "HD 4"
                Insertbox.Items.Add("HD 3")
                Insertbox.Items.Add("HD 4")
                Insertbox.Items.Add("HD 5")

            Case "HD 5"
                Insertbox.Items.Add("HD 4")
                Insertbox.Items.Add("HD 5")
                Insertbox.Items.Add("HD 6")

            Case "HD 6"
                Insertbox.Items.Add("HD 5")
                Insertbox.Items.Add("HD 6")
                Insertbox.Items.Add("HD 7")

            Case "HD 7"
                Insertbox.Items.Add("HD 6")
                Insertbox.Items.Add("HD 7")
                Insertbox.Items.Add("HD 8")

            Case "HD 8"
                Insertbox.Items.Add("HD 7")
                Insertbox.Items.Add("HD 8")
                Insertbox.Items.Add("HD 10")

            Case "HD 10"
                Insertbox.Items.Add("HD 8")
                Insertbox.Items.Add("HD 10")
                Insertbox.Items.Add("HD 12")

            Case "HD 12"
                Insertbox.Items.Add("HD 10")
                Insertbox.Items.Add("HD 12")
        End Select
    End Sub

    Private Sub CustInsbox_CheckedChanged(sender As Object, e As EventArgs) Handles CustInsbox.CheckedChanged
        ' Unchecking sets the offset back to 0 and reruns Resizeinsert, so sizing and all checks
        ' run again without an insert. Checking only shows the controls.
        If Not CustInsbox.Checked Then
            Insertlbl.Visible = False
            Insertbox.Visible = False
            HDinsert = 0
            Resizeinsert()
        Else
            Insertlbl.Visible = True
            Insertbox.Visible = True
        End If

    End Sub

    Private Sub ChkInlets_CheckedChanged(sender As Object, e As EventArgs) Handles ChkInlets.CheckedChanged
        If ChkInlets.Checked Then
            If Product = "HG" Then
                MessageBox.Show("Hydroguard is designed for a single inlet pipe. HydroStorm and HydroDome are better options for multiple inlet pipes.", "Recommend Using HydroStorm or HydroDome", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Only HG records the inlet note when the box is checked. Unchecking clears
                ' Flag(6) for every product.
                Flag(6) = "Hydroguard is designed for a single inlet pipe." + vbCrLf + "HydroStorm and HydroDome are better options for multiple inlet pipes."
            End If
        Else
            Flag(6) = "None"
        End If
    End Sub

    Private Sub ToolStripMinimize_Click(sender As Object, e As EventArgs) Handles ToolStripMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub


    ''' <summary>
    ''' Both branches first clear the two flow text boxes. Checking switches to HD pre-sizing: it
    ''' fills the size list, sets Istyle to 5, and turns on the log-regression and PSA distribution
    ''' defaults. Unchecking falls back to Istyle 4 only when the product is HF.
    ''' </summary>
    Private Sub HDPreCheck_CheckedChanged(sender As Object, e As EventArgs) Handles HDPreCheck.CheckedChanged
        TsTextBox.Text = Nothing
        HFFlowtxt.Text = Nothing
        If HDPreCheck.Checked Then
            HDSizelbl.Visible = True    'Activate HD size combobox
            PreHD()
            HDPreCombo.Visible = True
            Istyle = 5
            Scalebox.Visible = True
            Finesbox.Visible = True
            Regresschk.Checked = True   'Log Reg dist default
            SAchkbox.Checked = True     'PSA distribution default
            HSLabbox.Visible = True
            PicFile(2)
        Else
            HFHDBox.Visible = False
            HDSizelbl.Visible = False   'Deactivate HD size combobox
            HDPreCombo.Visible = False
            HSLabbox.Visible = False
            If Product = "HF" Then      'Default to HF design mode
                Istyle = 4
                Scalebox.Visible = False
                Finesbox.Visible = False
            End If
            PicFile(1)
        End If

    End Sub

    ''' <summary>
    ''' The metric list leaves out HD 3 and HD 7. ResetText clears the shown text so no earlier
    ''' choice remains after the refill.
    ''' </summary>
    Sub PreHD()
        HDPreCombo.Items.Clear()
        If Metric = 0 Then
            HDPreCombo.Items.Add("HD 3")
            HDPreCombo.Items.Add("HD 4")
            HDPreCombo.Items.Add("HD 5")
            HDPreCombo.Items.Add("HD 6")
            HDPreCombo.Items.Add("HD 7")
            HDPreCombo.Items.Add("HD 8")
            HDPreCombo.Items.Add("HD 10")
            HDPreCombo.Items.Add("HD 12")
        Else
            HDPreCombo.Items.Add("HD 4")
            HDPreCombo.Items.Add("HD 5")
            HDPreCombo.Items.Add("HD 6")
            HDPreCombo.Items.Add("HD 8")
            HDPreCombo.Items.Add("HD 10")
            HDPreCombo.Items.Add("HD 12")
        End If
        HDPreCombo.ResetText()
    End Sub

    Private Sub HDPreCombo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles HDPreCombo.SelectedIndexChanged
        ' Stores the chosen size for later HD pre-sizing.
        PreHDModel = HDPreCombo.SelectedItem.ToString
    End Sub
    ''' <summary>
    ''' Index 1 of Flowtrt and TSSrem holds the HydroFilter results and index 2 the HydroDome
    ''' results. The total labels add the two percentages.
    ''' </summary>
    Sub HFHDFill()
        HFlbl.Text = "HydroFilter " + Model1
        HDlbl.Text = "HydroDome " + Model2
        HFQ.Text = Format(Flowtrt(1), "###") & " % Flow Treated"  'Update labels
        HFTSS.Text = Format(TSSrem(1), "###") & " % TSS Removal" 'Update labels
        HDQ.Text = Format(Flowtrt(2), "###") & " % Flow Treated"  'Update labels
        HDTSS.Text = Format(TSSrem(2), "###") & " % TSS Removal" 'Update labels
        TotHFHDQ.Text = Format(Flowtrt(1) + Flowtrt(2), "###") & " % Flow Treated"  'Update labels
        TotHFHDTSS.Text = Format(TSSrem(1) + TSSrem(2), "###") & " % TSS Removal" 'Update labels
    End Sub

    ''' <summary>
    ''' Manning's equation for a full circular pipe, in US units. The hydraulic radius is D/4 and
    ''' the slope is entered as a percent. For example, D = 2 ft, n = 0.013 and 1 % slope give 114.3
    ''' × 0.630 × 0.1 ≈ 7.2 ft/s. Multiplied by an area of 3.14 ft², that is about 22.6 cfs. CheckHD
    ''' reads Qful, so this must run first.
    ''' </summary>
    Sub Qcheck()
        Dim amn As Double
        amn = 1.486 / pipen * (Dpipeft / 4) ^ (2 / 3) * (PSlope / 100) ^ 0.5
        Qful = 3.14159 * (Dpipeft / 2) ^ 2 * amn
    End Sub

End Class
