Public Class About

    ''' <summary>
    ''' Labels are filled from the assembly's product and company attributes, as on the splash.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Lblproduct.Text = Application.ProductName
        Lblver.Text = "Version" & Version
        Lblcopywrite.Text = "Copyright " & Application.CompanyName & ", " & Appyear
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
