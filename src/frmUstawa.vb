''' <summary>
''' Closes this form when its return button is clicked.
''' </summary>
Public Class frmUstawa

    Private Sub btnPowrót_Click(sender As Object, e As EventArgs) Handles btnPowrót.Click
        Me.Close()
    End Sub
End Class
