''' <summary>
''' Each test fills in frmKalkulator through its controls, presses btnAmortyzacja and reads the
''' resulting schedule back from frmKalendarz. Each test body runs as a lambda passed to
''' NaNowymWątku. Rows are found by their label text, a year and a month name joined by two spaces,
''' or "Suma:" with the index of the yearly total, or "RAZEM:". Each row comes back as
''' "column:amount" strings, where the asserts read 160, 349 and 538 as tax columns and 727 as book
''' depreciation. A missing label, checked with Brak, marks a month that has no write-off.
''' </summary>
Public Class KalendarzTesty

    ''' <summary>
    ''' True when no control on the schedule form has exactly this text, so a month with no
    ''' write-off has no row label at all.
    ''' </summary>
    Private Shared Function Brak(opis As String) As Boolean
        Return Not frmKalendarz.Controls.Cast(Of Control)().Any(Function(c) c.Text = opis)
    End Function

    <Fact>
    Public Sub LiniowaOdMiesiącaPoPrzyjęciuZSumamiRocznymi()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                ' Accepted on 15 March, the tax write-offs start in April, so March has no row.
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2024, 3, 15)
                frmKalkulator.cmbGrupaKST.SelectedItem = "8 - Narzędzia, przyrządy, ruchomości i wyposażenie"
                Wpisz(frmKalkulator.txtWartośćŚrodka, "12000")
                frmKalkulator.btnAmortyzacja.PerformClick()

                Assert.True(frmKalendarz.Visible)
                Assert.Equal("8", frmKalendarz.txtGrupaKST.Text)
                Assert.Equal("liniowa", frmKalendarz.lblRodzajAmortyzacji.Text)
                ' Amounts use a culture group separator that may be a non-breaking space, so it is
                ' replaced before comparing.
                Assert.Equal("12 000,00", frmKalendarz.txtWartośćPodlegającaAmortyzacji.Text.Replace(ChrW(160), " "))
                Assert.True(Brak("2024  marzec"))
                ' 12 000 at the group 8 rate gives 12 000 × 20 % / 12 = 200 a month.
                Assert.Equal({"160:200,00", "349:200,00", "538:0,00", "727:200,00"}, Wiersz("2024  kwiecień"))
                ' The first year sum covers April to December: 9 × 200 = 1 800.
                Assert.Equal({"160:1 800,00", "349:1 800,00", "538:0,00", "727:1 800,00"}, Bez(Wiersz("Suma:", 0)))
                ' Index 4 is 2028, a full year of 12 × 200.
                Assert.Equal({"160:2 400,00", "349:2 400,00", "538:0,00", "727:2 400,00"}, Bez(Wiersz("Suma:", 4)))
                ' The last year, 2029, runs from January to March only: 3 × 200 = 600. Together, 1
                ' 800 + 4 × 2 400 + 600 = 12 000.
                Assert.Equal({"160:600,00", "349:600,00", "538:0,00", "727:600,00"}, Bez(Wiersz("Suma:", 5)))
                Assert.Equal({"160:200,00", "349:200,00", "538:0,00", "727:200,00"}, Wiersz("2029  marzec"))
                Assert.True(Brak("2029  kwiecień"))
                Assert.Equal({"160:12 000,00", "349:12 000,00", "538:0,00", "727:12 000,00"}, Bez(Wiersz("RAZEM:")))
                Assert.Equal(frmKalendarz.ProgressBar1.Maximum, frmKalendarz.ProgressBar1.Value)
            End Sub)
    End Sub

    <Fact>
    Public Sub DegresywnaPrzechodziNaLiniowąGdyOdpisSpadaPoniżejLiniowego()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2023, 12, 10)
                Wpisz(frmKalkulator.txtWartośćŚrodka, "10000")
                Kliknij(frmKalkulator.rdbDegresywna)
                frmKalkulator.nmrWspółczynnik.Value = 2D
                Wpisz(frmKalkulator.txtStawkaAmortyzacji, "20")
                frmKalkulator.btnAmortyzacja.PerformClick()

                ' The typed rate 20 times multiplier 2 gives 40.
                Assert.Equal("40,00", frmKalendarz.txtStawkaPodatkowa.Text)
                ' Write-offs start in January after December acceptance: 10 000 × 40 % / 12 =
                ' 333,33.
                Assert.Equal("333,33", Wiersz("2024  grudzień")(0).Substring(4))
                ' The second year works from the value left after the first: 6 000 × 40 % / 12 =
                ' 200.
                Assert.Equal("200,00", Wiersz("2025  grudzień")(0).Substring(4))
                ' In 2026 the degressive amount 3 600 × 40 % / 12 = 120 falls below linear 10 000
                ' × 20 % / 12 = 166,67, so linear takes over.
                Assert.Equal("166,67", Wiersz("2026  styczeń")(0).Substring(4))
                ' The 1 600 left in 2027 takes nine months of 166,67, which is 1 500,03, and
                ' leaves 99,97 in October.
                Assert.Equal("99,97", Wiersz("2027  październik")(0).Substring(4))
                Assert.True(Brak("2027  listopad"))
                Assert.Equal("160:10 000,00", Bez(Wiersz("RAZEM:"))(0))
            End Sub)
    End Sub

    <Fact>
    Public Sub IndywidualnaZeStawkąWyznaczonąZMinimalnegoOkresu()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2024, 1, 5)
                frmKalkulator.cmbGrupaKST.SelectedItem = "8 - Narzędzia, przyrządy, ruchomości i wyposażenie"
                Wpisz(frmKalkulator.txtWartośćŚrodka, "20000")
                Kliknij(frmKalkulator.rdbIndywidualna)
                frmKalkulator.btnWyznaczStawkę.PerformClick()
                ' Group 8 gives a 24-month minimum period here, so the derived rate is 100 / 2
                ' years = 50 %.
                Assert.Equal(24D, frmWyznaczStawkę.nmrMiesiąc.Value)
                frmWyznaczStawkę.btnZatwierdź.PerformClick()
                Assert.Equal("50,00", frmKalkulator.txtStawkaAmortyzacji.Text)
                frmKalkulator.btnAmortyzacja.PerformClick()

                Assert.Equal("indywidualna", frmKalendarz.lblRodzajAmortyzacji.Text)
                ' 20 000 × 50 % / 12 = 833,33, starting the month after a January acceptance.
                Assert.Equal("833,33", Wiersz("2024  luty")(0).Substring(4))
                Assert.Equal("833,33", Wiersz("2026  styczeń")(0).Substring(4))
                ' 24 months of 833,33 make 19 999,92, so February 2026 takes the last 0,08.
                Assert.Equal("0,08", Wiersz("2026  luty")(0).Substring(4))
                Assert.True(Brak("2026  marzec"))
            End Sub)
    End Sub

    <Fact>
    Public Sub JednorazowaCałośćWPierwszymMiesiącu()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2024, 5, 20)
                Wpisz(frmKalkulator.txtWartośćŚrodka, "3000")
                Kliknij(frmKalkulator.rdbJednorazowa)
                frmKalkulator.btnAmortyzacja.PerformClick()

                ' The whole 3 000 is written off in the month after acceptance and nothing
                ' follows.
                Assert.Equal({"160:3 000,00", "349:3 000,00", "538:0,00", "727:3 000,00"}, Bez(Wiersz("2024  czerwiec")))
                Assert.True(Brak("2024  lipiec"))
            End Sub)
    End Sub

    <Fact>
    Public Sub KUPINKUPWProporcjiDoTegoCoZostałoDoUmorzenia()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2024, 1, 10)
                frmKalkulator.cmbGrupaKST.SelectedItem = "741 - Samochody osobowe"
                Wpisz(frmKalkulator.txtWartośćŚrodka, "150000")
                Wpisz(frmKalkulator.txtNKUP, "60000")
                Wpisz(frmKalkulator.txtDotychczasoweUmorzenie, "30000")
                Wpisz(frmKalkulator.txtNKUPWUmorzeniu, "12000")
                frmKalkulator.btnAmortyzacja.PerformClick()

                ' 150 000 − 60 000 not deductible leaves 90 000 deductible; after subtracting its
                ' 18 000 already depreciated, 72 000 remains.
                Assert.Equal("72 000,00", frmKalendarz.txtKUP.Text.Replace(ChrW(160), " "))
                ' 30 000 already depreciated − 12 000 of it not deductible = 18 000.
                Assert.Equal("18 000,00", frmKalendarz.lblKUPWUmorzeniu.Text.Replace(ChrW(160), " "))
                ' 2 500 a month is split in the ratio of what is left, 72 000 : 48 000 = 60 % : 40
                ' %, giving 1 500 and 1 000.
                Assert.Equal({"160:2 500,00", "349:1 500,00", "538:1 000,00", "727:2 500,00"}, Bez(Wiersz("2024  luty")))
                ' 120 000 left / 2 500 = 48 months, from February 2024 to January 2028.
                Assert.Equal({"160:2 500,00", "349:1 500,00", "538:1 000,00", "727:2 500,00"}, Bez(Wiersz("2028  styczeń")))
                Assert.True(Brak("2028  luty"))
                ' The totals include the 30 000 depreciated before.
                Assert.Equal({"160:150 000,00", "349:90 000,00", "538:60 000,00", "727:150 000,00"}, Bez(Wiersz("RAZEM:")))
            End Sub)
    End Sub

    <Fact>
    Public Sub BilansowaProgresywnaPodnosiWspółczynnikCoRok()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2024, 1, 15)
                Wpisz(frmKalkulator.txtWartośćŚrodka, "12000")
                Wpisz(frmKalkulator.txtStawkaAmortyzacji, "20")
                Kliknij(frmKalkulator.chbOddzielnaAmortyzacjaBilansowa)
                Wpisz(frmKalkulator.txtStawkaAmortyzacjiBilansowej, "10")
                Kliknij(frmKalkulator.rdbProgresywnaBilansowa)
                frmKalkulator.nmrWspółczynnikBilansowy.Value = 2D
                frmKalkulator.nmrSkok.Value = 0.5D
                frmKalkulator.btnAmortyzacja.PerformClick()

                Assert.Equal("progresywna", frmKalendarz.lblRodzajAmortyzacjiBilansowej.Text)
                ' Book depreciation starts in the acceptance month, while tax starts a month
                ' later; 10 × 2 = 20 % gives 200.
                Assert.Equal({"727:200,00"}, Wiersz("2024  styczeń"))
                ' The multiplier rises by the 0,5 step each year, so the rate is 25 %.
                Assert.Equal("727:250,00", Wiersz("2025  styczeń").Last())
                Assert.Equal("727:300,00", Wiersz("2026  styczeń").Last())
                ' 2 400 + 3 000 + 3 600 = 9 000 by 2027; at 350 a month, eight months take 2 800.
                Assert.Equal("727:350,00", Wiersz("2027  sierpień").Last())
                ' The 200 left after August ends the book schedule.
                Assert.Equal("727:200,00", Wiersz("2027  wrzesień").Last())
                Assert.Equal("727:12 000,00", Bez(Wiersz("RAZEM:")).Last())
            End Sub)
    End Sub

    <Fact>
    Public Sub BilansowaLiniowaPomniejszonaOWartośćRezydualną()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2024, 3, 15)
                Wpisz(frmKalkulator.txtWartośćŚrodka, "12000")
                Wpisz(frmKalkulator.txtStawkaAmortyzacji, "20")
                Kliknij(frmKalkulator.chbOddzielnaAmortyzacjaBilansowa)
                Wpisz(frmKalkulator.txtWartośćRezydualnaBilansowa, "2000")
                Wpisz(frmKalkulator.txtStawkaAmortyzacjiBilansowej, "25")
                frmKalkulator.btnAmortyzacja.PerformClick()

                ' The residual value is subtracted from the book base: 12 000 − 2 000 = 10 000.
                Assert.Equal("10 000,00", frmKalendarz.txtWartośćDoZamortyzowaniaBilansowa.Text.Replace(ChrW(160), " "))
                ' 10 000 × 25 % / 12 = 208,33, from the acceptance month.
                Assert.Equal({"727:208,33"}, Wiersz("2024  marzec"))
                Assert.Equal("727:208,33", Wiersz("2028  luty").Last())
                ' 48 × 208,33 = 9 999,84, so March 2028 takes the remaining 0,16.
                Assert.Equal("727:0,16", Wiersz("2028  marzec").Last())
                ' Tax depreciation continues after the book schedule ends, and the row has no 727
                ' entry.
                Assert.Equal({"160:200,00", "349:200,00", "538:0,00"}, Wiersz("2028  kwiecień"))
                Assert.Equal({"160:12 000,00", "349:12 000,00", "538:0,00", "727:10 000,00"}, Bez(Wiersz("RAZEM:")))
            End Sub)
    End Sub

    <Fact>
    Public Sub TylkoBilansowaGdyPolaPodatkowePuste()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.dtpDataPrzyjęcia.Value = New Date(2023, 12, 10)
                Kliknij(frmKalkulator.chbOddzielnaAmortyzacjaBilansowa)
                Wpisz(frmKalkulator.txtWartośćŚrodkaBilansowa, "10000")
                Wpisz(frmKalkulator.txtStawkaAmortyzacjiBilansowej, "20")
                Kliknij(frmKalkulator.rdbDegresywnaBilansowa)
                frmKalkulator.nmrWspółczynnikBilansowy.Value = 2D
                frmKalkulator.btnAmortyzacja.PerformClick()

                ' With empty tax fields only book depreciation is computed: 10 000 × 40 % / 12 =
                ' 333,33.
                Assert.Equal({"727:333,33"}, Wiersz("2023  grudzień"))
                ' The new year works from the value left: 9 666,67 × 40 % / 12 = 322,22.
                Assert.Equal({"727:322,22"}, Wiersz("2024  styczeń"))
                Assert.Equal({"160:0,00", "349:0,00", "538:0,00", "727:10 000,00"}, Bez(Wiersz("RAZEM:")))
            End Sub)
    End Sub

    <Fact>
    Public Sub OddzielnaBilansowaCzytaIKontrolujeWypełnionePolaPodatkowe()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                Wpisz(frmKalkulator.txtWartośćŚrodka, "10000")
                Kliknij(frmKalkulator.rdbDegresywna)
                frmKalkulator.nmrWspółczynnik.Value = 2D
                Wpisz(frmKalkulator.txtStawkaAmortyzacji, "20")
                Kliknij(frmKalkulator.chbOddzielnaAmortyzacjaBilansowa)
                Wpisz(frmKalkulator.txtStawkaAmortyzacjiBilansowej, "20")
                ' A second click must give 40 again, not 80: the tax rate is parsed again from the
                ' text before the multiplier applies.
                For wyliczenie As Integer = 1 To 2
                    frmKalkulator.btnAmortyzacja.PerformClick()
                    Assert.Equal("40,00", frmKalendarz.txtStawkaPodatkowa.Text)
                    frmKalendarz.btnPowrót.PerformClick()
                Next

                ' 500 is below the 1 000 minimum, so the click shows a message and leaves the
                ' schedule hidden.
                Wpisz(frmKalkulator.txtWartośćŚrodka, "500")
                frmKalkulator.btnAmortyzacja.PerformClick()
                Assert.Contains("Wartość początkowa środka trwałego musi", Komunikaty.Last())
                Assert.False(frmKalendarz.Visible)
            End Sub)
    End Sub

    ''' <summary>Group separators as a plain space, whichever space the culture uses.</summary>
    Private Shared Function Bez(wiersz As String()) As String()
        ' A non-breaking space becomes a plain space.
        Return wiersz.Select(Function(t) t.Replace(ChrW(160), " ")).ToArray()
    End Function

End Class
