''' <summary>
''' Hides this options form whenever either print choice changes state.
''' </summary>
Public Class PrintOpt

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when a choice is cleared, so unchecking one hides the form too.
    ''' </summary>
    Private Sub Pscreenbutt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pscreenbutt.CheckedChanged
        Me.Hide()
    End Sub

    Private Sub Pdetailbutt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pdetailbutt.CheckedChanged
        Me.Hide()
    End Sub
End Class
