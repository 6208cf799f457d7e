''' <summary>
''' Starts the program the way it is launched and checks that every form it reaches builds its own
''' images and texts. The start test runs the application's message loop. A timer firing once the
''' loop is running inspects the single open form and presses its exit button, and that is what lets
''' Run return.
''' </summary>
Public Class StartTesty

    <Fact>
    Public Sub ProgramOtwieraKalkulatorZUstawieniamiStartowymiIZamykaGoZakończ()
        NaNowymWątku(
            Sub()
                Dim okno As Form = Nothing
                Dim metodyLiniowe, blokBilansowyWyłączony As Boolean
                Dim zegar As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler zegar.Tick,
                    Sub()
                        zegar.Stop()
                        ' Single also asserts that the calculator is the only form open at start.
                        okno = Application.OpenForms.Cast(Of Form).Single()
                        metodyLiniowe = frmKalkulator.rdbLiniowa.Checked And frmKalkulator.rdbLiniowaBilansowa.Checked
                        blokBilansowyWyłączony = Not frmKalkulator.txtWartośćŚrodkaBilansowa.Enabled And Not frmKalkulator.rdbDegresywnaBilansowa.Enabled
                        frmKalkulator.btnZakończ.PerformClick()
                    End Sub
                zegar.Start()
                ' Blocks until the form closes; the empty array means a start without command-line
                ' arguments.
                My.Application.Run(New String() {})

                Assert.IsType(Of frmKalkulator)(okno)
                Assert.True(okno.IsDisposed)
                Assert.True(metodyLiniowe)
                Assert.True(blokBilansowyWyłączony)
            End Sub)
    End Sub

    <Fact>
    Public Sub KażdeOknoPowstajeZeSwoimiZasobami()
        NaNowymWątku(
            Sub()
                frmKalkulator.Show()
                frmKalkulator.btnObjaśnienia.PerformClick()
                frmKalkulator.btnInneProdukty.PerformClick()
                Assert.True(frmObjaśnienia.Visible)
                Assert.True(frmInneProdukty.Visible)
                Assert.NotNull(frmObjaśnienia.PictureBox1.Image)
                For Each etykieta As Label In {frmObjaśnienia.Label2, frmObjaśnienia.Label4, frmObjaśnienia.Label5, frmObjaśnienia.Label7, frmObjaśnienia.Label9,
                                               frmObjaśnienia.Label12, frmObjaśnienia.Label14, frmObjaśnienia.Label16, frmObjaśnienia.Label18, frmObjaśnienia.Label53,
                                               frmUstawa.Label1, frmUstawa.Label4}
                    Assert.NotEmpty(etykieta.Text)
                Next
                ' frmUstawa, frmWyznaczStawkę, frmKalendarz and frmStawkaLiniowej are never shown
                ' here; reading them creates their default instances, which must still carry their
                ' images and texts.
                Assert.NotNull(frmWyznaczStawkę.PictureBox1.Image)
                Assert.NotNull(frmKalendarz.PictureBox1.Image)
                Assert.Equal("Kalkulator stawki amortyzacji liniowej bilansowej", frmStawkaLiniowej.Text)
            End Sub)
    End Sub

End Class
