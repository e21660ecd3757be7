''' <summary>
''' One test a job, run in the order written. Each builds the forms the way Main does after the
''' licence check.
''' </summary>
Public Class Tests

    ''' <summary>
    ''' Reads only what Runner recorded while Main ran inside Ixralia.exe before any test. It calls
    ''' no Boot, because Boot clears Boxes and would lose the start's message box.
    ''' </summary>
    Public Shared Sub Start_ShowsSplashRefusesLicenceAndAsksForRegistration()
        Eq("Ixralia Sizing Program|Version 5.8|Copyright Ixralia, LLC, 2023", SplashText)
        Eq("Unregistered Software: This Program must be registered before you can use it", Boxes(0))
        Eq(Hydrolock.InstallationCode, RegisterCode)
        Check(RegisterCode <> "", "the registration form shows an installation code")
        ' reglock holds the unlock code that Watch.Unlock typed into the registration dialog
        ' before clicking its unlock button.
        Eq("TEST-UNLOCK-CODE", reglock)
        ' The start ended on the text thrown by the stub's Register, so Main got as far as
        ' submitting the unlock code before it stopped.
        Eq("The licence key is not valid.", AppDomain.CurrentDomain.GetData("boot"))
    End Sub

    ''' <summary>
    ''' These values pass every check of the registration button, as the complete-form test shows.
    ''' The other tests spoil one field after calling this.
    ''' </summary>
    Private Shared Sub Fill(reg As register)
        reg.Txtfirst.Text = "Jane"
        reg.txtlast.Text = "Doe"
        reg.txtphone.Text = "5550100123"
        reg.FaxBox.Text = "5550100124"
        reg.txtemail.Text = "jane@example.com"
        reg.txtaddress.Text = "1 Main St"
        reg.txtcity.Text = "Springfield"
        reg.txtstate.Text = "IL"
        reg.ZipBox.Text = "62701"
    End Sub

    Public Shared Sub Registration_RefusesShortFieldsAndTheLastFailingCheckWins()
        Boot()
        Using reg As New register()
            reg.Show()
            ' With every field empty only one box appears, and it names the zip code. So each
            ' click shows just the message of the last check that fails.
            reg.regbutt.PerformClick()
            Fill(reg)
            ' Only the first name fails now, so its message is the one shown.
            reg.Txtfirst.Text = "J"
            reg.regbutt.PerformClick()
            Fill(reg)
            reg.Txtfirst.Text = "J"
            ' The first name and this e-mail both fail, yet only the e-mail message shows. So the
            ' e-mail check runs after the first-name check.
            reg.txtemail.Text = "j@x.io"
            reg.regbutt.PerformClick()
        End Using
        ' Boxes outlives the disposed form. Each of the three clicks added exactly one entry, in
        ' click order.
        Eq("Invalid Information: Invalid Zip/Postal Code", Boxes(0))
        Eq("Invalid Information: Invalid First Name", Boxes(1))
        Eq("Invalid Information: Invalid E-mail address", Boxes(2))
    End Sub

    Public Shared Sub Registration_CompleteFormFallsBackToPrintAndFaxWhenNoMailProgramOpens()
        Boot()
        Using reg As New register()
            reg.Show()
            Fill(reg)
            reg.regbutt.PerformClick()
        End Using
        ' reguser is the first and last name joined by a space. The single box reports that the
        ' e-mail send failed and offers print and fax instead.
        Eq("Jane Doe", reguser)
        Eq(1, Boxes.Count)
        Check(Boxes(0).StartsWith("E-Mail Failed to Send: ") AndAlso Boxes(0).EndsWith(" -  Print and Fax Registration Instead"), Boxes(0))
    End Sub

    Public Shared Sub Registration_PrintsTheFormToThePdfPrinter()
        Boot()
        ' Counts the PDFs already in the user's PDF folder, so that only a file added by this
        ' print counts. The folder is created first so that GetFiles cannot fail on a missing
        ' path.
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        IO.Directory.CreateDirectory(folder)
        Dim before As Integer = IO.Directory.GetFiles(folder, "*.pdf").Length
        ' The print dialog is modal, so Watch's timer hands it here while it is open. ClickButton
        ' ignores the & of mnemonics when it matches "OK".
        OnDialog = Sub(dialog) ClickButton(dialog, "OK")
        Using reg As New register()
            reg.Show()
            reg.printregbutt.PerformClick()
        End Using
        Dim waited As Integer
        ' Waits up to 300 × 100 ms = 30 s for the printer to write the file.
        While IO.Directory.GetFiles(folder, "*.pdf").Length = before AndAlso waited < 300
            Threading.Thread.Sleep(100)
            waited += 1
        End While
        Eq(before + 1, IO.Directory.GetFiles(folder, "*.pdf").Length)
    End Sub

    Public Shared Sub ProductMenu_GoNeedsAProductThenSetsItsModels()
        Boot()
        Using menu As New Menu1()
            menu.Show()
            menu.GoButton.PerformClick()
            ' Read before the menu is disposed; the first Go, with no product chosen, added only
            ' this box.
            Eq("No product selected: Please select a product", Boxes(0))
            menu.ProductList.Items(1).Selected = True
            menu.GoButton.PerformClick()
        End Using
        Eq("HD", Product)
        ' Model and MaxHeadFlow are indexed from 1 here: Model(1) is HD 3 and Model(8) is HD 12.
        Eq("HD 3", Model(1))
        Eq("HD 12", Model(8))
        Near(11.3, MaxHeadFlow(3))
    End Sub

    Public Shared Sub MainForm_OpensWithEveryTabAndHelpAboutShowsTheAboutBox()
        Dim f As Ixralia = OpenMain(0)
        Eq("General|Area|Other|Dimensions|Drawing", String.Join("|", f.Maintab.TabPages.Cast(Of TabPage).Select(Function(t) t.Text)))
        Dim about As String = Nothing
        ' The About box is shown modally, so Watch's timer runs this handler inside that modal
        ' loop. about is therefore set by the time PerformClick returns. TryCast skips any other
        ' modal dialog.
        OnDialog = Sub(dialog)
                       Dim box As About = TryCast(dialog, About)
                       If box Is Nothing Then Return
                       about = box.Lblproduct.Text & "|" & box.Lblver.Text & "|" & box.Lblcopywrite.Text
                       box.OKButton.PerformClick()
                   End Sub
        f.AboutToolStripMenuItem.PerformClick()
        Eq("Ixralia Sizing Program|Version 5.8|Copyright Ixralia, LLC, 2023", about)
    End Sub

    Private Shared Function ModelLabel(f As Ixralia) As Label
        ' Find searches every nested control. Index 0 throws if no control has that name.
        Return CType(f.Controls.Find("HDModel1", True)(0), Label)
    End Function

    Public Shared Sub SiteInputs_LandInTheirValuesRefuseTextAndClearTheChosenSize()
        Dim f As Ixralia = OpenMain(0)
        f.Txtslope.Text = "3"
        Near(3, Slope)
        ' A slope of 3 is stored as 0.03 in WatershedVars(4).
        Near(0.03, WatershedVars(4), 0.0001)
        Dim boxes As TextBox() = {f.Txtimpn, f.Txtpervn, f.Txtimpdep, f.Txtpervdep, f.Txtmaxinf, f.Txtmininf, f.Txtinfdecay, f.Txtinfregen}
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = "0.7"
            ' The eight boxes feed WatershedVars(5) to WatershedVars(12), in the order listed.
            Near(0.7, WatershedVars(i + 5), 0.0001)
        Next
        f.Txtmaint.Text = "0.7"
        Near(0.7, Imaint, 0.0001)
        f.Txtimpdep.Text = "abc"
        f.Txtimpdep.Text = ""
        f.Txtimpdep.Text = "."
        ' The three bad entries together give only this one message. WatershedVars(7), which
        ' Txtimpdep feeds, keeps its last good value.
        Eq("Input Error: The value entered for Impervious Depression Storage is not a valid number", String.Join(vbLf, Watch.Boxes))
        Near(0.7, WatershedVars(7), 0.0001)
        f.ModelList.SelectedIndex = 1
        ' Choosing the second model sets RecSize to 2. A later change to any site input clears the
        ' size, its label and the list selection.
        Eq(2, RecSize)
        Eq("HS 4", ModelLabel(f).Text)
        f.Txtimpn.Text = "0.02"
        Eq(0, RecSize)
        Eq("", ModelLabel(f).Text)
        Eq(-1, f.ModelList.SelectedIndex)
    End Sub

    Public Shared Sub Titles_ShowOnOpeningAndFollowTheBoxes()
        Dim f As Ixralia = OpenMain(0)
        Eq("Ixralia Sizing Program V. 5.8", f.Txttitle1.Text)
        Eq("Copyright Ixralia, LLC, 2023", f.Txttitle2.Text)
        f.Txttitle1.Text = "Main Street"
        f.Txttitle2.Text = "Outfall 3"
        Eq("Main Street", Title1)
        Eq("Outfall 3", Title2)
    End Sub

    Public Shared Sub Reset_ShowsTheSiteDefaultsInEitherUnitSystem()
        Dim f As Ixralia = OpenMain(0)
        f.Maintab.SelectedTab = f.Areatab
        f.Txtimpn.Text = "0.03"
        f.Txtimpdep.Text = "0.5"
        f.Txtmaxinf.Text = "9"
        f.Buttsitereset.PerformClick()
        ' Reset restores the US defaults whatever was typed before.
        Eq("0.015|0.02|2.5", f.Txtimpn.Text & "|" & f.Txtimpdep.Text & "|" & f.Txtmaxinf.Text)
        f.Chkmetric.Checked = True
        f.Txtimpdep.Text = "3"
        f.Buttsitereset.PerformClick()
        ' In metric the depression storage default is shown in mm: 0.02 in × 25.4 = 0.508.
        Eq("0.508", f.Txtimpdep.Text)
    End Sub

    Public Shared Sub Units_ConvertAndShowTheValuesAndLabelsBothWays()
        Dim f As Ixralia = OpenMain(1)
        Eq("Impervious Depression Storage (in)", f.Lblimpdep.Text)
        f.Peaktxt.Text = "9"
        f.Chkmetric.Checked = True
        ' 9 cfs × 0.0283168 = 0.2549 m3/s. QUS keeps the US value, which is why switching back
        ' shows "9" again.
        Check(f.Peaktxt.Text.StartsWith("0.2548"), f.Peaktxt.Text)
        Near(9, QUS, 0.0001)
        ' Units never converts Imaint, so its label stays in in/hr.
        Eq("Maintenance Intensity (in/hr)|12", f.Label15.Text & "|" & f.Txtmaint.Text)
        Eq(1, Metric)
        Eq(False, f.ChkUS.Checked)
        ' 0.02 in × 25.4 = 0.508 mm and 2.5 in/hr × 25.4 = 63.5 mm/hr.
        Eq("0.508|63.5", f.Txtimpdep.Text & "|" & f.Txtmaxinf.Text)
        Eq("Impervious Depression Storage (mm)", f.Lblimpdep.Text)
        Eq("Maximum Infiltration Rate (mm/hr)", f.Lblmaxinf.Text)
        Eq("Design Peak Flow (m3/s)", f.Lblpeak.Text)
        Eq("Diameter (m)", f.DiamDataGridViewTextBoxColumn.HeaderText)
        Eq("Total (m3)", f.TotalVolumeDataGridViewTextBoxColumn.HeaderText)
        ' In metric the first HD model shows as Unavailable.
        Eq("Unavailable", f.ModelList.Items(0))
        f.ChkUS.Checked = True
        Eq(0, Metric)
        Eq("9", f.Peaktxt.Text)
        Eq("Maintenance Intensity (in/hr)", f.Label15.Text)
        Eq(False, f.Chkmetric.Checked)
        Eq("0.02|2.5", f.Txtimpdep.Text & "|" & f.Txtmaxinf.Text)
        Eq("Pipe Diameter (in)", f.Lblpipe.Text)
        Eq("Total (gal)", f.TotalVolumeDataGridViewTextBoxColumn.HeaderText)
    End Sub

    Private Shared Function Row(f As Ixralia, i As Integer) As String
        ' String.Join turns a DBNull cell into an empty string, which gives the double space in
        ' the HydroFilter row.
        Return String.Join(" | ", f.Dimtable.Rows(i).ItemArray)
    End Function

    Public Shared Sub DimensionTable_ListsEachModelForTheProductAndUnits()
        Dim f As Ixralia = OpenMain(0)
        Eq(8, f.DimensionGridView.Rows.Count)
        Eq("HS 3 | 3 | 3.5 | 49 | 15 | 185", Row(f, 0))
        Eq("HS 12 | 12 | 11 | 1893 | 839 | 9306", Row(f, 7))
        f.Chkmetric.Checked = True
        Eq("Unavailable", f.Dimtable.Rows(0)(0))
        ' 4 ft × 0.3048 = 1.219 m, shown as 1.22.
        Eq("HS 4 | 1.22 | 1.22", String.Join(" | ", f.Dimtable.Rows(1).ItemArray.Take(3)))
        f = OpenMain(1)
        Eq("HD 3 | 3 | 4 | 33 | 17 | 212", Row(f, 0))
        ' A unit chosen in metric leaves every stored size in metric, so US units show the same table.
        f.Chkmetric.Checked = True
        f.ModelList.SelectedIndex = 2
        f.ChkUS.Checked = True
        Eq("HD 3 | 3 | 4 | 33 | 17 | 212", Row(f, 0))
        Eq("HD 5 | 5 | 5.5 | 128 | 61 | 808", Row(f, 2))
        ' The filter's own depth, not what the product before it left.
        f = OpenMain(2)
        Eq("HydroFilter | 2 | 1 |  | 0 | 24", Row(f, 0))
    End Sub

    ' Runs before the HD flow checks, which leave ipage at 1 for the rest of the program's run.
    Public Shared Sub PipeSizeCheck_WarnsWhenThePipeIsTooLargeForTheUnit()
        Dim f As Ixralia = OpenMain(0)
        f.Txtdinpipe.Text = "24"
        f.ModelList.SelectedIndex = 0
        ' Boxes was cleared by Boot inside OpenMain, so this is the only warning. The failed check
        ' also moves the view to the Other tab.
        Eq(1, Watch.Boxes.Count)
        Check(Watch.Boxes(0).StartsWith("Pipe Size Error: The pipe diameter (24 in) is too large for the HS 3 (Max = 18 in)."), Watch.Boxes(0))
        Eq(Color.Red, f.Lblnote.ForeColor)
        Eq("The pipe diameter of 24 inches is too large for the HS 3", f.Lblnote.Text)
        Eq(f.Othertab, f.Maintab.SelectedTab)
        f.ModelList.SelectedIndex = 1
        ' HS 4 takes the 24 in pipe: no new box appears and the note returns to its default text
        ' in black.
        Eq(1, Watch.Boxes.Count)
        Eq(Color.Black, f.Lblnote.ForeColor)
        Eq("Note: Results vary significantly based on particle size distribution", f.Lblnote.Text)
    End Sub

    Public Shared Sub HDFlowChecks_WarnForTheDesignFlowOrTheFullPipeFlow()
        Dim f As Ixralia = OpenMain(1)
        f.Peaktxt.Text = "15"
        f.ModelList.SelectedIndex = 2
        Check(Watch.Boxes(0).StartsWith("Pipe Flow Warning: Please call Ixralia regarding a flow of 15"), Watch.Boxes(0))
        ' The warning's text is also kept in Flag(4) and shown in the note.
        Eq(Flag(4), f.Lblnote.Text)
        Check(f.Lblnote.Text.EndsWith("cfs in the HD 5"), f.Lblnote.Text)
        ' Weir 2.5 ft at 15 cfs: (15 / (3.33 x 2.5))^(2/3) = 1.481 ft.
        Near(17.77, HDhdloss(3))
        ' Both hold the loss in inches: 1.481 ft × 12 = 17.77.
        Near(17.77, HLPeak)
        f.Peaktxt.Text = "0"
        f.Txtdinpipe.Text = "24"
        f.Txtpslope.Text = "1"
        ' With no design flow, the full-pipe flow of the 24 in pipe at slope 1, about 22.6 cfs, is
        ' what the HD 5 is checked against.
        Near(22.6, Qful, 0.1)
        f.ModelList.SelectedIndex = 2
        Eq(2, Watch.Boxes.Count)
        Check(Watch.Boxes(1).Contains("cfs (full pipe flow) in the HD 5"), Watch.Boxes(1))
        ' In metric the pipe is in mm (25 to the inch), Qful stays in cfs, and a typed flow is in m3/s.
        f.Chkmetric.Checked = True
        Eq("600", f.Txtdinpipe.Text)
        Near(2, Dpipeft)
        Near(22.6, Qful, 0.1)
        f.ModelList.SelectedIndex = 2
        ' 22.6 cfs × 0.0283 ≈ 0.64 m3/s, reported in cms.
        Check(Watch.Boxes(2).StartsWith("Pipe Flow Warning: ") AndAlso Watch.Boxes(2).Contains(".64 cms (full pipe flow) in the HD 5"), Watch.Boxes(2))
        f.Peaktxt.Text = "0.5"
        ' 0.5 m3/s ÷ 0.0283168 = 17.66 cfs.
        Near(17.66, QUS)
        f.ModelList.SelectedIndex = 2
        Check(Watch.Boxes(3).Contains("cms in the HD 5"), Watch.Boxes(3))
        ' In metric the loss is in mm: (17.66 / 8.325)^(2/3) = 1.651 ft, and 1.651 × 304.8 =
        ' 503.2.
        Near(503.2, HDhdloss(3), 0.5)
    End Sub

    Public Shared Sub CustomInsert_ChecksTheUnitWithTheInsertsValues()
        Dim f As Ixralia = OpenMain(1)
        f.Peaktxt.Text = "15"
        f.ModelList.SelectedIndex = 2
        ' The insert list holds the chosen HD 5 and the models on either side of it.
        Eq("HD 4|HD 5|HD 6", String.Join("|", f.Insertbox.Items.Cast(Of String)))
        f.CustInsbox.Checked = True
        f.Insertbox.SelectedIndex = 2
        Eq("HD 6", Custinsert)
        Eq(1, HDinsert)
        ' The HD 6 insert passes, so no box is added beyond the first warning and the note stays
        ' black. Unchecking the box rechecks the bare HD 5 and warns again.
        Eq(1, Watch.Boxes.Count)
        Eq(Color.Black, f.Lblnote.ForeColor)
        f.CustInsbox.Checked = False
        Eq(2, Watch.Boxes.Count)
        Check(Watch.Boxes(1).StartsWith("Pipe Flow Warning"), Watch.Boxes(1))
    End Sub

    Public Shared Sub MultipleInlets_RecommendOtherUnitsForHG()
        Dim f As Ixralia = OpenMain(3)
        f.ChkInlets.Checked = True
        Eq(1, Watch.Boxes.Count)
        Check(Watch.Boxes(0).StartsWith("Recommend Using ") AndAlso Watch.Boxes(0).Contains(" is designed for a single inlet pipe."), Watch.Boxes(0))
        ' The advice is also kept in Flag(6), ending in a line break. Unchecking resets Flag(6) to
        ' None.
        Check(Flag(6).Contains(" is designed for a single inlet pipe." & vbCrLf), Flag(6))
        f.ChkInlets.Checked = False
        Eq("None", Flag(6))
    End Sub

    Private Shared Function DrawingHasMiddleLine(f As Ixralia) As Boolean
        ' A dark red channel at (200, 150) means a line crosses the middle of the drawing; that
        ' line is what tells drawing 2 from drawing 1.
        Return CType(f.PictureBoxcad.Image, Bitmap).GetPixel(200, 150).R < 128
    End Function

    Public Shared Sub HDPretreatment_ShowsItsChoicesAndDrawing()
        Dim f As Ixralia = OpenMain(2)
        f.Maintab.SelectedTab = f.Othertab
        f.HDPreCheck.Checked = True
        Check(f.HDSizelbl.Visible AndAlso f.HDPreCombo.Visible AndAlso f.Scalebox.Visible AndAlso f.Finesbox.Visible AndAlso f.HSLabbox.Visible, "pre-treatment choices shown")
        Eq("HD 3|HD 4|HD 5|HD 6|HD 7|HD 8|HD 10|HD 12", String.Join("|", f.HDPreCombo.Items.Cast(Of String)))
        ' Istyle is 5 with pre-treatment and 4 without, matching the drawing shown.
        Eq(5, Istyle)
        Check(f.Regresschk.Checked AndAlso f.SAchkbox.Checked, "distribution defaults checked")
        Check(DrawingHasMiddleLine(f), "drawing 2 shown")
        f.HDPreCombo.SelectedIndex = 2
        Eq("HD 5", PreHDModel)
        f.HDPreCheck.Checked = False
        Check(Not (f.HDSizelbl.Visible OrElse f.HDPreCombo.Visible OrElse f.Scalebox.Visible OrElse f.Finesbox.Visible OrElse f.HSLabbox.Visible), "pre-treatment choices hidden")
        Eq(4, Istyle)
        Check(Not DrawingHasMiddleLine(f), "drawing 1 shown")
        f.Chkmetric.Checked = True
        f.HDPreCheck.Checked = True
        ' In metric the pre-treatment list drops HD 3 and HD 7.
        Eq("HD 4|HD 5|HD 6|HD 8|HD 10|HD 12", String.Join("|", f.HDPreCombo.Items.Cast(Of String)))
    End Sub

    Public Shared Sub Minimise_MinimisesTheWindow()
        Dim f As Ixralia = OpenMain(0)
        f.ToolStripMinimize.PerformClick()
        ' The window manager takes the window down on its own time.
        For i As Integer = 1 To 50
            If f.WindowState = FormWindowState.Minimized Then Exit For
            Application.DoEvents()
            Threading.Thread.Sleep(100)
        Next
        Eq(FormWindowState.Minimized, f.WindowState)
    End Sub

End Class
