' Builds a fixed asset's depreciation card from the values entered on the main calculator window
' and draws its monthly write-offs as labels. The tax write-off is split into a deductible (KUP)
' and a non-deductible (NKUP) part, and the book write-off appears in its own column. Load reads
' the inputs and derives the shared amounts. It then calls PlanAmortyzacji once for tax and once
' for the book schedule, and walks every month between the two plans' first and last month. On
' that walk it draws year headers, monthly amounts, yearly totals and a final total. Months are
' keyed as year * 12 + month - 1.
Imports System.Data.OleDb

Partial Public Class frmKalendarz
    Inherits System.Windows.Forms.Form

#Region "Utworzenie Etykiety"
    'utworzenie kontrolki newLabel

    Private WithEvents newLabel As Label
#End Region

#Region "Obsługa przycisku Powrót"
    ''' <summary>
    ''' Load assigns these fields only inside its branch for a filled-in asset value, so zeroing
    ''' them here keeps an empty entry from reusing this card's amounts.
    ''' </summary>
    Private Sub btnPowrót_Click(ByVal sender As Object,
                                ByVal e As EventArgs) Handles btnPowrót.Click
        'ustawienie wartości nieamortyzowanej palcówki na wartości
        'początkową
        dblWartośćNieamortyzowana = 0
        dblWartośćKUP = 0
        dblDotychczasoweUmorzenie = 0

        'zamykamy formularzy3
        Me.Close()
    End Sub
#End Region

