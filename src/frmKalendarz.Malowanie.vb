Partial Class frmKalendarz
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the strMiesiąc field as well as returning it.
    ''' </summary>
    Public Function NazwaMiesiącaSłownie(ByVal intMiesiącRozpoczęcia As Integer)
        ' A value outside 1 to 12 matches no case, so strMiesiąc keeps its old value and the name
        ' from the previous call is returned.
        Select Case intMiesiącRozpoczęcia
            Case 1
                strMiesiąc = "styczeń"
            Case 2
                strMiesiąc = "luty"
            Case 3
                strMiesiąc = "marzec"
            Case 4
                strMiesiąc = "kwiecień"
            Case 5
                strMiesiąc = "maj"
            Case 6
                strMiesiąc = "czerwiec"
            Case 7
                strMiesiąc = "lipiec"
            Case 8
                strMiesiąc = "sierpień"
            Case 9
                strMiesiąc = "wrzesień"
            Case 10
                strMiesiąc = "październik"
            Case 11
                strMiesiąc = "listopad"
            Case 12
                strMiesiąc = "grudzień"
        End Select



        ' MalowanieMiesięcy ignores this return value and reads strMiesiąc instead, so the field
        ' assignments above are what matter.
        Return strMiesiąc
    End Function

    ''' <summary>
    ''' Draws the year caption at KolumnaPoczątkowa, to the left of the indented month rows.
    ''' intRokRozpoczęcia must already hold the year to show, because it gives both the Name and the
    ''' text: 2024 gives "Rok 2024".
    ''' </summary>
    Public Function MalowanieLat()
        ' intWiersz is the shared vertical cursor. Each drawing method that moves it adds its own gap
        ' (40 before a year, 28 per month), so the order of calls fixes the layout.
        intWiersz = intWiersz + 40
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa, intWiersz)
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.Moccasin
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleCenter

            .Font = New Font("Times New Roman", 12, FontStyle.Bold)
            .Text = "Rok " & intRokRozpoczęcia
        End With
        Me.Controls.Add(objLabel)
    End Function

    ''' <summary>
    ''' Draws one month row. intRokRozpoczęcia and intMiesiącRozpoczęcia must both hold the month
    ''' being drawn, because they give the Name and the caption: 2024 and 3 give "2024  marzec".
    ''' </summary>
    Public Function MalowanieMiesięcy()

        ' Each month row sits 28 pixels below the previous one. The amount and total labels drawn
        ' next do not move intWiersz, so they share this row.
        intWiersz = intWiersz + 28
        ' Called only for its side effect: it sets strMiesiąc, which the caption set below reads.
        NazwaMiesiącaSłownie(intMiesiącRozpoczęcia)

        Dim objLabel As New Label
        With objLabel

            .BackColor = Color.LightGray
            .Size = New Point(110, 18)
            ' Indented 30 pixels right of the year caption, so the months appear nested under
            ' their year.
            .Location = New Point(KolumnaPoczątkowa + 30, intWiersz)
            .TextAlign = ContentAlignment.MiddleLeft
            .Font = New Font("Times New Roman", 10, FontStyle.Regular)
            .Name = intRokRozpoczęcia.ToString + intMiesiącRozpoczęcia.ToString
        End With

        Me.Controls.Add(objLabel)
        ' The label is found again by its Name, the year and month digits joined (2024 and 3 give
        ' "20243"). Controls.Item returns the first control with that Name.
        Me.Controls.Item(intRokRozpoczęcia.ToString + intMiesiącRozpoczęcia.ToString).Text = intRokRozpoczęcia.ToString + "  " + strMiesiąc

    End Function

    ''' <summary>
    ''' Does not move intWiersz, so the total lands on the row of the label drawn last. The columns sit
    ''' at KolumnaPoczątkowa plus 160, 349, 538 and 727, 189 apart, for tax, deductible, non-deductible
    ''' and book depreciation.
    ''' </summary>
    Public Function MalowanieRazem()
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 160, intWiersz)
            ' Year, total and grand-total labels all share the year as their Name, so they cannot
            ' be told apart by Name.
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.Moccasin
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 10, FontStyle.Bold)
            ' "n2" gives two decimals with the current culture's group separators, so 12345.6
            ' shows as 12,345.60 under en-US.
            .Text = dblSumaAmortyzacjiPodatkowejRazem.ToString("n2")

        End With
        Me.Controls.Add(objLabel)
    End Function
    ''' <summary>
    ''' Same label as MalowanieRazem, placed in the deductible column and showing
    ''' dblSumaAmortyzacjiKUPRazem. It also leaves intWiersz unchanged.
    ''' </summary>
    Public Function MalowanieRazemKUP()
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 349, intWiersz)
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.Moccasin
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 10, FontStyle.Bold)
            .Text = dblSumaAmortyzacjiKUPRazem.ToString("n2")

        End With
        Me.Controls.Add(objLabel)
    End Function
    ''' <summary>
    ''' Non-deductible column counterpart, showing dblSumaAmortyzacjiNKUPRazem on the current row.
    ''' </summary>
    Public Function MalowanieRazemNKUP()
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 538, intWiersz)
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.Moccasin
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 10, FontStyle.Bold)
            .Text = dblSumaAmortyzacjiNKUPRazem.ToString("n2")

        End With
        Me.Controls.Add(objLabel)
    End Function
    ''' <summary>
    ''' Book column counterpart, showing dblSumaAmortyzacjiBilansowejRazem on the current row.
    ''' </summary>
    Public Function MalowanieRazemBilansowe()
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 727, intWiersz)
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.Moccasin
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 10, FontStyle.Bold)

            .Text = dblSumaAmortyzacjiBilansowejRazem.ToString("n2")

        End With
        Me.Controls.Add(objLabel)
    End Function

    ''' <summary>
    ''' Opens a totals row 40 pixels down with the "Suma:" caption. The four Razem functions do not
    ''' move intWiersz, so they must run after this one to land beside it.
    ''' </summary>
    Public Function MalowanieNazwy()
        intWiersz = intWiersz + 40
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa, intWiersz)
            ' Every totals caption gets the same Name "Suma", so Controls.Item("Suma") finds only
            ' the first one.
            .Name = "Suma"
            .BackColor = Color.Moccasin
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleCenter
            .Font = New Font("Times New Roman", 12, FontStyle.Bold)
            .Text = "Suma:"
        End With
        Me.Controls.Add(objLabel)
    End Function
    ''' <summary>
    ''' Advances intWiersz by 40 and places an empty label there, so the form has a control below the
    ''' last visible row.
    ''' </summary>
    Public Function Last()
        intWiersz = intWiersz + 40
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 160, intWiersz)
            .Name = "Last"
            .Text = ""
            .Visible = True
        End With
        Me.Controls.Add(objLabel)
    End Function
    ''' <summary>
    ''' Opens the grand-total row 40 pixels down with the light-blue "RAZEM:" caption.
    ''' MalowanieSumyKońcowej draws on the same row without moving intWiersz, so it must be called
    ''' after this one.
    ''' </summary>
    Public Function MalowanieNazwySumyKońcowej()
        intWiersz = intWiersz + 40
        Dim objLabel As New Label
        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa, intWiersz)
            .Name = "Razem"
            .BackColor = Color.LightBlue
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleCenter
            .Font = New Font("Times New Roman", 12, FontStyle.Bold)
            .Text = "RAZEM:"
        End With
        Me.Controls.Add(objLabel)
    End Function

    ''' <summary>
    ''' Draws the four grand totals on the "RAZEM:" row, in the same four columns as the yearly
    ''' totals, in light blue and 12-point to match that caption. Each total is computed, rounded
    ''' and written before the next one reuses dblSumaPomoc.
    ''' </summary>
    Public Function MalowanieSumyKońcowej()

        Dim objLabel As New Label
        Dim dblSumaPomoc As Double
        Dim objLabel2 As Label


        Dim objLabel3 As Label
        ' Grand total = depreciation already written off + this schedule's tax total. For example,
        ' 1200.50 + 3799.499 becomes 5000.00 after rounding to two places.
        dblSumaPomoc = dblDotychczasoweUmorzenie + dblSumaAmortyzacjiPodatkowejRazem
        ' Math.Round rounds half to even by default, so an exact 0.125 becomes 0.12, not 0.13.
        dblSumaPomoc = Math.Round(dblSumaPomoc, 2)

        With objLabel


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 160, intWiersz)
            ' After the schedule loop, intRokRozpoczęcia holds the last year it set, so that year
            ' is the Name of all four grand-total labels.
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.LightBlue
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 12, FontStyle.Bold)
            .Text = dblSumaPomoc.ToString("n2")

        End With
        Me.Controls.Add(objLabel)


        ' Each grand total pairs an already-written-off amount with its matching yearly sum. The
        ' non-deductible and book totals below follow the same pattern.
        dblSumaPomoc = dblKUPWUmorzeniu + dblSumaAmortyzacjiKUPRazem
        dblSumaPomoc = Math.Round(dblSumaPomoc, 2)
        ' A new Label is created for each total. Adding the same instance to Controls again would
        ' not add a second control, and only its last position and text would remain.
        objLabel2 = New Label
        With objLabel2


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 349, intWiersz)
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.LightBlue
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 12, FontStyle.Bold)
            .Text = dblSumaPomoc.ToString("n2")

        End With
        Me.Controls.Add(objLabel2)

        dblSumaPomoc = dblNKUPWUmorzeniu + dblSumaAmortyzacjiNKUPRazem
        dblSumaPomoc = Math.Round(dblSumaPomoc, 2)
        objLabel3 = New Label
        With objLabel3


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 538, intWiersz)
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.LightBlue
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 12, FontStyle.Bold)
            .Text = dblSumaPomoc.ToString("n2")

        End With
        Me.Controls.Add(objLabel3)

        ' The book column pairs with the book written-off amount,
        ' dblDotychczasoweUmorzenieBilansowe, not with the tax amount used in the first column.
        dblSumaPomoc = dblDotychczasoweUmorzenieBilansowe + dblSumaAmortyzacjiBilansowejRazem
        dblSumaPomoc = Math.Round(dblSumaPomoc, 2)
        Dim objLabel4 As New Label
        With objLabel4


            .Size = New Point(110, 20)
            .Location = New Point(KolumnaPoczątkowa + 727, intWiersz)
            .Name = intRokRozpoczęcia.ToString
            .BackColor = Color.LightBlue
            .ForeColor = Color.Black
            .TextAlign = ContentAlignment.MiddleRight
            .Font = New Font("Times New Roman", 12, FontStyle.Bold)
            .Text = dblSumaPomoc.ToString("n2")

        End With
        Me.Controls.Add(objLabel4)

    End Function

    Public Function MalowanieGrubychLinii()
    End Function
    Public Function MalowanieChudychLinii()
    End Function
End Class
