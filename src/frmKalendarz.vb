Imports Excel = Microsoft.Office.Interop.Excel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmKalendarz
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is declared WithEvents, so any Handles clause on a control is attached
    ''' when the field is assigned. Assigning a different control to the field detaches the handler
    ''' from the old control and attaches it to the new one.
    ''' </summary>
    Friend WithEvents btnPowrót As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtWspółczynnik As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblRodzajAmortyzacjiBilansowej As System.Windows.Forms.Label
    Friend WithEvents lblRodzajAmortyzacji As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWartośćRezydualnaBilansowa As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtDotychczasoweUmorzenieBilansowe As System.Windows.Forms.TextBox
    Friend WithEvents txtWartośćNieamortyzowanaBilansowa As System.Windows.Forms.TextBox
    Friend WithEvents txtWartośćŚrodkaBilansowa As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txtDotychczasoweUmorzenie As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtKUP As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtWartośćNieamortyzowana As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtWartośćŚrodka As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtStawkaAmortyzacjiBilansowej As System.Windows.Forms.TextBox
    Friend WithEvents txtStawkaPodatkowa As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtWybranaGrupaSłownie As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtGrupaKST As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtNazwaŚrodka As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblDotychczasoweUmorzenie As System.Windows.Forms.Label
    Friend WithEvents lblDotychczasoweUmorzenieBilansowe As System.Windows.Forms.Label
    Friend WithEvents txtWartośćDoZamortyzowaniaBilansowa As System.Windows.Forms.TextBox
    Friend WithEvents txtWartośćPodlegającaAmortyzacji As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents lblKUPWUmorzeniu As System.Windows.Forms.Label
    Friend WithEvents lblNKUPWUmorzeniu As System.Windows.Forms.Label
    Friend WithEvents txtKUPWWartościŚrodka As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtWspółczynnikBilansowy As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' Like the other control fields, this one stays Nothing until InitializeComponent assigns it,
    ''' so reading it any earlier throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents ProgressBar2 As System.Windows.Forms.ProgressBar

    'Deklaracja zmiennych
    Public WierszPoczątkowy As Integer = 600
    ''' <summary>
    ''' This field and the one before it are Public and have initial values (600 and 15), so code
    ''' outside the form can change them after construction and before they are read.
    ''' </summary>
    Public KolumnaPoczątkowa As Integer = 15
    ''' <summary>
    ''' This field is Public and has no initial value, so it reads as 0.0 until something assigns
    ''' it.
    ''' </summary>
    Public dblIlośćLat As Double

    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so only code in frmKalendarz can read
    ''' them, including code in its other partial declarations.
    ''' </summary>
    Dim intMiesiącRozpoczęcia As Integer

    ''' <summary>
    ''' This string starts as Nothing rather than an empty string, so code that reads it before
    ''' assigning it must handle Nothing.
    ''' </summary>
    Dim strMiesiąc As String

    ''' <summary>
    ''' The fields with Bilansowy in their names are kept apart from the fields without it. The two
    ''' sets hold separate values and are never assigned from each other in this file.
    ''' </summary>
    Dim intRokRozpoczęciaBilansowy As Integer
    Dim intMiesiącRozpoczęciaBilansowy As Integer
    Dim strMiesiącBilansowy As String

    ''' <summary>
    ''' Integer fields start at 0 until assigned. Any code that divides by this value before it is
    ''' set would throw a DivideByZeroException.
    ''' </summary>
    Dim intLiczbaMiesięcyWRoku As Integer

    Dim intRokRozpoczęcia As Integer
    Dim intWiersz As Integer

    'Zmienne dla amortyzacji bilansowej
    Dim dblAmortyzacjaBilansowaRoczna As Double
    ''' <summary>
    ''' All Double fields start at 0.0, and none of them is given a value here.
    ''' </summary>
    Dim dblAmortyzacjaBilansowaMiesięczna As Double
    Dim dblAmortyzacjaBilansowaGrudzień As Double
    ''' <summary>
    ''' Running totals are form fields, so they keep their value for the life of the form, and
    ''' building a schedule twice on one instance adds onto the previous run unless they are set
    ''' back to zero first.
    ''' </summary>
    Dim dblSumaAmortyzacjiBilansowejNarastającej As Double

    ''' <summary>
    ''' The running-total rule in the summary above applies to the Narastająco and Razem fields in
    ''' this group too, because they are also form fields.
    ''' </summary>
    Dim dblAmortyzacjaPodatkowaRoczna As Double
    Dim dblAmortyzacjaPodatkowaMiesięczna As Double
    Dim dblAmortyzacjaPodatkowaGrudzień As Double
    Dim dblSumaAmortyzacjiPodatkowejNarastająco As Double
    Dim dblSumaAmortyzacjiPodatkowejRazem As Double
    Dim dblSumaAmortyzacjiKsięgowejRazem As Double
    Dim dblWartośćNieamortyzowana As Double
    Dim dblAmortyzacjaDegresywnaRoczna As Double
    Dim dblAmortyzacjaDegresywnaMiesięczna As Double

    Dim dblAmortyzacjaDegresywnaRocznaBilansowa As Double
    Dim dblAmortyzacjaDegresywnaMiesięcznaBilansowa As Double

    'Zmienne do liczenia amorytzajci KUP i NKUP
    Dim dblKUP As Double
    ''' <summary>
    ''' In this group, the KUP and NKUP fields are separate Doubles. Nothing in this file ties them
    ''' together or makes them add up to any other field.
    ''' </summary>
    Dim dblNKUP As Double
    Dim dblWartośćKUP As Double
    Dim dblAmortyzacjaRocznaKUP As Double
    Dim dblAmortyzacjaMiesięcznaKUP As Double
    Dim dblSumaAmortyzacjiKUPNarastająco As Double
    Dim dblSumaAmortyzacjiKUPRazem As Double
    Dim dblAmortyzacjaDegresywnaRocznaKUP As Double
    Dim dblAmortyzacjaDegresywnaMiesięcznaKUP As Double

    ''' <summary>
    ''' These fields are independent of the KUP fields above. Code that updates one side has to
    ''' update the other side itself if the two must stay in step.
    ''' </summary>
    Dim dblAmortyzacjaMiesięcznaNKUP As Double
    Dim dblSumaAmortyzacjiNKUPRazem As Double
    Dim dblAmortyzacjaDegresywnaMiesięcznaNKUP As Double
    Dim dblAmortyzacjaDegresywnaRocznaNKUP As Double

    'Zmienne do liczenia umorzenia zaksięgowanego i niezaksięgowanego w rachunkowości
    Dim dblWartośćPodlegającaAmortyzacji As Double

    ''' <summary>
    ''' This field has a matching TextBox and Label among the controls, but nothing in this file
    ''' copies values between the field and those controls.
    ''' </summary>
    Dim dblDotychczasoweUmorzenie As Double
    Dim dblNKUPWUmorzeniu As Double
    Dim dblKUPWUmorzeniu As Double

    'Zmienne dla wartości środka bilansowych
    Dim dblWartośćŚrodkaBilansowa As Double
    ''' <summary>
    ''' Like the other fields in the class, these keep their values between calls for the lifetime
    ''' of one form instance.
    ''' </summary>
    Dim dblWartośćNieamortyzowanaBilansowa As Double
    Dim dblWartośćRezydualnaBilansowa As Double
    Dim dblDotychczasoweUmorzenieBilansowe As Double
    Dim dblWartośćPodlegającaAmortyzacjiBilansowej As Double
    Dim dblStawkaAmortyzacjiBilansowej As Double
    Dim dblSumaAmortyzacjiBilansowejRazem As Double
    Dim dblStawkaRocznaBilansowa As Double
    Dim dblWspółczynnikBilansowy As Double


    ''' <summary>
    ''' This Double starts at 0.0, and nothing in this file assigns it.
    ''' </summary>
    Dim dblSkok As Double

    ''' <summary>
    ''' InitializeComponent must run first in the constructor, because the WithEvents control fields
    ''' are Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class cleanup runs even if disposing the component
        ' container throws.
        Try
            ' The container is disposed only when disposing is True, which means Dispose was
            ' called from code. When the form is finalized, disposing is False and other managed
            ' objects must not be touched. The check for Nothing covers the case where the
            ' container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' MyBase.Dispose(disposing) passes the same flag on, so the base Form frees its window
            ' handle and its child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
