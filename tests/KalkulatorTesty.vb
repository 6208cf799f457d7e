''' <summary>
''' Exercises the calculator form's input rules through its default instance, with each test on its
''' own thread via NaNowymWątku so that the forms start fresh. Controls are driven with Kliknij,
''' Wpisz and PerformClick in the order a user would use them. After each step the test asserts the
''' text, enabled and checked state that the form derives from it. Message-box texts come from
''' Komunikaty, which collects only the current thread's messages, so Single and Last refer to this
''' test alone.
''' </summary>
Public Class KalkulatorTesty

    <Fact>
    Public Sub GrupaKŚTUstalaOpisStawkęUstawowąIPułapIWłączaKursyTylkoDla741()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                ' Group 741 enables the exchange-rate box, and switching to 491 below disables it
                ' again.
                frmKalkulator.cmbGrupaKST.SelectedItem = "741 - Samochody osobowe"
                Assert.True(frmKalkulator.grpKursyWalut.Enabled)

                frmKalkulator.cmbGrupaKST.SelectedItem = "491 - Zespoły komputerowe"
                Assert.False(frmKalkulator.grpKursyWalut.Enabled)
                Assert.Equal("Zespoły komputerowe", frmKalkulator.txtWybranaGrupaSłownie.Text)
                Assert.Equal("30", frmKalkulator.txtStawkaAmortyzacji.Text)
                ' strPierwszaCyfra holds the first character of the group code, 4 for 491.
                Assert.Equal("4", frmKalkulator.strPierwszaCyfra)

                Wpisz(frmKalkulator.txtStawkaAmortyzacji, "40")
                ' A rate above the statutory 30 is reduced back to it and reformatted with two
                ' decimals, and exactly one message explains the cap.
                Assert.Equal("30,00", frmKalkulator.txtStawkaAmortyzacji.Text)
                Assert.Contains("ograniczona do wysokości ustawowej", Komunikaty.Single())
            End Sub)
    End Sub

    <Fact>
    Public Sub WyznaczStawkęBilansowąWpisujeStawkęZOkresuUżywania()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                Kliknij(frmKalkulator.chbOddzielnaAmortyzacjaBilansowa)
                frmKalkulator.btnWyznaczStawkęBilansową.PerformClick()
                Assert.True(frmStawkaLiniowej.Visible)
                frmStawkaLiniowej.nmrLata.Value = 4
                frmStawkaLiniowej.nmrMiesiąc.Value = 7
                frmStawkaLiniowej.btnZatwierdź.PerformClick()
                ' 4 years 7 months is 55 months, and 100 × 12 / 55 = 21,818…, shown rounded to
                ' 21,82.
                Assert.Equal("21,82", frmKalkulator.txtStawkaAmortyzacjiBilansowej.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub MetodaBilansowaUstalaWspółczynnikIStawkęJednorazową()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                Kliknij(frmKalkulator.chbOddzielnaAmortyzacjaBilansowa)
                Dim k = frmKalkulator

                ' Both degressive and progressive balance methods enable the coefficient; 2,5 is
                ' left set to show that the later method changes reset it.
                For Each metoda As RadioButton In {k.rdbDegresywnaBilansowa, k.rdbProgresywnaBilansowa}
                    Kliknij(metoda)
                    Assert.True(k.nmrWspółczynnikBilansowy.Enabled)
                    k.nmrWspółczynnikBilansowy.Value = 2.5D
                Next

                Kliknij(k.rdbJednorazowaBilansowa)
                Assert.Equal(1D, k.nmrWspółczynnikBilansowy.Value)
                Assert.False(k.nmrWspółczynnikBilansowy.Enabled)
                Assert.Equal("100", k.txtStawkaAmortyzacjiBilansowej.Text)
                Assert.False(k.txtStawkaAmortyzacjiBilansowej.Enabled)

                Kliknij(k.rdbDegresywnaBilansowa)
                k.nmrWspółczynnikBilansowy.Value = 2D
                ' Switching to linear clears the 100 left by the one-off method and unlocks the
                ' rate, while the coefficient 2 just set drops back to 1.
                Kliknij(k.rdbLiniowaBilansowa)
                Assert.Equal("", k.txtStawkaAmortyzacjiBilansowej.Text)
                Assert.True(k.txtStawkaAmortyzacjiBilansowej.Enabled)
                Assert.Equal(1D, k.nmrWspółczynnikBilansowy.Value)
                Assert.False(k.nmrWspółczynnikBilansowy.Enabled)

                Kliknij(k.rdbDegresywna)
                Kliknij(k.rdbJednorazowaBilansowa)
                ' Unticking the separate balance box keeps the tax method but resets the balance
                ' method to linear and locks the balance rate field.
                Kliknij(k.chbOddzielnaAmortyzacjaBilansowa)
                Assert.True(k.rdbDegresywna.Checked)
                Assert.True(k.rdbLiniowaBilansowa.Checked)
                Assert.False(k.txtStawkaAmortyzacjiBilansowej.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub BłędneDaneZatrzymująKalendarzZKomunikatem()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                Dim k = frmKalkulator
                Kliknij(k.rdbDegresywna)
                Wpisz(k.txtWartośćŚrodka, "5000")
                Assert.False(k.rdbJednorazowa.Enabled)
                Assert.True(k.rdbDegresywna.Checked)

                k.btnAmortyzacja.PerformClick()
                Assert.StartsWith("W celu wyznaczenia kalendarza", Komunikaty.Last())

                Wpisz(k.txtStawkaAmortyzacji, "60")
                k.nmrWspółczynnik.Value = 2D
                k.btnAmortyzacja.PerformClick()
                ' A rate of 60 times coefficient 2 gives 120, which is rejected with this message.
                Assert.Contains("po wymnożeniu przez współczynnik", Komunikaty.Last())

                Wpisz(k.txtWartośćNieamortyzowana, "1000")
                ' A value of 5000 with 1000 not depreciated allows at most 4000 written off, so
                ' 4000,01 is cleared and reported.
                Wpisz(k.txtDotychczasoweUmorzenie, "4000,01")
                Assert.Equal("", k.txtDotychczasoweUmorzenie.Text)
                Assert.StartsWith("Wartość dotychczasowego umorzenia nie może", Komunikaty.Last())

                Kliknij(k.chbOddzielnaAmortyzacjaBilansowa)
                Wpisz(k.txtStawkaAmortyzacjiBilansowej, "20")
                Wpisz(k.txtWartośćŚrodka, "")
                k.btnAmortyzacja.PerformClick()
                ' With the tax value empty, this message comes even though the balance rate is
                ' filled, and the schedule window stays hidden.
                Assert.StartsWith("Wartość początkowa środka trwałego dla celów podatkowych nie została", Komunikaty.Last())
                Assert.False(frmKalendarz.Visible)
            End Sub)
    End Sub

End Class
