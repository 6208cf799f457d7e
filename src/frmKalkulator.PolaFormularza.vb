' Validates and normalises the numeric text boxes of the calculator form and keeps the Double
' fields behind them in step with what is typed. Most boxes follow one pattern. Click empties the
' box. TextChanged rejects non-numeric text, parses the rest into its field (empty means 0) and
' checks it against related fields. Leave rounds the field to two decimals and writes it back with
' the N2 format. Clearing or reformatting a box reassigns Text, which re-enters that box's
' TextChanged handler, so a rejected box is reparsed as empty and its field set to 0. The book
' (Bilansowa) block is switched on and off as a whole by chbOddzielnaAmortyzacjaBilansowa, the
' limit handler derives the txtNKUP amount from the asset value, and the remaining buttons only
' open other forms.
Imports VB = Microsoft.VisualBasic
Partial Public Class frmKalkulator
    Inherits Form


#Region "-- Inputy formularza --"

    ''' <summary>
    ''' Keeps dblDotychczasoweUmorzenie in step with its box and enforces the rule: it must not
    ''' exceed dblWartośćŚrodka minus dblWartośćNieamortyzowana. It also decides whether
    ''' txtNKUPWUmorzeniu can be edited at all.
    ''' </summary>
    Private Sub txtDotychczasoweUmorzenie_TextChanged(sender As Object, e As EventArgs) Handles txtDotychczasoweUmorzenie.TextChanged
        ' The empty Then branch lets numeric text and empty text fall through to parsing; only
        ' non-empty, non-numeric text is rejected.
        If IsNumeric(txtDotychczasoweUmorzenie.Text) = True Then
        ElseIf txtDotychczasoweUmorzenie.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Dotychczasowe umorzenie środka trwałego musi być liczbą!")
            ' Clearing the text re-enters this handler with an empty box, which sets the field to
            ' 0 and disables txtNKUPWUmorzeniu, so the outer call can just exit.
            txtDotychczasoweUmorzenie.Text = ""
            txtDotychczasoweUmorzenie.Focus()
            Exit Sub
        End If

        If txtDotychczasoweUmorzenie.Text = "" Then
            dblDotychczasoweUmorzenie = 0
            ' The cost part of accumulated depreciation makes sense only when some depreciation is
            ' entered, so txtNKUPWUmorzeniu is enabled only while this box holds text.
            txtNKUPWUmorzeniu.Enabled = False
        Else
            ' If TryParse fails it leaves the field at 0 rather than throwing.
            Double.TryParse(txtDotychczasoweUmorzenie.Text, dblDotychczasoweUmorzenie)
            txtNKUPWUmorzeniu.Enabled = True
        End If
        ' The other box is re-read here so the cross-check uses its current text rather than a
        ' field value that may be stale.
        If txtWartośćNieamortyzowana.Text = "" Then
            dblWartośćNieamortyzowana = 0
        Else
            Double.TryParse(txtWartośćNieamortyzowana.Text, dblWartośćNieamortyzowana)
        End If
        ' Uses dblWartośćŚrodka as the class last stored it; it is not re-read from its box here.
        ' Example: a value of 100000 with 10000 non-depreciable allows at most 90000, so 95000 is
        ' rejected.
        If dblDotychczasoweUmorzenie > dblWartośćŚrodka - dblWartośćNieamortyzowana Then
            MsgBox("Wartość dotychczasowego umorzenia nie może być większa niż wartość początkowa środka trwałego pomniejszona o wartość nie podlegającą amortyzacji!")
            txtDotychczasoweUmorzenie.Text = ""
            txtDotychczasoweUmorzenie.Focus()
            Exit Sub
        Else

        End If
    End Sub

    ''' <summary>
    ''' Clicking empties the box so a new value can be typed; the resulting TextChanged resets
    ''' dblWartośćNieamortyzowana to 0.
    ''' </summary>
    Private Sub txtWartośćNieamortyzowana_Click(sender As Object, e As EventArgs) Handles txtWartośćNieamortyzowana.Click
        txtWartośćNieamortyzowana.Text = ""
    End Sub

    Private Sub txtWartośćNieamortyzowana_Leave(sender As Object, e As EventArgs) Handles txtWartośćNieamortyzowana.Leave
        If txtWartośćNieamortyzowana.Text = "" Then Exit Sub
        ' Rounds with Math.Round's default half-to-even rule, e.g. 1234.5678 becomes 1234.57.
        ' Writing the N2 text back raises TextChanged, so the formatted text is validated and
        ' parsed again.
        Double.TryParse(txtWartośćNieamortyzowana.Text, dblWartośćNieamortyzowana)
        dblWartośćNieamortyzowana = Math.Round(dblWartośćNieamortyzowana, 2)
        txtWartośćNieamortyzowana.Text = dblWartośćNieamortyzowana.ToString("N2")
    End Sub

    ''' <summary>
    ''' Mirror of the accumulated-depreciation check: the non-depreciable part plus accumulated
    ''' depreciation must together fit within dblWartośćŚrodka.
    ''' </summary>
    Private Sub txtWartośćNieamortyzowana_TextChanged(sender As Object, e As EventArgs) Handles txtWartośćNieamortyzowana.TextChanged
        If IsNumeric(txtWartośćNieamortyzowana.Text) = True Then
        ElseIf txtWartośćNieamortyzowana.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Wartość nie podlegająca amortyzacji środka trwałego musi być liczbą!")
            txtWartośćNieamortyzowana.Text = ""
            txtWartośćNieamortyzowana.Focus()
            Exit Sub
        End If
        If txtWartośćNieamortyzowana.Text = "" Then
            dblWartośćNieamortyzowana = 0
        Else
            Double.TryParse(txtWartośćNieamortyzowana.Text, dblWartośćNieamortyzowana)
        End If
        If txtDotychczasoweUmorzenie.Text = "" Then
            dblDotychczasoweUmorzenie = 0
        Else
            Double.TryParse(txtDotychczasoweUmorzenie.Text, dblDotychczasoweUmorzenie)
        End If
        ' Example: a value of 50000 with 45000 already written off leaves room for at most 5000
        ' non-depreciable; 6000 is rejected.
        If dblWartośćNieamortyzowana > dblWartośćŚrodka - dblDotychczasoweUmorzenie Then
            MsgBox("Wartość nie podlegająca amortyzacji nie może być większa niż wartość początkowa środka trwałego pomniejszona o wartość dotychczasowego umorzenia!")
            txtWartośćNieamortyzowana.Text = ""
            txtWartośćNieamortyzowana.Focus()
            Exit Sub
        Else

        End If
    End Sub

    ''' <summary>
    ''' txtNKUPWUmorzeniu is cleared along with txtNKUP because its value is bounded by txtNKUP (see
    ''' the second check in txtNKUPWUmorzeniu_TextChanged).
    ''' </summary>
    Private Sub txtNKUP_Click(sender As Object, e As EventArgs) Handles txtNKUP.Click
        txtNKUP.Text = ""
        txtNKUPWUmorzeniu.Text = ""
    End Sub

    Private Sub txtNKUP_Leave(sender As Object, e As EventArgs) Handles txtNKUP.Leave
        If txtNKUP.Text = "" Then Exit Sub
        ' Same round-and-reformat step as the other Leave handlers; the reformatted text passes
        ' back through txtNKUP_TextChanged.
        Double.TryParse(txtNKUP.Text, dblNKUP)
        dblNKUP = Math.Round(dblNKUP, 2)
        txtNKUP.Text = dblNKUP.ToString("N2")
    End Sub

    ''' <summary>
    ''' Bounds dblNKUP by dblWartośćŚrodka minus dblWartośćNieamortyzowana. This handler also runs
    ''' when txtLimit_TextChanged writes a computed amount into txtNKUP, so that amount gets the
    ''' same check.
    ''' </summary>
    Private Sub txtNKUP_TextChanged(sender As Object, e As EventArgs) Handles txtNKUP.TextChanged
        If IsNumeric(txtNKUP.Text) = True Then
        ElseIf txtNKUP.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Wartość kosztów NKUP amortyzacji środka trwałego musi być liczbą!")
            txtNKUP.Text = ""
            txtNKUP.Focus()
            Exit Sub
        End If
        If txtNKUP.Text = "" Then
            dblNKUP = 0
        Else
            Double.TryParse(txtNKUP.Text, dblNKUP)
        End If
        If txtWartośćNieamortyzowana.Text = "" Then
            dblWartośćNieamortyzowana = 0
        Else
            Double.TryParse(txtWartośćNieamortyzowana.Text, dblWartośćNieamortyzowana)
        End If
        ' Example: a value of 80000 with 5000 non-depreciable allows dblNKUP up to 75000.
        If dblNKUP > dblWartośćŚrodka - dblWartośćNieamortyzowana Then
            MsgBox("Wartość kosztów NKUP amortyzacji nie może być większa niż wartość początkowa środka trwałego pomniejszona o wartość nie podlegającą amortyzacji!")
            txtNKUP.Text = ""
            txtNKUP.Focus()
            Exit Sub
        Else

        End If
    End Sub

    Private Sub txtNKUPWUmorzeniu_Click(sender As Object, e As EventArgs) Handles txtNKUPWUmorzeniu.Click
        txtNKUPWUmorzeniu.Text = ""
    End Sub

    Private Sub txtNKUPWUmorzeniu_Leave(sender As Object, e As EventArgs) Handles txtNKUPWUmorzeniu.Leave
        If txtNKUPWUmorzeniu.Text = "" Then Exit Sub
        Double.TryParse(txtNKUPWUmorzeniu.Text, dblNKUPWUmorzeniu)
        dblNKUPWUmorzeniu = Math.Round(dblNKUPWUmorzeniu, 2)
        txtNKUPWUmorzeniu.Text = dblNKUPWUmorzeniu.ToString("N2")
    End Sub

    ''' <summary>
    ''' Applies two upper bounds in turn: first the accumulated depreciation, then the total NKUP
    ''' amount. The first failure clears the box and stops.
    ''' </summary>
    Private Sub txtNKUPWUmorzeniu_TextChanged(sender As Object, e As EventArgs) Handles txtNKUPWUmorzeniu.TextChanged
        If IsNumeric(txtNKUPWUmorzeniu.Text) = True Then
        ElseIf txtNKUPWUmorzeniu.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Wartość kosztów NKUP w dotychczasowym umorzeniu środka trwałego musi być liczbą!")
            txtNKUPWUmorzeniu.Text = ""
            txtNKUPWUmorzeniu.Focus()
            Exit Sub
        End If
        If txtNKUPWUmorzeniu.Text = "" Then
            dblNKUPWUmorzeniu = 0
        Else
            Double.TryParse(txtNKUPWUmorzeniu.Text, dblNKUPWUmorzeniu)
        End If
        If txtDotychczasoweUmorzenie.Text = "" Then
            dblDotychczasoweUmorzenie = 0
        Else
            Double.TryParse(txtDotychczasoweUmorzenie.Text, dblDotychczasoweUmorzenie)
        End If
        ' Example: accumulated depreciation 5000 and NKUP 3000. Entering 6000 fails this first
        ' check; entering 4000 passes it but fails the NKUP check below.
        If dblNKUPWUmorzeniu > dblDotychczasoweUmorzenie Then
            MsgBox("Wartość kosztów NKUP w dotychczasowym umorzeniu środka trwałego nie może być większa niż cała wartość dotychczasowego umorzenia środka trwałego!")
            txtNKUPWUmorzeniu.Text = ""
            txtNKUPWUmorzeniu.Focus()
            Exit Sub
        Else
            ' txtNKUP is re-read only when the first check passes, so dblNKUP is refreshed here
            ' just before it is compared.
            If txtNKUP.Text = "" Then
                dblNKUP = 0
            Else
                Double.TryParse(txtNKUP.Text, dblNKUP)
            End If
            If dblNKUPWUmorzeniu > dblNKUP Then
                MsgBox("Wartość kosztów NKUP w dotychczasowym umorzeniu środka trwałego nie może być większa niż cała wartość NKUP w wartości początkowej środka trwałego!")
                txtNKUPWUmorzeniu.Text = ""
                txtNKUPWUmorzeniu.Focus()
                Exit Sub
            Else

            End If
        End If
    End Sub

