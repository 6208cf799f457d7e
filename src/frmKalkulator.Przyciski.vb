' Validates the fixed-asset depreciation inputs and then opens frmKalendarz, with a second handler
' that closes the form. The depreciation click handler checks the tax value and rate, then the
' separate book value and rate when that option is ticked. It then multiplies each rate by its
' numeric coefficient for the chosen methods and re-checks the result. The parsed values go into
' form-level fields that the handler overwrites on each click. Any failed check shows a message
' and returns before frmKalendarz.Show is reached.
Imports System.Math


Partial Public Class frmKalkulator
    Inherits System.Windows.Forms.Form

    Private Sub btnAmortyzacja_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAmortyzacja.Click

        ' The tax value and rate are required only when book depreciation is not calculated
        ' separately. With it, they are read and checked here once both are filled in.
        If chbOddzielnaAmortyzacjaBilansowa.Checked = False Or (txtWartośćŚrodka.Text <> "" And txtStawkaAmortyzacji.Text <> "") Then     ' Sprawdzanie prawidłowości wprowadzonych danych niezbędnych do obliczenia kalendarza amortyzacji podatkowej

            ' When book depreciation is not separate, both tax fields are mandatory. When it is,
            ' this block runs only with both fields filled, so this check cannot fire.
            If txtWartośćŚrodka.Text = "" Or txtStawkaAmortyzacji.Text = "" Then
                MsgBox("W celu wyznaczenia kalendarza amortyzacji należy wprowadzić wartość początkową środka trwałego oraz stawkę rocznej amortyzacji!")
                Exit Sub
            End If

            ' The parse result is ignored because a failed TryParse leaves the field at 0. That
            ' value is below 1000 and is rejected by the range check that follows.
            Double.TryParse(txtWartośćŚrodka.Text, dblWartośćŚrodka)

            ' The value must lie in 1000–100000000 inclusive. For example, 999.99 or unparseable
            ' text (0) is rejected, while 1000 passes.
            If dblWartośćŚrodka < 1000 Or dblWartośćŚrodka > 100000000 Then
                MsgBox("Błąd danych!" & vbCrLf &
                       "Wartość początkowa środka trwałego musi być liczbą z przedziału od 1.000 zł do 100.000.000 zł!")
                txtWartośćŚrodka.Focus()
                Exit Sub
            End If

            ' As with the value, unparseable text yields 0 and falls below the 1.5 minimum.
            Double.TryParse(txtStawkaAmortyzacji.Text, dblStawkaAmortyzacji)

            ' The rate is a percentage in 1.5–100, checked here before any coefficient is applied.
            If dblStawkaAmortyzacji < 1.5 Or dblStawkaAmortyzacji > 100 Then
                MsgBox("Błąd danych!" & vbCrLf &
                       "Stawka amortyzacji podatkowej środka trwałego musi być liczbą z przedziału od 1,5 do 100!")
                txtStawkaAmortyzacji.Focus()
                Exit Sub
            End If

        End If

        If chbOddzielnaAmortyzacjaBilansowa.Checked = True Then     ' Sprawdzanie prawidłowości wprowadzonych danych niezbędnych do obliczenia kalendarza amortyzacji bilansowej

            ' With separate book depreciation ticked, both book fields become mandatory,
            ' independent of the tax fields.
            If txtWartośćŚrodkaBilansowa.Text = "" Or txtStawkaAmortyzacjiBilansowej.Text = "" Then
                MsgBox("Uwaga!" & vbCrLf &
                       "Zaznaczono opcję wyliczenia odrębnej amortyzacji bilansowej!" & vbCrLf &
                       "W celu wyznaczenia kalendarza amortyzacji bilansowej należy wprowadzić bilansową wartość początkową środka trwałego oraz stawkę rocznej amortyzacji bilansowej!")
                Exit Sub
            End If

            ' A failed parse gives 0, which the range check below rejects.
            Double.TryParse(txtWartośćŚrodkaBilansowa.Text, dblWartośćŚrodkaBilansowa)

            If dblWartośćŚrodkaBilansowa < 1000 Or dblWartośćŚrodkaBilansowa > 100000000 Then
                MsgBox("Błąd danych!" & vbCrLf &
                       "Wartość początkowa środka trwałego dla celów wyznaczania amortyzacji bilansowej musi być liczbą z przedziału od 1.000 zł do 100.000.000 zł!")
                txtWartośćŚrodkaBilansowa.Focus()
                Exit Sub
            End If

            Double.TryParse(txtStawkaAmortyzacjiBilansowej.Text, dblStawkaAmortyzacjiBilansowej)

            If dblStawkaAmortyzacjiBilansowej < 1.5 Or dblStawkaAmortyzacjiBilansowej > 100 Then
                MsgBox("Błąd danych!" & vbCrLf &
                       "Stawka amortyzacji bilansowej środka trwałego musi być liczbą z przedziału od 1,5 do 100!")
                txtStawkaAmortyzacjiBilansowej.Focus()
                Exit Sub
            End If

            ' The tax data must be either complete or left entirely empty. These two checks catch
            ' the half-filled cases that the first block skipped.
            If txtWartośćŚrodka.Text <> "" And txtStawkaAmortyzacji.Text = "" Then
                MsgBox("Stawka amortyzacji podatkowej nie została wprowadzona!" & vbCrLf &
                       "Dane dla celów amortyzacji podatkowej muszą zostać albo wprowadzone kompletnie albo należy je pozostawić puste we wszystkich polach!")
                Exit Sub
            End If

            If txtWartośćŚrodka.Text = "" And txtStawkaAmortyzacji.Text <> "" Then
                MsgBox("Wartość początkowa środka trwałego dla celów podatkowych nie została wprowadzona!" & vbCrLf &
                       "Dane dla celów amortyzacji podatkowej muszą zostać albo wprowadzone kompletnie albo należy je pozostawić puste we wszystkich polach!")
                Exit Sub
            End If

        End If

        ' The coefficient applies to the book rate only for the progressive and degressive book
        ' methods. The field is re-parsed from the text box on every click, so repeated clicks do
        ' not compound the multiplier.
        If (rdbProgresywnaBilansowa.Checked = True Or rdbDegresywnaBilansowa.Checked = True) And chbOddzielnaAmortyzacjaBilansowa.Checked = True Then     ' Stawka amortyzacji od uwzględnieniem mnożnika dla metod progresywnej i degresywnej wyliczania odpisów amortyzacji bilansowej, a także kontrola prawidłowości kalkulacji

            dblWspółczynnikBilansowy = nmrWspółczynnikBilansowy.Value

            ' For example, rate 10 with coefficient 2 gives 20, which passes. Coefficient 12 would
            ' give 120 and be rejected below.
            dblStawkaAmortyzacjiBilansowej = dblWspółczynnikBilansowy * dblStawkaAmortyzacjiBilansowej

            If dblStawkaAmortyzacjiBilansowej < 1.5 Or dblStawkaAmortyzacjiBilansowej > 100 Then
                MsgBox("Błąd danych!" & vbCrLf &
                    "Stawka amortyzacji bilansowej dla amortyzacji środka trwałego (po wymnożeniu przez współczynnik amortyzacji bilansowej) musi być liczbą z przedziału od 1,5 do 100!" & vbCrLf &
                       "Obecnie stawka ta po uwzględnieniu mnożnika współczynnika amortyzacji bilansowej wynosi: " & dblStawkaAmortyzacjiBilansowej & " %")
                txtStawkaAmortyzacjiBilansowej.Focus()
                Exit Sub
            End If
        End If

        ' Tax value non-empty guarantees the rate was also filled and freshly parsed above. The
        ' multiplication therefore always starts from the typed rate.
        If (rdbLiniowa.Checked = True Or rdbDegresywna.Checked = True Or rdbIndywidualna.Checked = True) And txtWartośćŚrodka.Text <> "" Then     ' Stawka amortyzacji od uwzględnieniem mnożnika dla metod degresywnej, liniowej i indywidualnej, a także kontrola prawidłowości kalkulacji

            Dim dblWspółczynnik As Double

            ' The control's Decimal value is converted to Double for the multiplication.
            dblWspółczynnik = nmrWspółczynnik.Value

            dblStawkaAmortyzacji = dblWspółczynnik * dblStawkaAmortyzacji

            ' This re-checks the product against the same 1.5–100 range. The message shows the
            ' multiplied figure so the user sees which coefficient pushed it out.
            If dblStawkaAmortyzacji < 1.5 Or dblStawkaAmortyzacji > 100 Then
                MsgBox("Błąd danych!" & vbCrLf &
                       "Stawka amortyzacji podatkowej dla amortyzacji środka trwałego (po wymnożeniu przez współczynnik amortyzacji podatkowej) musi być liczbą z przedziału od 1,5 do 100!" & vbCrLf &
                       "Obecnie stawka ta po uwzględnieniu mnożnika współczynnika amortyzacji podatkowej wynosi: " & dblStawkaAmortyzacji & " %")
                txtStawkaAmortyzacji.Focus()
                Exit Sub
            End If

        End If

        ' This point is reached only after every applicable check has passed, with the multiplied
        ' rates stored in the form-level fields.
        frmKalendarz.Show()

    End Sub


    ''''''''''''''''''''''''' Pozostałe procedury

    Private Sub btnZakończ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnZakończ.Click

        ' Closing this form ends the calculator window.
        Me.Close()

    End Sub

End Class