#Region "Wyliczenie kalendarza amortyzacji"
    ''' <summary>
    ''' Reads the main window through its default instance, fills the card and draws the tax and book
    ''' schedules month by month. Without separate book depreciation the book schedule is the tax one;
    ''' with it, empty tax fields mean there is no tax schedule.
    ''' </summary>
    Private Sub frmKalendarz_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim dblWartośćŚrodka, dblStawkaPodatkowa, dblWspółczynnik, dblNKUPWWartości As Double
        Dim strMetoda As String = ""
        Dim strMetodaBilansowa As String

        ' With no asset value, the tax inputs and the method are not read, so strMetoda stays
        ' empty and the tax plan comes out empty.
        If frmKalkulator.txtWartośćŚrodka.Text <> "" Then
            dblWartośćŚrodka = frmKalkulator.dblWartośćŚrodka
            dblStawkaPodatkowa = frmKalkulator.dblStawkaAmortyzacji
            dblWspółczynnik = frmKalkulator.nmrWspółczynnik.Value
            ' TryParse stores 0 when the text does not parse, so blank optional fields count as
            ' zero.
            Double.TryParse(frmKalkulator.txtWartośćNieamortyzowana.Text, dblWartośćNieamortyzowana)
            Double.TryParse(frmKalkulator.txtDotychczasoweUmorzenie.Text, dblDotychczasoweUmorzenie)
            Double.TryParse(frmKalkulator.txtNKUP.Text, dblNKUPWWartości)
            Double.TryParse(frmKalkulator.txtNKUPWUmorzeniu.Text, dblNKUPWUmorzeniu)
            ' If no method button is checked, strMetoda stays empty; PlanAmortyzacji then returns
            ' no months.
            If frmKalkulator.rdbLiniowa.Checked Then strMetoda = "liniowa"
            If frmKalkulator.rdbDegresywna.Checked Then strMetoda = "degresywna"
            If frmKalkulator.rdbIndywidualna.Checked Then strMetoda = "indywidualna"
            If frmKalkulator.rdbJednorazowa.Checked Then strMetoda = "jednorazowa"
        End If
        ' The start month is read even when the value is empty, because the book schedule may
        ' still need it as its start.
        intRokRozpoczęcia = frmKalkulator.dtpDataAmortyzacjiPodatkowej.Value.Year
        intMiesiącRozpoczęcia = frmKalkulator.dtpDataAmortyzacjiPodatkowej.Value.Month
        ' Example: value 10000, non-depreciable 0, prior write-off 2000, NKUP in value 1000, NKUP
        ' already written off 200 gives KUP written off 1800, base 8000, NKUP still to go 800 and
        ' KUP still to go 7200.
        dblKUPWUmorzeniu = dblDotychczasoweUmorzenie - dblNKUPWUmorzeniu
        dblWartośćPodlegającaAmortyzacji = dblWartośćŚrodka - dblWartośćNieamortyzowana - dblDotychczasoweUmorzenie
        dblNKUP = Math.Round(dblNKUPWWartości - dblNKUPWUmorzeniu, 2)
        dblKUP = dblWartośćPodlegającaAmortyzacji - dblNKUP

        ' Only with separate book depreciation are the book fields read from their own inputs;
        ' otherwise they copy the tax ones.
        If frmKalkulator.chbOddzielnaAmortyzacjaBilansowa.Checked Then
            dblWartośćŚrodkaBilansowa = frmKalkulator.dblWartośćŚrodkaBilansowa
            Double.TryParse(frmKalkulator.txtWartośćNieamortyzowanaBilansowa.Text, dblWartośćNieamortyzowanaBilansowa)
            Double.TryParse(frmKalkulator.txtWartośćRezydualnaBilansowa.Text, dblWartośćRezydualnaBilansowa)
            Double.TryParse(frmKalkulator.txtDotychczasoweUmorzenieBilansowe.Text, dblDotychczasoweUmorzenieBilansowe)
            dblStawkaAmortyzacjiBilansowej = frmKalkulator.dblStawkaAmortyzacjiBilansowej
            dblWspółczynnikBilansowy = frmKalkulator.nmrWspółczynnikBilansowy.Value
            dblSkok = frmKalkulator.nmrSkok.Value
            intRokRozpoczęciaBilansowy = frmKalkulator.dtpDataAmortyzacjiBilansowej.Value.Year
            intMiesiącRozpoczęciaBilansowy = frmKalkulator.dtpDataAmortyzacjiBilansowej.Value.Month
            ' Linear is the default; a checked degressive, progressive or one-off button overrides
            ' it.
            strMetodaBilansowa = "liniowa"
            If frmKalkulator.rdbDegresywnaBilansowa.Checked Then strMetodaBilansowa = "degresywna"
            If frmKalkulator.rdbProgresywnaBilansowa.Checked Then strMetodaBilansowa = "progresywna"
            If frmKalkulator.rdbJednorazowaBilansowa.Checked Then strMetodaBilansowa = "jednorazowa"
        Else
            dblWartośćŚrodkaBilansowa = dblWartośćŚrodka
            dblWartośćNieamortyzowanaBilansowa = dblWartośćNieamortyzowana
            dblDotychczasoweUmorzenieBilansowe = dblDotychczasoweUmorzenie
            dblStawkaAmortyzacjiBilansowej = dblStawkaPodatkowa
            dblWspółczynnikBilansowy = dblWspółczynnik
            intRokRozpoczęciaBilansowy = intRokRozpoczęcia
            intMiesiącRozpoczęciaBilansowy = intMiesiącRozpoczęcia
            strMetodaBilansowa = strMetoda
        End If
        ' Unlike the tax base, the book base subtracts the residual value but not the prior
        ' write-off, which PlanAmortyzacji takes as a separate argument.
        dblWartośćPodlegającaAmortyzacjiBilansowej = dblWartośćŚrodkaBilansowa - dblWartośćNieamortyzowanaBilansowa - dblWartośćRezydualnaBilansowa

        'Karta środka trwałego
        txtNazwaŚrodka.Text = frmKalkulator.txtNazwaŚrodka.Text
        txtGrupaKST.Text = frmKalkulator.strGrupaKST
        txtWybranaGrupaSłownie.Text = frmKalkulator.txtWybranaGrupaSłownie.Text
        txtStawkaPodatkowa.Text = dblStawkaPodatkowa.ToString("n2")
        txtStawkaAmortyzacjiBilansowej.Text = dblStawkaAmortyzacjiBilansowej.ToString("n2")
        txtWspółczynnik.Text = dblWspółczynnik.ToString("n1")
        txtWspółczynnikBilansowy.Text = dblWspółczynnikBilansowy.ToString("n1")
        lblRodzajAmortyzacji.Text = strMetoda
        lblRodzajAmortyzacjiBilansowej.Text = strMetodaBilansowa
        txtWartośćŚrodka.Text = dblWartośćŚrodka.ToString("n2")
        txtWartośćNieamortyzowana.Text = dblWartośćNieamortyzowana.ToString("n2")
        ' KUP in the asset value is the depreciable value less the NKUP part of the value, not of
        ' the remaining amount.
        txtKUPWWartościŚrodka.Text = (dblWartośćŚrodka - dblWartośćNieamortyzowana - dblNKUPWWartości).ToString("n2")
        txtDotychczasoweUmorzenie.Text = dblDotychczasoweUmorzenie.ToString("n2")
        txtWartośćPodlegającaAmortyzacji.Text = dblWartośćPodlegającaAmortyzacji.ToString("n2")
        txtKUP.Text = dblKUP.ToString("n2")
        txtWartośćŚrodkaBilansowa.Text = dblWartośćŚrodkaBilansowa.ToString("n2")
        txtWartośćNieamortyzowanaBilansowa.Text = dblWartośćNieamortyzowanaBilansowa.ToString("n2")
        txtWartośćRezydualnaBilansowa.Text = dblWartośćRezydualnaBilansowa.ToString("n2")
        txtDotychczasoweUmorzenieBilansowe.Text = dblDotychczasoweUmorzenieBilansowe.ToString("n2")
        ' What is still to write off for the books is the book base less the book write-off
        ' already made.
        txtWartośćDoZamortyzowaniaBilansowa.Text = (dblWartośćPodlegającaAmortyzacjiBilansowej - dblDotychczasoweUmorzenieBilansowe).ToString("n2")
        lblDotychczasoweUmorzenie.Text = dblDotychczasoweUmorzenie.ToString("n2")
        lblKUPWUmorzeniu.Text = dblKUPWUmorzeniu.ToString("n2")
        lblNKUPWUmorzeniu.Text = dblNKUPWUmorzeniu.ToString("n2")
        lblDotychczasoweUmorzenieBilansowe.Text = dblDotychczasoweUmorzenieBilansowe.ToString("n2")

        'Plany odpisów: numer miesiąca (rok * 12 + miesiąc - 1) i kwota odpisu
        Dim planPodatkowy As SortedDictionary(Of Integer, Double) = PlanAmortyzacji(dblWartośćŚrodka - dblWartośćNieamortyzowana, dblDotychczasoweUmorzenie, dblStawkaPodatkowa, dblWspółczynnik, 0, strMetoda, intRokRozpoczęcia * 12 + intMiesiącRozpoczęcia - 1)
        Dim planBilansowy As SortedDictionary(Of Integer, Double) = PlanAmortyzacji(dblWartośćPodlegającaAmortyzacjiBilansowej, dblDotychczasoweUmorzenieBilansowe, dblStawkaAmortyzacjiBilansowej, dblWspółczynnikBilansowy, dblSkok, strMetodaBilansowa, intRokRozpoczęciaBilansowy * 12 + intMiesiącRozpoczęciaBilansowy - 1)
        ' The walk covers every month from the earlier plan's first month to the later plan's last
        ' one, so each schedule may have months without an entry.
        Dim miesiące As List(Of Integer) = planPodatkowy.Keys.Concat(planBilansowy.Keys).ToList()
        Dim intOd, intDo As Integer
        ' With both plans empty, the range 1 to 0 makes the loop run no times.
        If miesiące.Count > 0 Then
            intOd = miesiące.Min()
            intDo = miesiące.Max()
        Else
            intOd = 1
        End If
        ' Each bar's value rises once per plan entry, so a non-empty plan ends exactly at its
        ' maximum; the floor of 1 covers an empty plan.
        ProgressBar1.Maximum = Math.Max(planPodatkowy.Count, 1)
        ProgressBar2.Maximum = Math.Max(planBilansowy.Count, 1)

        intWiersz = WierszPoczątkowy
        For intMiesiąc As Integer = intOd To intDo
            ' These fields now hold the year and month being drawn, overwriting the start date
            ' read earlier.
            intRokRozpoczęcia = intMiesiąc \ 12
            intMiesiącRozpoczęcia = intMiesiąc Mod 12 + 1
            ' A year header goes before the first month drawn and before every January.
            If intMiesiąc = intOd Or intMiesiącRozpoczęcia = 1 Then MalowanieLat()
            MalowanieMiesięcy()

            If planPodatkowy.TryGetValue(intMiesiąc, dblAmortyzacjaPodatkowaMiesięczna) Then
                ' NKUP takes its share of each month in the ratio of the NKUP still to go to the whole
                ' amount still to go; the last month takes exactly what is left of it.
                If intMiesiąc = planPodatkowy.Keys.Last() Then
                    ' Yearly running totals are added only at year end, so NKUP from earlier years
                    ' is the tax running total minus the KUP running total; this year's NKUP so
                    ' far is subtracted as well.
                    dblAmortyzacjaMiesięcznaNKUP = dblNKUP - (dblSumaAmortyzacjiPodatkowejNarastająco - dblSumaAmortyzacjiKUPNarastająco) - dblSumaAmortyzacjiNKUPRazem
                Else
                    ' Example: a month of 100.00 with NKUP 800 and base 8000 gives 10.00 NKUP and
                    ' 90.00 KUP.
                    dblAmortyzacjaMiesięcznaNKUP = dblAmortyzacjaPodatkowaMiesięczna * dblNKUP / dblWartośćPodlegającaAmortyzacji
                End If
                dblAmortyzacjaMiesięcznaNKUP = Math.Round(dblAmortyzacjaMiesięcznaNKUP, 2)
                ' KUP is taken as the rest of the month, so KUP and NKUP always add up to the
                ' monthly amount.
                dblAmortyzacjaMiesięcznaKUP = Math.Round(dblAmortyzacjaPodatkowaMiesięczna - dblAmortyzacjaMiesięcznaNKUP, 2)
                MalowanieKwoty(160, dblAmortyzacjaPodatkowaMiesięczna)
                MalowanieKwoty(349, dblAmortyzacjaMiesięcznaKUP)
                MalowanieKwoty(538, dblAmortyzacjaMiesięcznaNKUP)
                ' Each addition is rounded to grosze so the yearly totals do not drift from the
                ' drawn amounts.
                dblSumaAmortyzacjiPodatkowejRazem = Math.Round(dblSumaAmortyzacjiPodatkowejRazem + dblAmortyzacjaPodatkowaMiesięczna, 2)
                dblSumaAmortyzacjiKUPRazem = Math.Round(dblSumaAmortyzacjiKUPRazem + dblAmortyzacjaMiesięcznaKUP, 2)
                dblSumaAmortyzacjiNKUPRazem = Math.Round(dblSumaAmortyzacjiNKUPRazem + dblAmortyzacjaMiesięcznaNKUP, 2)
                ProgressBar1.Value = ProgressBar1.Value + 1
            End If

            ' The book amount is drawn on the same row as the tax amounts for that month, or alone
            ' when the tax plan has no entry.
            If planBilansowy.TryGetValue(intMiesiąc, dblAmortyzacjaBilansowaMiesięczna) Then
                MalowanieKwoty(727, dblAmortyzacjaBilansowaMiesięczna)
                dblSumaAmortyzacjiBilansowejRazem = Math.Round(dblSumaAmortyzacjiBilansowejRazem + dblAmortyzacjaBilansowaMiesięczna, 2)
                ProgressBar2.Value = ProgressBar2.Value + 1
            End If

            ' December and the last month of the walk close a year: its totals are drawn and then
            ' moved into the running totals.
            If intMiesiącRozpoczęcia = 12 Or intMiesiąc = intDo Then
                MalowanieNazwy()
                MalowanieRazem()
                MalowanieRazemKUP()
                MalowanieRazemNKUP()
                MalowanieRazemBilansowe()
                dblSumaAmortyzacjiPodatkowejNarastająco = Math.Round(dblSumaAmortyzacjiPodatkowejNarastająco + dblSumaAmortyzacjiPodatkowejRazem, 2)
                dblSumaAmortyzacjiKUPNarastająco = Math.Round(dblSumaAmortyzacjiKUPNarastająco + dblSumaAmortyzacjiKUPRazem, 2)
                dblSumaAmortyzacjiBilansowejNarastającej = Math.Round(dblSumaAmortyzacjiBilansowejNarastającej + dblSumaAmortyzacjiBilansowejRazem, 2)
                ' Zeroed so the next year's totals start fresh; the NKUP running total is not kept
                ' and is derived where needed.
                dblSumaAmortyzacjiPodatkowejRazem = 0
                dblSumaAmortyzacjiKUPRazem = 0
                dblSumaAmortyzacjiNKUPRazem = 0
                dblSumaAmortyzacjiBilansowejRazem = 0
            End If
        Next

        ' The grand totals add the whole schedule to what was written off before it.
        dblSumaAmortyzacjiPodatkowejRazem = dblSumaAmortyzacjiPodatkowejNarastająco
        dblSumaAmortyzacjiKUPRazem = dblSumaAmortyzacjiKUPNarastająco
        ' NKUP has no running total of its own, so its grand total is the tax total minus the KUP
        ' total.
        dblSumaAmortyzacjiNKUPRazem = dblSumaAmortyzacjiPodatkowejNarastająco - dblSumaAmortyzacjiKUPNarastająco
        dblSumaAmortyzacjiBilansowejRazem = dblSumaAmortyzacjiBilansowejNarastającej
        MalowanieNazwySumyKońcowej()
        MalowanieSumyKońcowej()
        Last()
    End Sub

    ''' <summary>
    ''' Monthly write-offs, rounded to grosze, from the first month until the base is reached; the
    ''' last month takes exactly what remains. Degressive switches to linear from the first year whose
    ''' amount falls below the linear one; progressive raises the coefficient by dblSkokRoczny a year.
    ''' </summary>
    Private Function PlanAmortyzacji(ByVal dblPodstawa As Double, ByVal dblUmorzenie As Double, ByVal dblStawka As Double, ByVal dblMnożnik As Double,
                                     ByVal dblSkokRoczny As Double, ByVal strMetoda As String, ByVal intMiesiąc As Integer) As SortedDictionary(Of Integer, Double)
        Dim plan As New SortedDictionary(Of Integer, Double)
        ' The amount still to write off is rounded to grosze so the loop can reach exactly zero.
        Dim dblPozostało As Double = Math.Round(dblPodstawa - dblUmorzenie, 2)
        Dim dblRoczna, dblOdpis As Double
        ' Example: base 10000, rate 20, coefficient 2 gives a linear yearly amount of 1000.
        Dim dblRocznaLiniowa As Double = dblPodstawa * dblStawka / dblMnożnik / 100
        Dim intRok As Integer
        Dim blnLiniowa As Boolean

        ' An empty method stops the loop before any month is added.
        Do While dblPozostało > 0 And strMetoda <> ""
            ' The yearly amount is set in the first month and again each January, whose key is
            ' divisible by 12.
            If intRok = 0 Or intMiesiąc Mod 12 = 0 Then
                intRok = intRok + 1
                Select Case strMetoda
                    Case "degresywna"
                        ' Example with the figures above: 20% of 10000 remaining is 2000, above
                        ' 1000, so degressive stays. Once a year falls below 1000, blnLiniowa
                        ' keeps linear for all later years.
                        dblRoczna = dblPozostało * dblStawka / 100
                        If blnLiniowa Or dblRoczna < dblRocznaLiniowa Then
                            blnLiniowa = True
                            dblRoczna = dblRocznaLiniowa
                        End If
                    Case "progresywna"
                        ' Example: base 10000, rate 10, coefficient 1, step 0.5 gives 1000 in year
                        ' 1 and 1500 in year 2.
                        dblRoczna = dblPodstawa * dblStawka / dblMnożnik * (dblMnożnik + (intRok - 1) * dblSkokRoczny) / 100
                    Case "jednorazowa"
                        ' Twelve times the remainder makes the monthly amount at least the
                        ' remainder, so everything is written off in the first month.
                        dblRoczna = dblPozostało * 12
                    Case Else
                        ' Linear and individual both use the full rate on the base, ignoring the
                        ' coefficient.
                        dblRoczna = dblPodstawa * dblStawka / 100
                End Select
            End If
            ' Example: 2000 a year gives 166.67 a month; near the end the smaller remainder is
            ' taken instead.
            dblOdpis = Math.Min(Math.Round(dblRoczna / 12, 2), dblPozostało)
            ' Keys rise by one each pass, so Add never meets a duplicate month.
            plan.Add(intMiesiąc, dblOdpis)
            dblPozostało = Math.Round(dblPozostało - dblOdpis, 2)
            intMiesiąc = intMiesiąc + 1
        Loop
        Return plan
    End Function

    ''' <summary>
    ''' One monthly amount in the column at KolumnaPoczątkowa + intKolumna, on the row drawn last.
    ''' </summary>
    Private Sub MalowanieKwoty(ByVal intKolumna As Integer, ByVal dblKwota As Double)
        ' Each call makes a new label; newLabel refers only to the latest one, and the form's
        ' Controls collection keeps them all.
        newLabel = New Label
        With newLabel
            .Size = New Point(110, 18)
            .Location = New Point(KolumnaPoczątkowa + intKolumna, intWiersz)
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 10, FontStyle.Regular)
            .Text = dblKwota.ToString("n2")
        End With
        Me.Controls.Add(newLabel)
    End Sub
#End Region

End Class
