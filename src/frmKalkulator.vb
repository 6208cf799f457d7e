Imports System.Xml
Imports System.Xml.Linq

Partial Public Class frmKalkulator
    ''' <summary>
    ''' Every String field here starts as Nothing, and every Double and Integer field starts as 0,
    ''' until some code assigns it.
    ''' </summary>
    Public strGrupaKST As String
    Public strStawkaAmortyzacji As String

    Public intDługośćNumeru As Integer
    Public strPierwszaCyfra As String
    Public strLista As String

    Public strOpis As String
    Public strGrupa As String
    Public strOpisDodatkowy As String

    Public strStawkaPodgrupy As String

    Public xml As XDocument

    Public dblWartośćŚrodka As Double
    Public dblStawkaAmortyzacji As Double
    Public dblStawkaAmortyzacjiKontrolna As Double
    ''' <summary>
    ''' These four are Private, so only code inside this partial class can read or change them.
    ''' </summary>
    Private dblDotychczasoweUmorzenie As Double
    Private dblWartośćNieamortyzowana As Double
    Private dblNKUP As Double
    Private dblNKUPWUmorzeniu As Double

    'Amortyzacja bilansowa
    Public dblWartośćŚrodkaBilansowa As Double
    Public dblWartośćNieamortyzowanaBilansowa As Double
    Public dblDotychczasoweUmorzenieBilansowe As Double
    Public dblWartośćRezydualnaBilansowa As Double
    Public dblStawkaAmortyzacjiBilansowej As Double
    Public dblSkok As Double
    Public dblWspółczynnikBilansowy As Double

    ''' <summary>
    ''' The DebuggerNonUserCode attribute lets the debugger step over this constructor;
    ''' InitializeComponent must run before the form's controls are used.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
