''' <summary>
''' One test a job, run in the order written. Each builds the forms the way Main does after the
''' licence check.
''' </summary>
Public Class Tests

    Public Shared Sub Start_ShowsSplashRefusesLicenceAndAsksForRegistration()
        Eq("Ixralia Sizing Program|Version 5.8|Copyright Ixralia, LLC, 2023", SplashText)
        Eq("Unregistered Software: This Program must be registered before you can use it", Boxes(0))
        Eq(Hydrolock.InstallationCode, RegisterCode)
        Check(RegisterCode <> "", "the registration form shows an installation code")
        Eq("TEST-UNLOCK-CODE", reglock)
        Eq("The licence key is not valid.", AppDomain.CurrentDomain.GetData("boot"))
    End Sub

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
            reg.regbutt.PerformClick()
            Fill(reg)
            reg.Txtfirst.Text = "J"
            reg.regbutt.PerformClick()
            Fill(reg)
            reg.Txtfirst.Text = "J"
            reg.txtemail.Text = "j@x.io"
            reg.regbutt.PerformClick()
        End Using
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
        Eq("Jane Doe", reguser)
        Eq(1, Boxes.Count)
        Check(Boxes(0).StartsWith("E-Mail Failed to Send: ") AndAlso Boxes(0).EndsWith(" -  Print and Fax Registration Instead"), Boxes(0))
    End Sub

    Public Shared Sub Registration_PrintsTheFormToThePdfPrinter()
        Boot()
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        IO.Directory.CreateDirectory(folder)
        Dim before As Integer = IO.Directory.GetFiles(folder, "*.pdf").Length
        OnDialog = Sub(dialog) ClickButton(dialog, "OK")
        Using reg As New register()
            reg.Show()
            reg.printregbutt.PerformClick()
        End Using
        Dim waited As Integer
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
            menu.Button1.PerformClick()
            Eq("No product selected: Please select a product", Boxes(0))
            menu.ListView1.Items(1).Selected = True
            menu.Button1.PerformClick()
        End Using
        Eq("HD", Product)
        Eq("HD 3", Model(1))
        Eq("HD 12", Model(8))
        Near(11.3, MaxHeadFlow(3))
    End Sub

    Public Shared Sub MainForm_OpensWithEveryTabAndHelpAboutShowsTheAboutBox()
        Dim f As Ixralia = OpenMain(0)
        Eq("General|Area|Other|Dimensions|Drawing", String.Join("|", f.Maintab.TabPages.Cast(Of TabPage).Select(Function(t) t.Text)))
        Dim about As String = Nothing
        OnDialog = Sub(dialog)
                       Dim box As About = TryCast(dialog, About)
                       If box Is Nothing Then Return
                       about = box.Lblproduct.Text & "|" & box.Lblver.Text & "|" & box.Lblcopywrite.Text
                       box.OKButton.PerformClick()
                   End Sub
        f.AboutToolStripMenuItem.PerformClick()
        Eq("Ixralia Sizing Program|Version 5.8|Copyright Ixralia, LLC, 2023", about)
    End Sub

End Class
