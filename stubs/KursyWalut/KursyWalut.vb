' Stand-in for the central bank's exchange-rate web API, which cannot be reached here. It serves
' the EUR rates of tables A (mid) and C (bid, ask) from kursy.csv, on 127.0.0.1 at the port given
' as its argument; the calculator reaches it through the http_proxy setting, so its URLs stay as
' they are. A date missing from the file (weekend, holiday) gets 404, as the real service answers.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

Module KursyWalut

    Sub Main(args As String())
        Dim kursy As New Dictionary(Of String, String())
        For Each linia As String In File.ReadAllLines(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "kursy.csv"))
            Dim pola As String() = linia.Split(";"c)
            If linia <> "" And Not linia.StartsWith("#") Then kursy(pola(0)) = pola
        Next

        Dim serwer As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        serwer.Start()
        Do
            ' A client that leaves before its answer is written ends only its own connection.
            Try
                Using klient As TcpClient = serwer.AcceptTcpClient(), strumień As NetworkStream = klient.GetStream()
                    Dim czytnik As New StreamReader(strumień, Encoding.ASCII)
                    Dim żądanie As String = czytnik.ReadLine()
                    Do While czytnik.ReadLine() <> ""
                    Loop
                    Dim treść As String = Odpowiedź(żądanie, kursy)
                    Dim bajty As Byte() = Encoding.UTF8.GetBytes(If(treść, "Not Found"))
                    Dim nagłówek As String = If(treść Is Nothing, "HTTP/1.1 404 Not Found", "HTTP/1.1 200 OK") & vbCrLf &
                        "Content-Type: " & If(treść Is Nothing, "text/plain", "application/xml") & "; charset=utf-8" & vbCrLf &
                        "Content-Length: " & bajty.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf
                    strumień.Write(Encoding.ASCII.GetBytes(nagłówek), 0, nagłówek.Length)
                    strumień.Write(bajty, 0, bajty.Length)
                End Using
            Catch ex As IOException
            End Try
        Loop
    End Sub

    ''' <summary>
    ''' The XML for a request line such as "GET http://.../rates/a/eur/2024-03-15/?format=xml HTTP/1.1",
    ''' or Nothing when the file holds no such table for that date.
    ''' </summary>
    Function Odpowiedź(żądanie As String, kursy As Dictionary(Of String, String())) As String
        Dim dopasowanie As Match = Regex.Match(If(żądanie, ""), "/rates/([ac])/eur/(\d{4}-\d{2}-\d{2})/?\?format=xml", RegexOptions.IgnoreCase)
        Dim kurs As String() = Nothing
        If Not dopasowanie.Success OrElse Not kursy.TryGetValue(dopasowanie.Groups(2).Value, kurs) Then Return Nothing

        Dim tabelaA As Boolean = dopasowanie.Groups(1).Value.ToLower() = "a"
        Dim pozycja As New XElement("Rate", New XElement("No", kurs(If(tabelaA, 1, 3))), New XElement("EffectiveDate", kurs(0)))
        If tabelaA Then
            pozycja.Add(New XElement("Mid", kurs(2)))
        Else
            pozycja.Add(New XElement("Bid", kurs(4)), New XElement("Ask", kurs(5)))
        End If
        Return New XDocument(New XElement("ExchangeRatesSeries",
            New XElement("Table", If(tabelaA, "A", "C")), New XElement("Currency", "euro"), New XElement("Code", "EUR"),
            New XElement("Rates", pozycja))).ToString()
    End Function

End Module