#End Region

#Region "---- Limit amortyzacji ----"

    ''' <summary>
    ''' Runs whenever the limit box changes, including programmatic writes. An empty limit does
    ''' nothing; otherwise the part of the asset value above the limit is written into txtNKUP.
    ''' </summary>
    Private Sub txtLimit_TextChanged(sender As Object, e As EventArgs) Handles txtLimit.TextChanged
        Dim erolim, kosztynkup As Double
        If txtLimit.Text = "" Then Exit Sub
        Double.TryParse(txtLimit.Text, erolim)
        ' After the message the method does not return; the comparison below uses whatever
        ' dblWartośćŚrodka already holds.
        If txtWartośćŚrodka.Text = "" Then
            MsgBox("Nie wprowadzono wartości początkowej samochodu osobowego!" & vbCrLf &
                   "Limit kosztów KUP amortyzacji samochodu osobowego nie mógł zostać wprowadzony automatycznie!")
        Else
            Double.TryParse(txtWartośćŚrodka.Text, dblWartośćŚrodka)
        End If
        ' When the value does not exceed the limit, txtNKUP is left as it was. Example: a value of
        ' 200000 against a limit of 150000 writes 50000.00 into txtNKUP.
        If dblWartośćŚrodka > erolim Then
            kosztynkup = dblWartośćŚrodka - erolim
            kosztynkup = Math.Round(kosztynkup, 2)
            ' Assigning the text raises txtNKUP_TextChanged, which parses it into dblNKUP and
            ' checks it against the asset value.
            txtNKUP.Text = kosztynkup.ToString("n2")
            MsgBox("Uwaga!" & vbCrLf &
                   "Wartość początkowa samochodu osobowego przekracza limit przeliczonej kwoty 20.000 EUR obowiązujący dla kosztów uzyskania przychodów!" & vbCrLf &
                   "Kalkulator automatycznie wyliczył i wprowadził wartość kosztów nie będących kosztami uzyskania przychodów w wysokości przekroczonego limitu!")
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The limit is recomputed by WyliczLimit each time the manual rate box loses focus.
    ''' </summary>
    Private Sub txtKursRęczny_Leave(sender As Object, e As EventArgs) Handles txtKursRęczny.Leave
        WyliczLimit()
    End Sub

#End Region

#Region "--Promocja--"

    Private Sub btnInneProdukty_Click(sender As Object, e As EventArgs) Handles btnInneProdukty.Click
        ' Opens the frmInneProdukty form without waiting for it to close.
        frmInneProdukty.Show()
    End Sub

#End Region

#Region "---- Objaśnienia tooltips ----"

    Private Sub btnObjaśnienia_Click(sender As Object, e As EventArgs) Handles btnObjaśnienia.Click
        ' Opens the frmObjaśnienia form without waiting for it to close.
        frmObjaśnienia.Show()
    End Sub

#End Region

#Region "---- Blok amortyzacji bilansowej ----"

    ''' <summary>
    ''' Switches the whole book-depreciation block on or off. Turning it off also restores the
    ''' defaults: linear method, multiplier 1, step 0.1, start date equal to the acceptance date,
    ''' and empty value boxes.
    ''' </summary>
    Private Sub chbOddzielnaAmortyzacjaBilansowa_Click(sender As Object, e As EventArgs) Handles chbOddzielnaAmortyzacjaBilansowa.Click
        If chbOddzielnaAmortyzacjaBilansowa.Checked = True Then
            dtpDataAmortyzacjiBilansowej.Enabled = True
            txtWartośćŚrodkaBilansowa.Enabled = True
            txtStawkaAmortyzacjiBilansowej.Enabled = True
            rdbLiniowaBilansowa.Enabled = True
            rdbDegresywnaBilansowa.Enabled = True
            rdbProgresywnaBilansowa.Enabled = True
            rdbJednorazowaBilansowa.Enabled = True
            btnWyznaczStawkęBilansową.Enabled = True
            ' The multiplier box is not enabled here; rdbLiniowaBilansowa_CheckedChanged opens it
            ' only for the degressive and progressive methods. The non-depreciable, residual and
            ' accumulated-depreciation boxes wait for a positive book value.
            nmrSkok.Enabled = True
            If txtWartośćŚrodka.Text = "" Then
            Else
                ' Copying the tax value raises txtWartośćŚrodkaBilansowa_TextChanged, which stores
                ' the book value and, if it is above zero, enables the dependent book boxes.
                txtWartośćŚrodkaBilansowa.Text = txtWartośćŚrodka.Text
            End If
        Else
            ' The book method goes back to linear first: leaving one-off re-enables the rate box,
            ' which the lines below then disable.
            rdbLiniowaBilansowa.Checked = True
            dtpDataAmortyzacjiBilansowej.Enabled = False
            txtWartośćŚrodkaBilansowa.Enabled = False
            txtWartośćNieamortyzowanaBilansowa.Enabled = False
            txtWartośćRezydualnaBilansowa.Enabled = False
            txtDotychczasoweUmorzenieBilansowe.Enabled = False
            txtStawkaAmortyzacjiBilansowej.Enabled = False
            rdbLiniowaBilansowa.Enabled = False
            rdbDegresywnaBilansowa.Enabled = False
            rdbProgresywnaBilansowa.Enabled = False
            rdbNaturalnaBilansowa.Enabled = False
            rdbJednorazowaBilansowa.Enabled = False
            btnWyznaczStawkęBilansową.Enabled = False
            ' The multiplier is reset before it is locked, so a later re-enable starts from 1
            ' regardless of what was chosen before.
            nmrWspółczynnikBilansowy.Value = 1D
            nmrSkok.Value = 0.1D
            nmrWspółczynnikBilansowy.Enabled = False
            nmrSkok.Enabled = False

            ' DateSerial rebuilds the acceptance date from its year, month and day, dropping any
            ' time part. The book start date therefore lands at midnight of the acceptance day.
            dtpDataAmortyzacjiBilansowej.Value = DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value), Microsoft.VisualBasic.DateAndTime.Day(dtpDataPrzyjęcia.Value))
            txtDotychczasoweUmorzenieBilansowe.Text = ""
            txtWartośćRezydualnaBilansowa.Text = ""
            txtStawkaAmortyzacjiBilansowej.Text = ""
            txtWartośćNieamortyzowanaBilansowa.Text = ""
            ' The book value box is cleared last; its TextChanged sets dblWartośćŚrodkaBilansowa
            ' to 0 and keeps the dependent boxes disabled.
            txtWartośćŚrodkaBilansowa.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Wired to both TextChanged and ValueChanged, so one edit can run the check twice; the second
    ''' run sees a date that already passes.
    ''' </summary>
    Private Sub dtpDataAmortyzacjiBilansowej_TextChanged(sender As Object, e As EventArgs) Handles dtpDataAmortyzacjiBilansowej.TextChanged, dtpDataAmortyzacjiBilansowej.ValueChanged
        ' The comparison is against midnight of the acceptance day, so any time on that day
        ' passes. Only an earlier calendar day is rejected.
        If dtpDataAmortyzacjiBilansowej.Value < DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value), Microsoft.VisualBasic.DateAndTime.Day(dtpDataPrzyjęcia.Value)) Then
            ' Resetting Value raises the change events again. The new value is not earlier than
            ' the acceptance day's midnight, so the nested call does not repeat the message.
            dtpDataAmortyzacjiBilansowej.Value = dtpDataPrzyjęcia.Value
            MsgBox("Data rozpoczęcia amortyzacji bilansowej nie może być wcześniejsza niż dzień przyjęcia środka trwałego do używania.")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' The non-depreciable, residual and accumulated-depreciation limits all depend on the book
    ''' value, so all three are cleared together with it.
    ''' </summary>
    Private Sub txtWartośćŚrodkaBilansowa_Click(sender As Object, e As EventArgs) Handles txtWartośćŚrodkaBilansowa.Click
        txtWartośćŚrodkaBilansowa.Text = ""
        txtDotychczasoweUmorzenieBilansowe.Text = ""
        txtWartośćNieamortyzowanaBilansowa.Text = ""
        txtWartośćRezydualnaBilansowa.Text = ""
    End Sub

    Private Sub txtWartośćŚrodkaBilansowa_TextChanged(sender As Object, e As EventArgs) Handles txtWartośćŚrodkaBilansowa.TextChanged
        If IsNumeric(txtWartośćŚrodkaBilansowa.Text) = True Then
        ElseIf txtWartośćŚrodkaBilansowa.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Wartość początkowa środka trwałego musi być liczbą z przedziału od 1.000 zł do 100.000.000 zł!")
            txtWartośćŚrodkaBilansowa.Text = ""
            txtWartośćŚrodkaBilansowa.Focus()
            Exit Sub
        End If
        If txtWartośćŚrodkaBilansowa.Text = "" Then
            dblWartośćŚrodkaBilansowa = 0
        Else
            Double.TryParse(txtWartośćŚrodkaBilansowa.Text, dblWartośćŚrodkaBilansowa)
        End If
        ' The dependent boxes open only for a positive value; empty, zero, negative or unparsable
        ' input disables them. Disabling them does not clear their text.
        If dblWartośćŚrodkaBilansowa > 0 Then
            txtDotychczasoweUmorzenieBilansowe.Enabled = True
            txtWartośćRezydualnaBilansowa.Enabled = True
            txtWartośćNieamortyzowanaBilansowa.Enabled = True
        Else
            txtDotychczasoweUmorzenieBilansowe.Enabled = False
            txtWartośćNieamortyzowanaBilansowa.Enabled = False
            txtWartośćRezydualnaBilansowa.Enabled = False
        End If
    End Sub

    Private Sub txtWartośćŚrodkaBilansowa_Leave(sender As Object, e As EventArgs) Handles txtWartośćŚrodkaBilansowa.Leave
        If txtWartośćŚrodkaBilansowa.Text = "" Then Exit Sub
        Double.TryParse(txtWartośćŚrodkaBilansowa.Text, dblWartośćŚrodkaBilansowa)
        dblWartośćŚrodkaBilansowa = Math.Round(dblWartośćŚrodkaBilansowa, 2)
        txtWartośćŚrodkaBilansowa.Text = dblWartośćŚrodkaBilansowa.ToString("N2")
    End Sub

    Private Sub txtWartośćNieamortyzowanaBilansowa_Click(sender As Object, e As EventArgs) Handles txtWartośćNieamortyzowanaBilansowa.Click
        txtWartośćNieamortyzowanaBilansowa.Text = ""
    End Sub

    Private Sub txtWartośćNieamortyzowanaBilansowa_Leave(sender As Object, e As EventArgs) Handles txtWartośćNieamortyzowanaBilansowa.Leave
        If txtWartośćNieamortyzowanaBilansowa.Text = "" Then Exit Sub
        ' Same round-to-two-decimals and N2 reformat as the tax-side boxes; the reformatted text
        ' re-enters the box's TextChanged check.
        Double.TryParse(txtWartośćNieamortyzowanaBilansowa.Text, dblWartośćNieamortyzowanaBilansowa)
        dblWartośćNieamortyzowanaBilansowa = Math.Round(dblWartośćNieamortyzowanaBilansowa, 2)
        txtWartośćNieamortyzowanaBilansowa.Text = dblWartośćNieamortyzowanaBilansowa.ToString("N2")
    End Sub

    Private Sub txtWartośćNieamortyzowanaBilansowa_TextChanged(sender As Object, e As EventArgs) Handles txtWartośćNieamortyzowanaBilansowa.TextChanged
        If IsNumeric(txtWartośćNieamortyzowanaBilansowa.Text) = True Then
        ElseIf txtWartośćNieamortyzowanaBilansowa.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Wartość nie podlegająca amortyzacji środka trwałego musi być liczbą!")
            txtWartośćNieamortyzowanaBilansowa.Text = ""
            txtWartośćNieamortyzowanaBilansowa.Focus()
            Exit Sub
        End If

        If txtWartośćNieamortyzowanaBilansowa.Text = "" Then
            dblWartośćNieamortyzowanaBilansowa = 0
        Else
            Double.TryParse(txtWartośćNieamortyzowanaBilansowa.Text, dblWartośćNieamortyzowanaBilansowa)
        End If
        If txtDotychczasoweUmorzenieBilansowe.Text = "" Then
            dblDotychczasoweUmorzenieBilansowe = 0
        Else
            Double.TryParse(txtDotychczasoweUmorzenieBilansowe.Text, dblDotychczasoweUmorzenieBilansowe)
        End If
        ' Book counterpart of the tax check. It compares against dblWartośćŚrodkaBilansowa, which
        ' txtWartośćŚrodkaBilansowa_TextChanged keeps current.
        If dblWartośćNieamortyzowanaBilansowa > dblWartośćŚrodkaBilansowa - dblDotychczasoweUmorzenieBilansowe Then
            MsgBox("Wartość nie podlegająca amortyzacji nie może być większa niż wartość początkowa środka trwałego pomniejszona o wartość dotychczasowego umorzenia!")
            txtWartośćNieamortyzowanaBilansowa.Text = ""
            txtWartośćNieamortyzowanaBilansowa.Focus()
            Exit Sub
        Else

        End If
    End Sub

    Private Sub txtWartośćRezydualnaBilansowa_Click(sender As Object, e As EventArgs) Handles txtWartośćRezydualnaBilansowa.Click
        txtWartośćRezydualnaBilansowa.Text = ""
    End Sub

    Private Sub txtWartośćRezydualnaBilansowa_Leave(sender As Object, e As EventArgs) Handles txtWartośćRezydualnaBilansowa.Leave
        If txtWartośćRezydualnaBilansowa.Text = "" Then Exit Sub
        ' Rounds and reformats the residual value; the new text is rechecked by
        ' txtWartośćRezydualnaBilansowa_TextChanged.
        Double.TryParse(txtWartośćRezydualnaBilansowa.Text, dblWartośćRezydualnaBilansowa)
        dblWartośćRezydualnaBilansowa = Math.Round(dblWartośćRezydualnaBilansowa, 2)
        txtWartośćRezydualnaBilansowa.Text = dblWartośćRezydualnaBilansowa.ToString("N2")
    End Sub

    Private Sub txtWartośćRezydualnaBilansowa_TextChanged(sender As Object, e As EventArgs) Handles txtWartośćRezydualnaBilansowa.TextChanged
        If IsNumeric(txtWartośćRezydualnaBilansowa.Text) = True Then
        ElseIf txtWartośćRezydualnaBilansowa.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Wartość rezydualna środka trwałego musi być liczbą!")
            txtWartośćRezydualnaBilansowa.Text = ""
            txtWartośćRezydualnaBilansowa.Focus()
            Exit Sub
        End If
        If txtWartośćRezydualnaBilansowa.Text = "" Then
            dblWartośćRezydualnaBilansowa = 0
        Else
            Double.TryParse(txtWartośćRezydualnaBilansowa.Text, dblWartośćRezydualnaBilansowa)
        End If
        If txtWartośćNieamortyzowanaBilansowa.Text = "" Then
            dblWartośćNieamortyzowanaBilansowa = 0
        Else
            Double.TryParse(txtWartośćNieamortyzowanaBilansowa.Text, dblWartośćNieamortyzowanaBilansowa)
        End If
        ' Accumulated depreciation is not part of this bound. Example: a book value of 60000 with
        ' 10000 non-depreciable allows a residual value of up to 50000.
        If dblWartośćRezydualnaBilansowa > dblWartośćŚrodkaBilansowa - dblWartośćNieamortyzowanaBilansowa Then
            MsgBox("Wartość rezydualna środka trwałego nie może być większa niż jego wartość początkowa pomniejszona o wartość nie podlegającą amortyzacji!")
            txtWartośćRezydualnaBilansowa.Text = ""
            txtWartośćRezydualnaBilansowa.Focus()
            Exit Sub
        Else

        End If
    End Sub

    Private Sub txtDotychczasoweUmorzenieBilansowe_Click(sender As Object, e As EventArgs) Handles txtDotychczasoweUmorzenieBilansowe.Click
        txtDotychczasoweUmorzenieBilansowe.Text = ""
    End Sub

    Private Sub txtDotychczasoweUmorzenieBilansowe_Leave(sender As Object, e As EventArgs) Handles txtDotychczasoweUmorzenieBilansowe.Leave
        If txtDotychczasoweUmorzenieBilansowe.Text = "" Then Exit Sub
        ' Rounds and reformats the book accumulated depreciation; the new text is rechecked by its
        ' TextChanged handler.
        Double.TryParse(txtDotychczasoweUmorzenieBilansowe.Text, dblDotychczasoweUmorzenieBilansowe)
        dblDotychczasoweUmorzenieBilansowe = Math.Round(dblDotychczasoweUmorzenieBilansowe, 2)
        txtDotychczasoweUmorzenieBilansowe.Text = dblDotychczasoweUmorzenieBilansowe.ToString("N2")
    End Sub

    Private Sub txtDotychczasoweUmorzenieBilansowe_TextChanged(sender As Object, e As EventArgs) Handles txtDotychczasoweUmorzenieBilansowe.TextChanged
        If IsNumeric(txtDotychczasoweUmorzenieBilansowe.Text) = True Then
        ElseIf txtDotychczasoweUmorzenieBilansowe.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Dotychczasowe umorzenie środka trwałego musi być liczbą!")
            txtDotychczasoweUmorzenieBilansowe.Text = ""
            txtDotychczasoweUmorzenieBilansowe.Focus()
            Exit Sub
        End If
        If txtDotychczasoweUmorzenieBilansowe.Text = "" Then
            dblDotychczasoweUmorzenieBilansowe = 0
        Else
            Double.TryParse(txtDotychczasoweUmorzenieBilansowe.Text, dblDotychczasoweUmorzenieBilansowe)
        End If
        If txtWartośćNieamortyzowanaBilansowa.Text = "" Then
            dblWartośćNieamortyzowanaBilansowa = 0
        Else
            Double.TryParse(txtWartośćNieamortyzowanaBilansowa.Text, dblWartośćNieamortyzowanaBilansowa)
        End If
        ' Example: a book value of 60000 with 10000 non-depreciable caps accumulated book
        ' depreciation at 50000.
        If dblDotychczasoweUmorzenieBilansowe > dblWartośćŚrodkaBilansowa - dblWartośćNieamortyzowanaBilansowa Then
            MsgBox("Wartość dotychczasowego umorzenia nie może być większa niż wartość początkowa środka trwałego pomniejszona o wartość nie podlegającą amortyzacji!")
            txtDotychczasoweUmorzenieBilansowe.Text = ""
            txtDotychczasoweUmorzenieBilansowe.Focus()
            Exit Sub
        Else

        End If
    End Sub

    Private Sub btnWyznaczStawkęBilansową_Click(sender As Object, e As EventArgs) Handles btnWyznaczStawkęBilansową.Click
        ' Opens the frmStawkaLiniowej form without waiting for it to close.
        frmStawkaLiniowej.Show()
    End Sub

    ''' <summary>
    ''' Only the degressive and progressive book methods take the multiplier; every other method sets it
    ''' back to 1,0 and locks it.
    ''' </summary>
    Private Sub rdbLiniowaBilansowa_CheckedChanged(sender As Object, e As EventArgs) Handles rdbLiniowaBilansowa.CheckedChanged, rdbDegresywnaBilansowa.CheckedChanged, rdbProgresywnaBilansowa.CheckedChanged, rdbNaturalnaBilansowa.CheckedChanged, rdbJednorazowaBilansowa.CheckedChanged
        ' Wired to all five method buttons, so it fires both for the button being cleared and for
        ' the one being checked. The multiplier's final state depends only on which button ends up
        ' checked.
        If rdbDegresywnaBilansowa.Checked Or rdbProgresywnaBilansowa.Checked Then
            nmrWspółczynnikBilansowy.Enabled = True
        Else
            nmrWspółczynnikBilansowy.Value = 1D
            nmrWspółczynnikBilansowy.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck. It first forces the rate to 100 and locks it, then undoes
    ''' both when the button has just been cleared. Writing "100" goes through TextChanged but not
    ''' through Leave, so it is not reformatted to two decimals.
    ''' </summary>
    Private Sub rdbJednorazowaBilansowa_CheckedChanged(sender As Object, e As EventArgs) Handles rdbJednorazowaBilansowa.CheckedChanged
        txtStawkaAmortyzacjiBilansowej.Text = "100"
        txtStawkaAmortyzacjiBilansowej.Enabled = False
        If rdbJednorazowaBilansowa.Checked = False Then
            txtStawkaAmortyzacjiBilansowej.Text = ""
            txtStawkaAmortyzacjiBilansowej.Enabled = True
        End If
    End Sub

    Private Sub txtStawkaAmortyzacjiBilansowej_Click(sender As Object, e As EventArgs) Handles txtStawkaAmortyzacjiBilansowej.Click
        txtStawkaAmortyzacjiBilansowej.Text = ""
    End Sub

    Private Sub txtStawkaAmortyzacjiBilansowej_Leave(sender As Object, e As EventArgs) Handles txtStawkaAmortyzacjiBilansowej.Leave
        If txtStawkaAmortyzacjiBilansowej.Text = "" Then Exit Sub

        ' The value is rounded and formatted before the range test, so the test applies to the
        ' two-decimal value. Example: 0.499 becomes 0.50 and is rejected, while 1.5 and 100
        ' themselves are accepted.
        Double.TryParse(txtStawkaAmortyzacjiBilansowej.Text, dblStawkaAmortyzacjiBilansowej)
        dblStawkaAmortyzacjiBilansowej = Math.Round(dblStawkaAmortyzacjiBilansowej, 2)
        txtStawkaAmortyzacjiBilansowej.Text = dblStawkaAmortyzacjiBilansowej.ToString("N2")
        If txtStawkaAmortyzacjiBilansowej.Text <> "" And (dblStawkaAmortyzacjiBilansowej < 1.5 Or dblStawkaAmortyzacjiBilansowej > 100) Then
            MsgBox("Błąd danych!" & vbCrLf & "Stawka amortyzacji bilansowej środka trwałego musi być liczbą z przedziału od 1,5 do 100!")
            txtStawkaAmortyzacjiBilansowej.Text = ""
            txtStawkaAmortyzacjiBilansowej.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only checks that the text is numeric. The 1.5–100 range is enforced on Leave, so
    ''' intermediate values while typing, such as 1 on the way to 10, are not rejected here.
    ''' </summary>
    Private Sub txtStawkaAmortyzacjiBilansowej_TextChanged(sender As Object, e As EventArgs) Handles txtStawkaAmortyzacjiBilansowej.TextChanged
        If IsNumeric(txtStawkaAmortyzacjiBilansowej.Text) = True Then
        ElseIf txtStawkaAmortyzacjiBilansowej.Text <> "" Then
            MsgBox("Błąd danych!" & vbCrLf & "Stawka amortyzacji bilansowe środka trwałego musi być liczbą!")
            txtStawkaAmortyzacjiBilansowej.Text = ""
            txtStawkaAmortyzacjiBilansowej.Focus()
            Exit Sub
        End If
        ' An empty box stores 0 in dblStawkaAmortyzacjiBilansowej; this also happens when
        ' txtStawkaAmortyzacjiBilansowej_Leave clears an out-of-range rate.
        If txtStawkaAmortyzacjiBilansowej.Text = "" Then
            dblStawkaAmortyzacjiBilansowej = 0
        Else
            Double.TryParse(txtStawkaAmortyzacjiBilansowej.Text, dblStawkaAmortyzacjiBilansowej)
        End If
    End Sub

#End Region



End Class
