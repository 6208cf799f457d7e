Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' Starts the exchange-rate stand-in from stubs/ on the port that http_proxy names, the setting
''' through which the program reaches it, and stops it after the tests.
''' </summary>
Public Class SerwerKursów
    Implements IDisposable

    ''' <summary>
    ''' Folder holding KursyWalut.exe and the kursy.csv data file that Kurs reads.
    ''' </summary>
    Public ReadOnly Katalog As String
    Private ReadOnly proces As Process

    Public Sub New()
        ' Fails at once if http_proxy is unset or is not an absolute URI, since the Uri
        ' constructor needs one.
        Dim adres As New Uri(Environment.GetEnvironmentVariable("http_proxy"))
        Dim katalog As String = Path.GetDirectoryName(GetType(SerwerKursów).Assembly.Location)
        ' Walks up from the test assembly's folder until a parent contains stubs, so the tests
        ' work from any build output depth.
        Do Until Directory.Exists(Path.Combine(katalog, "stubs"))
            katalog = Path.GetDirectoryName(katalog)
        Loop
        Me.Katalog = Path.Combine(katalog, "stubs", "KursyWalut", "bin", "Debug", "net48")
        ' The server runs under mono and gets only the port, taken from the proxy URI, as its
        ' argument.
        proces = Process.Start(New ProcessStartInfo("mono", """" & Path.Combine(Me.Katalog, "KursyWalut.exe") & """ " & adres.Port) With {.UseShellExecute = False})
        ' Polls up to 100 times at 100 ms, about 10 seconds, opening and closing a connection; the
        ' first success ends the wait, and after the last failure the constructor returns without
        ' error.
        For próba As Integer = 1 To 100
            Try
                Using klient As New TcpClient("127.0.0.1", adres.Port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    ''' <summary>The data file's line for a date: data, table A, mid, table C, bid, ask.</summary>
    Public Function Kurs(data As String) As String()
        ' Matches by prefix, so the date string must be in the file's own format; First throws
        ' when no line matches.
        Return File.ReadAllLines(Path.Combine(Katalog, "kursy.csv")).First(Function(l) l.StartsWith(data)).Split(";"c)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        proces.Kill()
    End Sub
End Class

