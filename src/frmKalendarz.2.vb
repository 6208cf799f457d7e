Imports System.Data.OleDb

Partial Public Class frmKalendarz
    Inherits System.Windows.Forms.Form

#Region "Utworzenie Etykiety"
    'utworzenie kontrolki newLabel

    Private WithEvents newLabel As Label
#End Region

#Region "Obsługa przycisku Powrót"
    ''' <summary>
    ''' Closing the form through this button is the only path here that clears the running totals.
    ''' Closing the window any other way leaves them as they were, so the next calculation would
    ''' start from the old sums.
    ''' </summary>
    Private Sub btnPowrót_Click(ByVal sender As Object,
                                ByVal e As EventArgs) Handles btnPowrót.Click
        'ustawienie wartości nieamortyzowanej palcówki na wartości
        'początkową
        dblWartośćNieamortyzowana = 0
        ' The cost total is cleared together with the unamortised value and the accumulated
        ' depreciation. If only some of the three were reset, the next asset would start from a
        ' mix of zeroed sums and sums carried over from this one.
        dblWartośćKUP = 0
        ' Accumulated depreciation goes back to zero so the next asset's depreciation adds up from
        ' nothing instead of continuing from this asset's total.
        dblDotychczasoweUmorzenie = 0

        'zamykamy formularzy3
        Me.Close()
    End Sub
#End Region

End Class
