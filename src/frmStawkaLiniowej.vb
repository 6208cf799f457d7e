Public Class frmStawkaLiniowej
    Public dblStawkaAmortyzacji As Double

    Private Sub btnZatwierdź_Click(sender As Object, e As EventArgs) Handles btnZatwierdź.Click
        frmKalkulator.txtStawkaAmortyzacjiBilansowej.Text = dblStawkaAmortyzacji.ToString("n2")
        Me.Close()
    End Sub

    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click
        Me.Close()
    End Sub

    Private Sub nmrMiesiąc_ValueChanged(sender As Object, e As EventArgs) Handles nmrMiesiąc.ValueChanged, nmrLata.ValueChanged
        ' stawka roczna amortyzacji (liniowa) = 100 / ilość miesięcy * 12 
        ' pierwszy miesiąc amortyzacji liniowej zaczyna się po miesiącu rozpoczęcia używania (odpisuje się ją zacząwszy od pierwszego miesiąca następującego po przyjęciu środka trwałego do używania)

        Dim miesiac, rok As Integer
        Int32.TryParse(nmrMiesiąc.Value, miesiac)
        Int32.TryParse(nmrLata.Value, rok)
        If nmrLata.Visible Then
            miesiac = miesiac + (rok * 12)
        End If

        ' E.g. 4 years 7 months = 55 months: 100 / 55 * 12 = 21.82. While nmrLata (minimum 1) is
        ' visible, miesiac is at least 12.
        dblStawkaAmortyzacji = 100 / miesiac * 12

        ' Kept rounded, so Zatwierdź passes on exactly the rate shown.
        dblStawkaAmortyzacji = Math.Round(dblStawkaAmortyzacji, 2) ' halfeven rounding (jeżeli liczba po przecinku jest parzysta to zaokrągla w dół jeżeli nieparzysta to zaokrągla w górę)
        txtStawkaAmortyzacji.Text = dblStawkaAmortyzacji.ToString("n2")
    End Sub

End Class
