''' <summary>
''' Works out a yearly depreciation rate from an asset's group and value, and hands it back to
''' frmKalkulator. On load the form copies the group and value from frmKalkulator and calls
''' StawkiUstawowe. StawkiUstawowe sets the limits and starting values of the month and year
''' spinners from the group's first digit. Each spinner change recomputes dblStawkaAmortyzacji.
''' Confirming writes that value into the calculator's rate box.
''' </summary>
Public Class frmWyznaczStawkę

    ''' <summary>
    ''' Holds the rate last computed by the spinner handler; confirming copies it back as is,
    ''' without recomputing.
    ''' </summary>
    Public dblStawkaAmortyzacji As Double

    Private Sub btnAnuluj_Click(sender As Object, e As EventArgs) Handles btnAnuluj.Click
        Close()
    End Sub


    Private Sub frmWyznaczStawkę_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtGrupa.Text = frmKalkulator.strGrupaKST
        txtWartość.Text = frmKalkulator.txtWartośćŚrodka.Text
        StawkiUstawowe()
    End Sub

    ''' <summary>
    ''' The three If blocks run one after another, and later blocks override the visibility set by
    ''' earlier ones. The years spinner therefore ends up visible only for first digits 1 and 2.
    ''' Month limits set in earlier blocks are kept.
    ''' </summary>
    Function StawkiUstawowe()
        Dim dWartość As Double

        If frmKalkulator.strPierwszaCyfra = "3" Or frmKalkulator.strPierwszaCyfra = "4" Or frmKalkulator.strPierwszaCyfra = "5" Or _
            frmKalkulator.strPierwszaCyfra = "6" Or frmKalkulator.strPierwszaCyfra = "8" Then
            nmrLata.Visible = False
            lblIlośćLat.Visible = False
            Double.TryParse(txtWartość.Text, dWartość)
            ' Value bands set the minimum period; for example, 30000 falls in the second band and
            ' gives 36 months.
            If dWartość <= 25000 Then
                nmrMiesiąc.Minimum = 24
                nmrMiesiąc.Value = 24
            ElseIf dWartość <= 50000 Then
                nmrMiesiąc.Minimum = 36
                nmrMiesiąc.Value = 36


            Else
                nmrMiesiąc.Minimum = 60
                nmrMiesiąc.Value = 60


            End If
        Else : nmrLata.Visible = True
            lblIlośćLat.Visible = True
        End If

        If frmKalkulator.strPierwszaCyfra = "7" Then
            nmrLata.Visible = False
            lblIlośćLat.Visible = False
            nmrMiesiąc.Minimum = 30
            nmrMiesiąc.Value = 30

        Else : nmrLata.Visible = True
            lblIlośćLat.Visible = True
        End If

        If frmKalkulator.strPierwszaCyfra = "1" Or frmKalkulator.strPierwszaCyfra = "2" Then
            nmrLata.Visible = True
            lblIlośćLat.Visible = True
            nmrLata.Minimum = 10
            nmrLata.Value = 10
            nmrMiesiąc.Value = 0
            nmrMiesiąc.Maximum = 12

        Else
            nmrMiesiąc.Maximum = 120

            nmrLata.Visible = False
            lblIlośćLat.Visible = False

        End If


    End Function

    ''' <summary>
    ''' Both spinners share this handler. The period is months plus years times 12 when years are
    ''' shown, and the rate is 1200 divided by that period. For example, 24 months gives 50.00 and
    ''' 10 years gives 10.00.
    ''' </summary>
    Private Sub nmrMiesiąc_ValueChanged(sender As Object, e As EventArgs) Handles nmrMiesiąc.ValueChanged, nmrLata.ValueChanged
        Dim iLatWybrane, iMiesiącWybrane As Integer
        Integer.TryParse(nmrMiesiąc.Value, iMiesiącWybrane)
        Integer.TryParse(nmrLata.Value, iLatWybrane)
        If nmrLata.Visible = True Then
            iMiesiącWybrane = iMiesiącWybrane + (iLatWybrane * 12)
        End If
        dblStawkaAmortyzacji = 100 / iMiesiącWybrane * 12
        dblStawkaAmortyzacji = Math.Round(dblStawkaAmortyzacji, 2)
        txtStawkaAmortyzacji.Text = dblStawkaAmortyzacji.ToString("n2")
    End Sub

    Private Sub btnZatwierdź_Click(sender As Object, e As EventArgs) Handles btnZatwierdź.Click
        frmKalkulator.txtStawkaAmortyzacji.Text = dblStawkaAmortyzacji.ToString("n2")

        Close()
    End Sub

    Private Sub btnPrzywróć_Click(sender As Object, e As EventArgs) Handles btnPrzywróć.Click
        StawkiUstawowe()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        frmUstawa.Show()
    End Sub
End Class
