''' <summary>
''' Form whose only code closes the form when btnZamknij is clicked.
''' </summary>
Public Class frmObjaśnienia

    Private Sub btnZamknij_Click(sender As Object, e As EventArgs) Handles btnZamknij.Click
        Me.Close()

    End Sub
End Class
