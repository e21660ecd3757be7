' Shows the installation code from Hydrolock, checks the user's contact fields, and sends them
' with that code to a support address through the default mail client. The unlock code the user
' types is stored in reglock when the form closes. A print button captures the active window and
' prints it as an image.
Imports System.Drawing.Printing
Imports ActiveLock3_6NET
Public Class register


#Region "Form Variables"

    Private rstop As Integer
    Private ierr As Integer
    Private errnam As String

#End Region

#Region "Form Events"

    Private Sub register_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim InstallationCode As String
        InstallationCode = Hydrolock.InstallationCode
        txtcode.Text = InstallationCode
    End Sub

    Private Sub regbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles regbutt.Click
        ' Both flags are reset on every click, so the result of an earlier attempt cannot block
        ' this one.
        rstop = 0
        errnam = ""
        ' Each failing check overwrites errnam, so only the last failing field in this order is
        ' reported. For example, a one-letter first name and a three-digit zip gives "Invalid
        ' Zip/Postal Code".
        If Len(Txtfirst.Text) < 2 Then
            errnam = "First Name"
        End If
        If Len(txtlast.Text) < 2 Then
            errnam = "Last Name"
        End If
        If Len(txtphone.Text) < 10 Then
            errnam = "Phone #"
        End If
        If Len(FaxBox.Text) < 10 Then
            errnam = "Fax #"
        End If
        If Len(txtemail.Text) < 8 Then
            errnam = "E-mail address"
        End If
        If Len(txtaddress.Text) < 4 Then
            errnam = "Address"
        End If
        If Len(txtcity.Text) < 2 Then
            errnam = "City"
        End If
        If Len(txtstate.Text) < 2 Then
            errnam = "State/Province"
        End If
        If Len(ZipBox.Text) < 5 Then
            errnam = "Zip/Postal Code"
        End If
        ' Every field label is longer than one character, so any failed check sets rstop.
        If Len(errnam) > 1 Then
            rstop = 1
        End If
        If rstop = 0 Then
            reguser = Txtfirst.Text & " " & txtlast.Text
        Else
            MessageBox.Show("Invalid " & errnam, "Invalid Information", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        OpenEmail("support@vendor.example", "Ixralia Software Registration", "Name: " & reguser & _
        "  Address: " & txtaddress.Text & ", " & txtcity.Text & ", " & txtstate.Text & ", " _
        + ZipBox.Text & ",  Phone: " & txtphone.Text & ",  Fax: " & FaxBox.Text & ",  Email: " _
        + txtemail.Text & ",  Code: " & txtcode.Text)
    End Sub

    Private Sub unlockbutt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles unlockbutt.Click
        ' The text is stored exactly as typed, with no check, and the form then closes.
        reglock = txtunlock.Text
        Me.Close()
    End Sub

#Region "Printing"

    Private pbox As New PictureBox

    Private Sub PrintDocument3_PrintPage(ByVal sender As Object, _
    ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
    Handles PrintDocument3.PrintPage
        ' The captured window image is drawn with its top-left corner at (100,100) in the page's
        ' graphics units.
        e.Graphics.DrawImage(pbox.Image, 100, 100)
    End Sub

    Private Sub printregbutt_Click(ByVal sender As System.Object, _
    ByVal e As System.EventArgs) Handles printregbutt.Click
        Dim dr As DialogResult
        PrintDialog3.Document = PrintDocument3
        dr = PrintDialog3.ShowDialog()
        If dr = Windows.Forms.DialogResult.OK Then
            PrintDocument3.PrinterSettings = PrintDialog3.PrinterSettings
            ' The form is repainted first so that the closed print dialog does not show up in the
            ' screen capture.
            Me.Refresh()
            pbox.Image = ScreenCapture.GrabActiveWindow
            PrintDocument3.Print()

            ' Print runs synchronously and raises PrintPage before it returns, so the image is
            ' still usable while the page is drawn.
            pbox.Dispose()
        Else
            Exit Sub
        End If
    End Sub

#End Region


#End Region

#Region "Form Methods"
    Public Function OpenEmail(ByVal EmailAddress As String, Optional ByVal Subject As String = "", Optional ByVal Body As String = "") As Boolean

        'Procedure to open default e-mail client.
        Dim MailCommand As String

        'Add "mailto:" if required
        MailCommand = EmailAddress
        ' The first seven characters are compared case-insensitively, so "MAILTO:" is not prefixed
        ' a second time.
        If Not LCase(Microsoft.VisualBasic.Left(MailCommand, 7)) = "mailto:" Then
            MailCommand = "mailto:" & MailCommand
        End If

        'Add += "?subject=" & Subject to url code
        If Not Subject = "" Then
            MailCommand += "?subject=" & Uri.EscapeDataString(Subject)
        End If

        'Add += "&body=" & Body to url code
        If Not Body = "" Then
            ' The body uses "&" when a subject already opened the query and "?" otherwise. With no
            ' subject, a body of "a b" gives "mailto:x?body=a%20b".
            MailCommand += IIf(Subject = "", "?", "&") & "body=" & Uri.EscapeDataString(Body)
        End If

        'Requests emailprogram..f.ex. Outlook Expres to be started
        'and with commands to address subject and set body
        Try
            ' The mailto URI is passed to whatever program the system has registered to handle it.
            System.Diagnostics.Process.Start(MailCommand)
        Catch ex As Exception
            MessageBox.Show(ex.Message & " -  Print and Fax Registration Instead", "E-Mail Failed to Send", _
            MessageBoxButtons.OK, MessageBoxIcon.Error)
            ierr = 1
        Finally
            ' The success message appears only while ierr is still 0. A failed start sets ierr to
            ' 1 in the Catch block before this runs.
            If ierr = 0 Then
                MessageBox.Show("Starting E-mail Program. Please send the e-mail and wait for a return e-mail that contains the unlock code", "Send E-mail", _
        MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End Try

    End Function

#End Region
End Class
