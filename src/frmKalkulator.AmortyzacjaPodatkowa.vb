' Drives the tax depreciation side of the calculator form. It fetches the EUR rate of the National
' Bank of Poland for the acceptance date, or falls back to a manually typed rate, and turns that
' rate into the 20 000 EUR limit in złoty. Choosing a KŚT group sets strGrupaKST and the statutory
' ceiling that the rate handlers check, and it enables the rate group only for symbol 741. Date
' pickers and method radio buttons keep the tax start date, the rate field and the coefficient
' consistent with each other. Value and rate fields are checked on every change and reformatted to
' two decimals on leaving, and the parsed numbers live in form-level fields shared across the
' class.
Partial Public Class frmKalkulator
    Inherits System.Windows.Forms.Form

    Function WpiszTabelę()

        ' The average rate is read from Mid and the selling rate from Ask, so this choice must
        ' match the request path PobierzKursWaluty used to load xml. Only the first Rate element's
        ' values are taken.
        If rdbKursŚredni.Checked Then

            txtTabela.Text =
                xml.<ExchangeRatesSeries>.<Rates>.<Rate>.<No>.Value
            txtDataTabeli.Text =
                xml.<ExchangeRatesSeries>.<Rates>.<Rate>.<EffectiveDate>.Value
            txtKurs.Text =
                xml.<ExchangeRatesSeries>.<Rates>.<Rate>.<Mid>.Value

        Else

            txtTabela.Text =
                xml.<ExchangeRatesSeries>.<Rates>.<Rate>.<No>.Value
            txtDataTabeli.Text =
                xml.<ExchangeRatesSeries>.<Rates>.<Rate>.<EffectiveDate>.Value
            txtKurs.Text =
                xml.<ExchangeRatesSeries>.<Rates>.<Rate>.<Ask>.Value

        End If

        ' The limit is recomputed at once, so txtLimit follows the rate just written.
        WyliczLimit()

    End Function

    ''' <summary>
    ''' Loads the rate for the acceptance date into the shared xml document and fills the table
    ''' fields through WpiszTabelę. When the date is in the future, before 2003, or the service
    ''' cannot be used, it clears those fields and shows the manual field instead. The future-date
    ''' and pre-2003 paths also disable the rate radio buttons, but the KursRęczny path does not
    ''' touch them.
    ''' </summary>
    Function PobierzKursWaluty()

        If My.Computer.Network.IsAvailable Then

            ' A reachable network first resets any earlier manual-entry state before the fetch is
            ' tried.
            lblWprowadźKurs.Visible = False
            txtKursRęczny.Visible = False
            txtKursRęczny.Text = ""
            rdbKursSprzedaży.Enabled = True
            rdbKursŚredni.Enabled = True

            Dim dataprzyjęcia As Date = dtpDataPrzyjęcia.Value
            Dim dzisiaj As Date = Today

            ' Only the date parts are compared, so a time of day on the picker value does not
            ' matter.
            If dataprzyjęcia.Date > dzisiaj.Date Then

                MsgBox("Uwaga!" & vbCrLf &
                        "Data przyjęcia środka trwałego do używania została wprowadzona jako starsza niż data dzisiesza!" & vbCrLf &
                        "Program nie może pobrać automatycznie kursów walut na dzień, którego jeszcze nie było!" & vbCrLf &
                        "W polu oznaczonym zielonym kolorem wprowadź ręcznie kurs średni NBP lub kurs sprzedaży NBP dla waluty EUR z dnia przyjęcia samochodu osobowego do używania!")
                lblWprowadźKurs.Visible = True
                txtKursRęczny.Visible = True
                txtTabela.Text = ""
                txtDataTabeli.Text = ""
                txtKurs.Text = ""
                txtLimit.Text = ""
                rdbKursSprzedaży.Enabled = False
                rdbKursŚredni.Enabled = False

                Exit Function

            End If

            ' This runs after the future check, so every date that reaches the request lies
            ' between the start of 2003 and today.
            If dtpDataPrzyjęcia.Value.Year < 2003 Then

                MsgBox("Automatyczne kursy walut pobierane są wyłącznie w zakresie lat: od początku 2003 r. do dnia dzisiejszego!" & vbCrLf &
                        "W polu oznaczonym zielonym kolorem wprowadź ręcznie kurs średni NBP lub kurs sprzedaży NBP dla waluty EUR z dnia przyjęcia samochodu osobowego do używania!")
                lblWprowadźKurs.Visible = True
                txtKursRęczny.Visible = True
                txtTabela.Text = ""
                txtDataTabeli.Text = ""
                txtKurs.Text = ""
                txtLimit.Text = ""
                rdbKursSprzedaży.Enabled = False
                rdbKursŚredni.Enabled = False

                Exit Function

            End If

            ' dtaData keeps the date the user chose, because the retry loop below moves the picker
            ' back and this copy is used to put it back.
            Dim dtaData As Date
            dtaData = dtpDataPrzyjęcia.Value
            Dim intRok, intMiesiąc, intDzień As Integer
            intRok = dtpDataPrzyjęcia.Value.Year
            intMiesiąc = dtpDataPrzyjęcia.Value.Month
            intDzień = dtpDataPrzyjęcia.Value.Day
            Dim strMiesiąc, strDzień As String
            Dim strPobieranaData As String

            ' Month and day are padded to two digits, so month 3 becomes "03" while 11 stays "11",
            ' giving the yyyy-MM-dd form built into the request path.
            If intMiesiąc > 9 Then
                strMiesiąc = intMiesiąc
            Else
                strMiesiąc = ("0" & intMiesiąc)
            End If

            If intDzień > 9 Then
                strDzień = intDzień
            Else
                strDzień = ("0" & intDzień)
            End If

            strPobieranaData = intRok & "-" & strMiesiąc & "-" & strDzień

            ' Any failure in either load jumps to Zaklinowanie. A day with no published table,
            ' such as a weekend or holiday, is answered with 404: the acceptance date moves back
            ' one day and Resume reruns the failed load with the new date. Any other failure ends
            ' the fetch with manual entry.
            On Error GoTo Zaklinowanie

            ' The a path is later read for Mid and the c path for Ask in WpiszTabelę, so both
            ' places read the same radio button and stay in agreement.
            If rdbKursŚredni.Checked Then

                xml = XDocument.Load("http://api.nbp.pl/api/exchangerates/rates/a/eur/" & strPobieranaData & "/?format=xml")

            Else

                xml = XDocument.Load("http://api.nbp.pl/api/exchangerates/rates/c/eur/" & strPobieranaData & "?format=xml")

            End If

            ' After a successful load the picker returns to the user's date. A change of value
            ' runs the ValueChanged handler, so this also recomputes the amortization start dates
            ' that the step-back loop had shifted.
            dtpDataPrzyjęcia.Value = dtaData

            WpiszTabelę()

            Exit Function

Zaklinowanie:

            ' The error counts as a day without a table only when it is a WebException carrying an
            ' HTTP reply with status 404. A failure with no HTTP reply gives Nothing here, and any
            ' other status fails the test, so both restore the date and go to manual entry.
            Dim odpowiedź As System.Net.HttpWebResponse = TryCast(TryCast(Err.GetException(), System.Net.WebException)?.Response, System.Net.HttpWebResponse)
            If odpowiedź Is Nothing OrElse odpowiedź.StatusCode <> System.Net.HttpStatusCode.NotFound Then
                dtpDataPrzyjęcia.Value = dtaData
                GoTo KursRęczny
            End If

            ' A request for a Sunday that answers 404 is retried for Saturday, then Friday. Each
            ' step back also rewrites the amortization start dates through the ValueChanged
            ' handler.
            dtpDataPrzyjęcia.Value = dtpDataPrzyjęcia.Value.AddDays(-1)

            ' The date string is rebuilt exactly as before the first request, because Resume
            ' re-evaluates the whole failing statement, including the URL concatenation that reads
            ' strPobieranaData.
            intRok = dtpDataPrzyjęcia.Value.Year
            intMiesiąc = dtpDataPrzyjęcia.Value.Month
            intDzień = dtpDataPrzyjęcia.Value.Day

            If intMiesiąc > 9 Then
                strMiesiąc = intMiesiąc
            Else
                strMiesiąc = ("0" & intMiesiąc)
            End If

            If intDzień > 9 Then
                strDzień = intDzień
            Else
                strDzień = ("0" & intDzień)
            End If

            strPobieranaData = intRok & "-" & strMiesiąc & "-" & strDzień

            ' Resume returns to the XDocument.Load statement that raised the error, inside
            ' whichever branch it was in. The loop goes on until a day with a table is found or a
            ' failure other than 404 occurs.
            Resume

        End If

        ' Reached when no network is available, or from Zaklinowanie when the rate service fails
        ' for another reason than a day without a table.
KursRęczny:
        ' The limit is cleared here as well; once txtKursRęczny is visible, WyliczLimit takes its
        ' rate from that field.
        MsgBox("Brak połączenia z internetem! Kurs waluty nie mógł zostać pobrany automatycznie!" & vbCrLf & vbCrLf &
               "W polu oznaczonym zielonym kolorem wprowadź ręcznie kurs średni NBP lub kurs sprzedaży NBP dla waluty EUR z dnia przyjęcia samochodu osobowego do używania!")
        lblWprowadźKurs.Visible = True
        txtKursRęczny.Visible = True
        txtTabela.Text = ""
        txtDataTabeli.Text = ""
        txtKurs.Text = ""
        txtLimit.Text = ""

    End Function

    ''' <summary>
    ''' Computes the 20 000 EUR limit in złoty from the active rate and writes it to txtLimit with
    ''' two decimals.
    ''' </summary>
    Function WyliczLimit()

        Dim kurs As Decimal
        Dim limit As Decimal
        Dim stringkurs As String

        ' The manual field decides the source: the typed rate while that field is shown, the
        ' fetched rate otherwise. An empty manual field counts as a zero rate.
        If Not txtKursRęczny.Visible Then
            stringkurs = txtKurs.Text
        Else
            If txtKursRęczny.Text = "" Then
                stringkurs = "0.00"
            Else
                stringkurs = txtKursRęczny.Text
            End If
        End If
        ' Decimal.TryParse uses the current culture. A failed parse leaves kurs at 0, which gives a
        ' limit of 0.00.
        stringkurs = Replace(stringkurs, ".", ",") ' Zamiana kropki na przecinek służy unknięciu problemów ze źle rzutowanym kursem jeżeli kropka na jest ustawiona jako separator dziesiętny w systemie windows.
        Decimal.TryParse(stringkurs, kurs)
        ' The limit is cut down to whole grosz, not rounded. A rate of 4.3215678 gives 86431.356,
        ' times 100 is 8643135.6, Int keeps 8643135, and the field shows 86431.35.
        limit = kurs * 20000
        limit = Int(limit * 100)
        limit = limit / 100
        txtLimit.Text = limit.ToString("n2")

    End Function

    ''' <summary>
    ''' The rate is fetched only when the calendar drop-down closes and the rate group is enabled,
    ''' which cmbGrupaKST allows only for group 741. Typing a date without opening the drop-down
    ''' does not fetch.
    ''' </summary>
    Private Sub dtpDataPrzyjęcia_CloseUp(sender As Object, e As EventArgs) Handles dtpDataPrzyjęcia.CloseUp

        If grpKursyWalut.Enabled Then PobierzKursWaluty()

    End Sub

    Private Sub dtpDataPrzyjęcia_TextChanged(sender As Object, e As EventArgs) Handles dtpDataPrzyjęcia.TextChanged, dtpDataPrzyjęcia.ValueChanged

        ' The tax start defaults to the first day of the month after acceptance. DateSerial rolls
        ' month 13 over, so an acceptance in December gives the first of January of the next year.
        ' The balance start copies the acceptance date.
        dtpDataAmortyzacjiPodatkowej.Value = DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1)
        dtpDataAmortyzacjiBilansowej.Value = dtpDataPrzyjęcia.Value

    End Sub

    Private Sub dtpDataAmortyzacjiPodatkowej_CloseUp(sender As Object, e As EventArgs) Handles dtpDataAmortyzacjiPodatkowej.CloseUp

        ' For one-off depreciation the start may fall on the acceptance day itself. DateSerial
        ' drops the time of day from the acceptance value, so only the calendar day is compared,
        ' and an earlier start is replaced by the acceptance date.
        If dtpDataAmortyzacjiPodatkowej.Value < DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value), Microsoft.VisualBasic.DateAndTime.Day(dtpDataPrzyjęcia.Value)) And rdbJednorazowa.Checked = True Then
            dtpDataAmortyzacjiPodatkowej.Value = dtpDataPrzyjęcia.Value
            MsgBox("Data rozpoczęcia amortyzacji jednorazowej nie może być wcześniejsza niż dzień przyjęcia środka trwałego do używania.")
        End If

        ' For the other methods the earliest start is the first day of the following month. The
        ' opposite rdbJednorazowa tests mean at most one of the two corrections applies.
        If dtpDataAmortyzacjiPodatkowej.Value < DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1) And rdbJednorazowa.Checked = False Then
            dtpDataAmortyzacjiPodatkowej.Value = DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1)
            MsgBox("Miesiąc rozpoczęcia amortyzacji podatkowej nie może być wcześniejszy niż miesiąc następny po miesiącu przyjęcia środka trwałego do używania.")
        End If

    End Sub

    ''' <summary>
    ''' Runs both when the one-off method is checked and when it is unchecked; the date check acts
    ''' only in the checked case.
    ''' </summary>
    Private Sub rdbJednorazowa_CheckedChanged(sender As Object, e As EventArgs) Handles rdbJednorazowa.CheckedChanged

        If dtpDataAmortyzacjiPodatkowej.Value < DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value), Microsoft.VisualBasic.DateAndTime.Day(dtpDataPrzyjęcia.Value)) And rdbJednorazowa.Checked = True Then
            dtpDataAmortyzacjiPodatkowej.Value = dtpDataPrzyjęcia.Value
            MsgBox("Data została dostosowana!" & vbCrLf &
                    "Data rozpoczęcia amortyzacji jednorazowej nie może być wcześniejsza niż data przyjęcia do użytkowania środka trwałego.")
        End If

        ' The rate is set to 100 with a coefficient of 1 on every change. Writing the text runs
        ' txtStawkaAmortyzacji_TextChanged, whose statutory ceiling is skipped while this method
        ' is checked.
        txtStawkaAmortyzacji.Text = "100"
        txtStawkaAmortyzacji.Enabled = False
        nmrWspółczynnik.Value = 1D
        nmrWspółczynnik.Enabled = False

        ' On unchecking, the rate field is cleared, which sets dblStawkaAmortyzacji to 0 in the
        ' text handler, and reopened for input. The coefficient stays disabled here and is enabled
        ' again by rdbLiniowa or rdbDegresywna when one of them is chosen.
        If rdbJednorazowa.Checked = False Then
            txtStawkaAmortyzacji.Text = ""
            txtStawkaAmortyzacji.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking. Each pass moves an early tax start to the first of the
    ''' following month unless the one-off method is checked.
    ''' </summary>
    Private Sub rdbLiniowa_CheckedChanged(sender As Object, e As EventArgs) Handles rdbLiniowa.CheckedChanged

        If dtpDataAmortyzacjiPodatkowej.Value < DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1) And rdbJednorazowa.Checked = False Then
            dtpDataAmortyzacjiPodatkowej.Value = DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1)
            MsgBox("Data została dostosowana!" & vbCrLf &
                    "Miesiąc rozpoczęcia amortyzacji podatkowej nie może być wcześniejszy niż miesiąc następny po miesiącu przyjęcia środka trwałego do używania.")
        End If

        ' Linear depreciation allows a coefficient up to 2. The value is reset to 1 before the
        ' maximum changes, so the new maximum is never below the current value.
        nmrWspółczynnik.Enabled = True
        nmrWspółczynnik.Value = 1D
        nmrWspółczynnik.Maximum = 2D

        ' Once a group is chosen, a rate above the statutory one is cut to it. Writing the text
        ' reruns the text handler, which then finds the rate equal to the ceiling.
        If strGrupaKST <> "" And rdbLiniowa.Checked Then

            If dblStawkaAmortyzacji > dblStawkaAmortyzacjiKontrolna Then
                MsgBox("Wprowadzona stawka amortyzacji podatkowej była większa niż określona w ustawie podatkowej dla tej grupy!" & vbCrLf &
                       "Stawka amortyzacji podatkowej została ograniczona do wysokości ustawowej!")
                txtStawkaAmortyzacji.Text = dblStawkaAmortyzacjiKontrolna
            End If

        End If

    End Sub

    Private Sub rdbDegresywna_CheckedChanged(sender As Object, e As EventArgs) Handles rdbDegresywna.CheckedChanged

        If dtpDataAmortyzacjiPodatkowej.Value < DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1) And rdbJednorazowa.Checked = False Then
            dtpDataAmortyzacjiPodatkowej.Value = DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1)
            MsgBox("Data została dostosowana!" & vbCrLf &
                    "Miesiąc rozpoczęcia amortyzacji podatkowej nie może być wcześniejszy niż miesiąc następny po miesiącu przyjęcia środka trwałego do używania.")
        End If

        nmrWspółczynnik.Enabled = True
        nmrWspółczynnik.Value = 1D
        ' Degressive depreciation allows a coefficient up to 3; the ceiling check below works like
        ' the one in the linear handler.
        nmrWspółczynnik.Maximum = 3D

        If strGrupaKST <> "" And rdbDegresywna.Checked Then

            If dblStawkaAmortyzacji > dblStawkaAmortyzacjiKontrolna Then
                MsgBox("Wprowadzona stawka amortyzacji podatkowej była większa niż określona w ustawie podatkowej dla tej grupy!" & vbCrLf &
                       "Stawka amortyzacji podatkowej została ograniczona do wysokości ustawowej!")
                txtStawkaAmortyzacji.Text = dblStawkaAmortyzacjiKontrolna
            End If

        End If

    End Sub

    Private Sub rdbIndywidualna_CheckedChanged(sender As Object, e As EventArgs) Handles rdbIndywidualna.CheckedChanged

        If dtpDataAmortyzacjiPodatkowej.Value < DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1) And rdbJednorazowa.Checked = False Then
            dtpDataAmortyzacjiPodatkowej.Value = DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1)
            MsgBox("Data została dostosowana!" & vbCrLf &
                    "Miesiąc rozpoczęcia amortyzacji podatkowej nie może być wcześniejszy niż miesiąc następny po miesiącu przyjęcia środka trwałego do używania.")
        End If

        ' The individual method has no coefficient, so it is held at 1 with a maximum of 1, set in
        ' that order. The rate button is enabled only while this method is checked, because this
        ' handler also runs on unchecking.
        nmrWspółczynnik.Enabled = False
        nmrWspółczynnik.Value = 1D
        nmrWspółczynnik.Maximum = 1D

        If rdbIndywidualna.Checked Then
            btnWyznaczStawkę.Enabled = True
        Else
            btnWyznaczStawkę.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Sets the starting state. The tax start goes to the first of the month after the picker's
    ''' initial date, and checking rdbLiniowa runs its handler, which enables the coefficient with a
    ''' maximum of 2.
    ''' </summary>
    Private Sub frmKalkulator_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dtpDataAmortyzacjiPodatkowej.Value = DateSerial(Year(dtpDataPrzyjęcia.Value), Month(dtpDataPrzyjęcia.Value) + 1, 1)
        rdbLiniowa.Checked = True
        rdbLiniowaBilansowa.Checked = True
        ' strPierwszaCyfra stays "1" until a group is chosen, when it becomes the first character
        ' of the group symbol.
        strPierwszaCyfra = "1"
        chbOddzielnaAmortyzacjaBilansowa.Enabled = True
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

    End Sub

    ''' <summary>
    ''' Both rate radio buttons fetch again on Click, which a radio button raises after checking
    ''' itself, so PobierzKursWaluty sees the new choice. Unlike the date picker, this path does not
    ''' test grpKursyWalut.Enabled.
    ''' </summary>
    Private Sub rdbKursŚredni_Click(sender As Object, e As EventArgs) Handles rdbKursŚredni.Click, rdbKursSprzedaży.Click

        PobierzKursWaluty()

    End Sub

    Private Sub txtWartośćŚrodka_Click(sender As Object, e As EventArgs) Handles txtWartośćŚrodka.Click

        ' Clicking clears the value together with the fields that depend on it. The empty text
        ' runs the text handler, which sets the value to 0 and disables those fields.
        txtWartośćŚrodka.Text = ""
        txtDotychczasoweUmorzenie.Text = ""
        txtWartośćNieamortyzowana.Text = ""
        txtNKUP.Text = ""
        txtNKUPWUmorzeniu.Text = ""

    End Sub

    Private Sub txtWartośćŚrodka_Leave(sender As Object, e As EventArgs) Handles txtWartośćŚrodka.Leave

        If txtWartośćŚrodka.Text = "" Then Exit Sub

        ' The value is rounded to two decimals and shown in N2 format with the current culture's
        ' separators. Setting the text runs the text handler again on the formatted string.
        Double.TryParse(txtWartośćŚrodka.Text, dblWartośćŚrodka)
        dblWartośćŚrodka = Math.Round(dblWartośćŚrodka, 2)
        txtWartośćŚrodka.Text = dblWartośćŚrodka.ToString("N2")

    End Sub

    Private Sub txtWartośćŚrodka_TextChanged(sender As Object, e As EventArgs) Handles txtWartośćŚrodka.TextChanged

        ' Any non-empty text that IsNumeric rejects is cleared at once with a message, and
        ' clearing reruns this handler with empty text. The range quoted in the message is checked
        ' in btnWyznaczStawkę_Click.
        If IsNumeric(txtWartośćŚrodka.Text) = False Then

            If txtWartośćŚrodka.Text <> "" Then
                MsgBox("Błąd danych!" & vbCrLf &
                      "Wartość początkowa środka trwałego musi być liczbą z przedziału od 1.000 zł do 100.000.000 zł!")
                txtWartośćŚrodka.Text = ""
                txtWartośćŚrodka.Focus()
                Exit Sub
            End If

        End If

        If txtWartośćŚrodka.Text = "" Then
            dblWartośćŚrodka = 0
        Else
            Double.TryParse(txtWartośćŚrodka.Text, dblWartośćŚrodka)
        End If

        ' Above 3500 the one-off method is not allowed. Where it was chosen, checking rdbLiniowa
        ' replaces it and runs its handler, which adjusts the start date and resets the coefficient.
        If dblWartośćŚrodka > 3500 Then
            rdbJednorazowa.Enabled = False
            If rdbJednorazowa.Checked Then rdbLiniowa.Checked = True
        Else
            rdbJednorazowa.Enabled = True
        End If

        ' txtDotychczasoweUmorzenie, txtWartośćNieamortyzowana and txtNKUP can be used only while
        ' the value is above 0, and an empty field counts as 0.
        If dblWartośćŚrodka > 0 Then
            txtDotychczasoweUmorzenie.Enabled = True
            txtWartośćNieamortyzowana.Enabled = True
            txtNKUP.Enabled = True
        Else
            txtDotychczasoweUmorzenie.Enabled = False
            txtWartośćNieamortyzowana.Enabled = False
            txtNKUP.Enabled = False
        End If

    End Sub

    Private Sub txtStawkaAmortyzacji_Click(sender As Object, e As EventArgs) Handles txtStawkaAmortyzacji.Click

        ' Clicking empties the rate, which the text handler turns into a rate of 0.
        txtStawkaAmortyzacji.Text = ""

    End Sub

    Private Sub txtStawkaAmortyzacji_TextChanged(sender As Object, e As EventArgs) Handles txtStawkaAmortyzacji.TextChanged

        ' Non-numeric text is rejected in the same way as for the asset value, and clearing reruns
        ' the handler with empty text.
        If IsNumeric(txtStawkaAmortyzacji.Text) = False Then

            If txtStawkaAmortyzacji.Text <> "" Then
                MsgBox("Błąd danych!" & vbCrLf &
                      "Stawka amortyzacji podatkowej środka trwałego musi być liczbą!")
                txtStawkaAmortyzacji.Text = ""
                txtStawkaAmortyzacji.Focus()
                Exit Sub
            End If

        End If

        If txtStawkaAmortyzacji.Text = "" Then
            dblStawkaAmortyzacji = 0
        Else
            Double.TryParse(txtStawkaAmortyzacji.Text, dblStawkaAmortyzacji)
        End If

        ' The statutory ceiling binds only linear and degressive depreciation, and only after a
        ' group has set dblStawkaAmortyzacjiKontrolna. For group 3, a typed 12 becomes 7, and the
        ' rerun this causes finds the values equal and stops.
        If strGrupaKST <> "" And rdbJednorazowa.Checked = False And rdbIndywidualna.Checked = False Then

            If dblStawkaAmortyzacji > dblStawkaAmortyzacjiKontrolna Then
                MsgBox("Wprowadzona stawka amortyzacji podatkowej była większa niż określona w ustawie podatkowej dla tej grupy!" & vbCrLf &
                       "Stawka amortyzacji podatkowej została ograniczona do wysokości ustawowej!")
                txtStawkaAmortyzacji.Text = dblStawkaAmortyzacjiKontrolna
            End If

        End If

    End Sub

    Private Sub txtStawkaAmortyzacji_Leave(sender As Object, e As EventArgs) Handles txtStawkaAmortyzacji.Leave

        If txtStawkaAmortyzacji.Text = "" Then Exit Sub

        Double.TryParse(txtStawkaAmortyzacji.Text, dblStawkaAmortyzacji)
        dblStawkaAmortyzacji = Math.Round(dblStawkaAmortyzacji, 2)
        txtStawkaAmortyzacji.Text = dblStawkaAmortyzacji.ToString("N2")

        ' The range 1.5 to 100 is checked after rounding, so 1.499 becomes 1.50 and passes, while
        ' 1.494 becomes 1.49 and is cleared.
        If txtStawkaAmortyzacji.Text <> "" And (dblStawkaAmortyzacji < 1.5 Or dblStawkaAmortyzacji > 100) Then
            MsgBox("Błąd danych!" & vbCrLf &
                   "Stawka amortyzacji podatkowej środka trwałego musi być liczbą z przedziału od 1,5 do 100!")
            txtStawkaAmortyzacji.Text = ""
            txtStawkaAmortyzacji.Focus()
        Else

        End If

    End Sub

    ''' <summary>
    ''' Opens frmWyznaczStawkę only when a group is chosen, the value field is not empty and the
    ''' parsed value lies between 1 000 and 100 000 000. Each failed check stops with a message.
    ''' </summary>
    Private Sub btnWyznaczStawkę_Click(sender As Object, e As EventArgs) Handles btnWyznaczStawkę.Click

        If strGrupaKST = "" Then
            MsgBox("Wybierz grupę KŚT środka trwałego by móc wyznaczyć stawkę amortyzacji indywidualnej!")
            Exit Sub
        End If

        If txtWartośćŚrodka.Text = "" Then
            MsgBox("Wprowadź wartość początkową środka trwałego by móc wyznaczyć stawkę amortyzacji indywidualnej!")
            Exit Sub
        End If

        If dblWartośćŚrodka < 1000 Or dblWartośćŚrodka > 100000000 Then
            MsgBox("Błąd danych!" & vbCrLf &
                      "Wartość początkowa środka trwałego musi być liczbą z przedziału od 1.000 zł do 100.000.000 zł!")
            txtWartośćŚrodka.Focus()
            Exit Sub
        End If

        frmWyznaczStawkę.Show()

    End Sub

    Private Sub txtDotychczasoweUmorzenie_Click(sender As Object, e As EventArgs) Handles txtDotychczasoweUmorzenie.Click

        ' Clicking clears the accumulated depreciation and txtNKUPWUmorzeniu along with it.
        txtDotychczasoweUmorzenie.Text = ""
        txtNKUPWUmorzeniu.Text = ""

    End Sub

    Private Sub txtDotychczasoweUmorzenie_Leave(sender As Object, e As EventArgs) Handles txtDotychczasoweUmorzenie.Leave

        If txtDotychczasoweUmorzenie.Text = "" Then Exit Sub

        ' Uses the same rounding and N2 formatting as the asset value; no range is checked here.
        Double.TryParse(txtDotychczasoweUmorzenie.Text, dblDotychczasoweUmorzenie)
        dblDotychczasoweUmorzenie = Math.Round(dblDotychczasoweUmorzenie, 2)
        txtDotychczasoweUmorzenie.Text = dblDotychczasoweUmorzenie.ToString("N2")

    End Sub

    ''' <summary>
    ''' Splits the chosen entry "SYMBOL - nazwa" into its parts and sets the statutory rate of the group,
    ''' which the rate handlers then use as the ceiling.
    ''' </summary>
    Private Sub cmbGrupaKST_TextChanged(sender As Object, e As EventArgs) Handles cmbGrupaKST.TextChanged, cmbGrupaKST.SelectedIndexChanged

        strLista = cmbGrupaKST.Text
        ' InStr counts from 1, so for "741 - name" it returns 4 and the symbol length is 3. The
        ' description starts after the three-character separator, at position 7 in that example.
        intDługośćNumeru = InStr(strLista, " - ") - 1

        strGrupa = Strings.Left(strLista, intDługośćNumeru)
        strOpis = Mid(strLista, intDługośćNumeru + 4)
        ' Only the first character of the symbol is kept, for example "7" for 741.
        strPierwszaCyfra = Strings.Left(strGrupa, 1)

        ' Roczne stawki amortyzacji z wykazu stawek (załącznik do ustaw o podatku dochodowym).
        Select Case strGrupa
            Case "10", "121"
                strStawkaPodgrupy = "2,5"
            Case "11", "122"
                strStawkaPodgrupy = "1,5"
            Case "2"
                strStawkaPodgrupy = "4,5"
            Case "3"
                strStawkaPodgrupy = "7"
            Case "4", "5"
                strStawkaPodgrupy = "14"
            Case "491"
                strStawkaPodgrupy = "30"
            Case "6"
                strStawkaPodgrupy = "10"
            ' Any symbol not listed, 741 included, gets a rate of 20.
            Case Else
                strStawkaPodgrupy = "20"
        End Select

        ' The rates are written with a decimal comma and parsed by Double.TryParse with the
        ' current culture into the ceiling that the rate handlers use.
        Double.TryParse(strStawkaPodgrupy, dblStawkaAmortyzacjiKontrolna)
        strGrupaKST = strGrupa
        txtWybranaGrupaSłownie.Text = strOpis

        If rdbJednorazowa.Checked = False And rdbIndywidualna.Checked = False Then
            ' Linear and degressive methods get the statutory rate written in, which runs the rate
            ' text handler. The one-off method keeps 100 and the individual method keeps its own
            ' rate.
            txtStawkaAmortyzacji.Text = strStawkaPodgrupy
        End If

        ' The 20 000 EUR limit applies only to passenger cars.
        grpKursyWalut.Enabled = (strGrupa = "741")

    End Sub

End Class
