Public Class Splash

    ''' <summary>
    ''' Labels are filled from the assembly's product and company attributes, replacing the designer
    ''' placeholder text.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Lblproduct.Text = Application.ProductName
        Lblver.Text = "Version" & Version
        Lblcopywrite.Text = "Copyright " & Application.CompanyName & ", " & Appyear
        Me.Text = "Ixralia"
    End Sub

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
