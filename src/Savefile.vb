''' <summary>
''' Hides the form whenever either of its two option controls changes checked state, keeping the
''' form instance alive.
''' </summary>
Public Class Savefile

    ''' <summary>
    ''' CheckedChanged also fires on unchecking, so any toggle hides the form.
    ''' </summary>
    Private Sub Savinbutt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Savinbutt.CheckedChanged
        Me.Hide()
    End Sub

    Private Sub Savoutbutt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Savoutbutt.CheckedChanged
        Me.Hide()
    End Sub
End Class
