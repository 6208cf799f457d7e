Module Deklaracje
    ''' <summary>
    ''' Zmienne deklarowane na poziomie modułu 
    ''' </summary>

    ''' <summary>
    ''' Numer grupy wybrany przez użytkownika 
    ''' </summary>
    Public intPozycjaListy As Integer

    ''' <summary>
    ''' Wybrana grupa wyrażona słownie 
    ''' </summary>
    Public strWybranaGrupaSłownie As String

    ''' <summary>
    ''' Tekst orzecznictwa prezentowany w sekcji EtykietaOrzecznictwo 
    ''' </summary>
    Public strTekstOrzecznictwa As String

    ''' <summary>
    ''' Tekst dodatkowy z pliku StawkiDodatkowe 
    ''' </summary>
    Public strOpisDodatkowy As String

    ''' <summary>
    ''' Symbol Klasyfikacji Środków Trwałych 
    ''' </summary>
    Public strGrupaKST As String

    ''' <summary>
    ''' Wynikowa stawka amortyzacji 
    ''' </summary>
    Public strStawkaAmortyzacji As String

    ''' <summary>
    ''' Liczba znaków cyfrowych w wybranej grupie amortyzacyjnej 
    ''' </summary>
    Dim intDługośćNumeru As Integer

    ''' <summary>
    ''' Pierwszy znak w numerze grupy, jeżeli w numerze jest więcej niż jeden znak alfanumeryczny
    ''' </summary>
    Dim strPierwszaCyfra As String

    ''' <summary>
    ''' Opis grupy amortyzacyjnej 
    ''' </summary>
    Dim strOpis As String

    ''' <summary>
    ''' Grupa amortyzacyjna wybrana przez użytkownika 
    ''' </summary>
    Public strGrupa As String
End Module
