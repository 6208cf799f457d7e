''' <summary>
''' Closes this window when its close button is clicked, with no other logic.
''' </summary>
Public Class frmInneProdukty

    Private Sub btnZamknij_Click(sender As Object, e As EventArgs) Handles btnZamknij.Click
        Me.Close()
    End Sub
End Class
