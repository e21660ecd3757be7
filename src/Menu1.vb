' Lets the user pick one of four products, storing a matching code in Product when the selection
' changes. The Go button requires a selection, marks the result OK, then calls Modeldef before
' Baffledef and closes the form.
Imports System.ComponentModel

Public Class Menu1

    Private Sub ProductList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ProductList.SelectedIndexChanged
        Dim indx As Integer
        ' The last selected item wins; with nothing selected indx stays 0, so Product becomes
        ' "HS".
        For icnt = 0 To ProductList.Items.Count - 1
            If ProductList.Items(icnt).Selected = True Then
                indx = icnt
            End If
        Next
        ' Indexes above 3 leave Product unchanged.
        Select Case indx
            Case 0
                Product = "HS"
            Case 1
                Product = "HD"
            Case 2
                Product = "HF"
            Case 3
                Product = "HG"
        End Select

    End Sub

    Private Sub GoButton_Click(sender As System.Object, e As System.EventArgs) Handles GoButton.Click
        If ProductList.SelectedItems.Count = 0 Then
            MessageBox.Show("Please select a product", "No product selected", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Set before Close so the Closing handler sees OK and does not end the application.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Call Modeldef()

        Baffledef()
        Me.Close()

    End Sub

    Private Sub Menu1_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        ' Any close that leaves DialogResult as Cancel exits the whole application.
        If Me.DialogResult = Windows.Forms.DialogResult.Cancel Then
            Application.Exit()
        End If

    End Sub
End Class
