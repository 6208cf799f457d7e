Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers. The program reaches its forms through default instances, which belong to the
''' thread that made them, so each test runs on a new thread and gets new forms. Message boxes are
''' closed by a timer while they wait, and their texts are kept in Komunikaty.
''' </summary>
Module Okna
    <ThreadStatic> Public Komunikaty As List(Of String)

    Public Sub NaNowymWątku(test As Action)
        Dim błąd As Exception = Nothing
        Dim wątek As New Thread(
            Sub()
                Komunikaty = New List(Of String)
                Dim zegar As New Windows.Forms.Timer With {.Interval = 20}
                AddHandler zegar.Tick, AddressOf ZamknijKomunikaty
                zegar.Start()
                Try
                    test()
                Catch ex As Exception
                    błąd = ex
                Finally
                    zegar.Stop()
                    For Each okno As Form In Application.OpenForms.Cast(Of Form).ToList()
                        okno.Dispose()
                    Next
                End Try
            End Sub)
        wątek.SetApartmentState(ApartmentState.STA)
        wątek.Start()
        wątek.Join()
        If błąd IsNot Nothing Then Throw New Exception(błąd.ToString(), błąd)
    End Sub

    Private Sub ZamknijKomunikaty(sender As Object, e As EventArgs)
        For Each okno As Form In Application.OpenForms.Cast(Of Form).ToList()
            If okno.GetType().Name = "MessageBoxForm" Then
                Komunikaty.Add(CStr(okno.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(okno)))
                okno.Close()
            End If
        Next
    End Sub

    ''' <summary>A user's click on a control: check boxes and radio buttons change as they do then.</summary>
    Public Sub Kliknij(kontrolka As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(kontrolka, {EventArgs.Empty})
    End Sub

    ''' <summary>Types into a text box as a user does: click (which clears it), text, leave.</summary>
    Public Sub Wpisz(pole As TextBox, tekst As String)
        pole.Focus()
        Kliknij(pole)
        pole.Text = tekst
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(pole, {EventArgs.Empty})
    End Sub

    ''' <summary>The texts drawn on the schedule row whose first label reads opis ("2024  kwiecień",
    ''' "Suma:", "RAZEM:"), from left to right; który = 0 is the first such row.</summary>
    Public Function Wiersz(opis As String, Optional który As Integer = 0) As String()
        Dim początek As Control = frmKalendarz.Controls.Cast(Of Control)().Where(Function(c) c.Text = opis).OrderBy(Function(c) c.Top).ElementAt(który)
        Return frmKalendarz.Controls.Cast(Of Control)().
            Where(Function(c) c.Top = początek.Top AndAlso c.Left > początek.Left AndAlso TypeOf c Is Label).
            OrderBy(Function(c) c.Left).Select(Function(c) c.Left - frmKalendarz.KolumnaPoczątkowa & ":" & c.Text).ToArray()
    End Function
End Module