''' <summary>
''' IClassFixture gives every test in this class the same server instance, started once before the
''' first test and disposed after the last.
''' </summary>
Public Class KursyTesty
    Implements IClassFixture(Of SerwerKursów)

    Private ReadOnly serwer As SerwerKursów

    Public Sub New(serwer As SerwerKursów)
        Me.serwer = serwer
    End Sub

    ''' <summary>
    ''' Sets up a passenger car in group 741 worth 150 000 with the given acceptance date; each test
    ''' then chooses the rate kind.
    ''' </summary>
    Private Shared Sub Samochód(dataPrzyjęcia As Date)
        frmKalkulator.Show()
        frmKalkulator.cmbGrupaKST.SelectedItem = "741 - Samochody osobowe"
        Wpisz(frmKalkulator.txtWartośćŚrodka, "150000")
        frmKalkulator.dtpDataPrzyjęcia.Value = dataPrzyjęcia
    End Sub

    <Fact>
    Public Sub KursŚredniZTabeliAWyznaczaLimitINKUP()
        NaNowymWątku(
            Sub()
                Samochód(New Date(2026, 11, 3))
                Kliknij(frmKalkulator.rdbKursŚredni)
                Dim kurs As String() = serwer.Kurs("2026-11-03")
                ' Mid rate uses table A, so the data file's table number, date and mid value must
                ' appear unchanged.
                Assert.Equal(kurs(1), frmKalkulator.txtTabela.Text)
                Assert.Equal(kurs(0), frmKalkulator.txtDataTabeli.Text)
                Assert.Equal(kurs(2), frmKalkulator.txtKurs.Text)
                ' Polish formatting separates thousands with a no-break space, replaced here so
                ' that the literal can use a plain one; NKUP is 150 000 − 84 592 = 65 408.
                Assert.Equal("84 592,00", frmKalkulator.txtLimit.Text.Replace(ChrW(160), " "))
                Assert.Equal("65 408,00", frmKalkulator.txtNKUP.Text.Replace(ChrW(160), " "))
            End Sub)
    End Sub

    <Fact>
    Public Sub KursSprzedażyZTabeliC()
        NaNowymWątku(
            Sub()
                Samochód(New Date(2026, 11, 3))
                Kliknij(frmKalkulator.rdbKursSprzedaży)
                Dim kurs As String() = serwer.Kurs("2026-11-03")
                ' The ask rate takes table C and column 5 rather than the mid value.
                Assert.Equal(kurs(3), frmKalkulator.txtTabela.Text)
                Assert.Equal(kurs(5), frmKalkulator.txtKurs.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NiedzielaBierzeTabelęZPiątkuIZostawiaDatęPrzyjęcia()
        NaNowymWątku(
            Sub()
                ' This acceptance date is a Sunday; the table comes from the Friday before, the
                ' acceptance date itself is kept, and tax depreciation starts on the first of the
                ' following month.
                Samochód(New Date(2026, 11, 8))
                Kliknij(frmKalkulator.rdbKursŚredni)
                Assert.Equal(serwer.Kurs("2026-11-06")(1), frmKalkulator.txtTabela.Text)
                Assert.Equal("2026-11-06", frmKalkulator.txtDataTabeli.Text)
                Assert.Equal(New Date(2026, 11, 8), frmKalkulator.dtpDataPrzyjęcia.Value.Date)
                Assert.Equal(New Date(2026, 12, 1), frmKalkulator.dtpDataAmortyzacjiPodatkowej.Value.Date)
            End Sub)
    End Sub

    <Fact>
    Public Sub NiedostępnySerwisKursówDajePoleKursuRęcznegoBezCofaniaDaty()
        NaNowymWątku(
            Sub()
                Samochód(New Date(2026, 11, 3))
                Dim pośrednik As Net.IWebProxy = Net.WebRequest.DefaultWebProxy
                ' The default proxy is pointed at port 1 on the local host so the lookup fails,
                ' and Finally restores it so that later tests still reach the server.
                Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:1")
                Try
                    Kliknij(frmKalkulator.rdbKursŚredni)
                Finally
                    Net.WebRequest.DefaultWebProxy = pośrednik
                End Try
                Assert.StartsWith("Brak połączenia z internetem!", Komunikaty.Last())
                Assert.True(frmKalkulator.txtKursRęczny.Visible)
                ' A failed lookup shows the manual rate field and leaves the acceptance date where
                ' it was.
                Assert.Equal(New Date(2026, 11, 3), frmKalkulator.dtpDataPrzyjęcia.Value.Date)
            End Sub)
    End Sub

    <Fact>
    Public Sub DataPrzyszłaPokazujePoleKursuRęcznego()
        NaNowymWątku(
            Sub()
                Samochód(New Date(2026, 11, 3))
                Kliknij(frmKalkulator.rdbKursŚredni)
                ' A date three days ahead has no table, and clicking the mid rate again re-runs
                ' the lookup for the new date.
                frmKalkulator.dtpDataPrzyjęcia.Value = Today.AddDays(3)
                Kliknij(frmKalkulator.rdbKursŚredni)
                Assert.True(frmKalkulator.txtKursRęczny.Visible)
                Assert.Equal("", frmKalkulator.txtTabela.Text)
                Assert.Equal("", frmKalkulator.txtLimit.Text)
                Assert.Contains("na dzień, którego jeszcze nie było", Komunikaty.Last())
                ' A manual rate of 4,2 gives limit 84 000, which fits 20 000 × 4,2, and NKUP 150
                ' 000 − 84 000 = 66 000.
                Wpisz(frmKalkulator.txtKursRęczny, "4,2")
                Assert.Equal("84 000,00", frmKalkulator.txtLimit.Text.Replace(ChrW(160), " "))
                Assert.Equal("66 000,00", frmKalkulator.txtNKUP.Text.Replace(ChrW(160), " "))
            End Sub)
    End Sub

End Class
