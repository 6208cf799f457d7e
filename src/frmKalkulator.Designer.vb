<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKalkulator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtNazwaŚrodka = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpDataPrzyjęcia = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbGrupaKST = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtWybranaGrupaSłownie = New System.Windows.Forms.TextBox()
        Me.grpAmortyzacjaPodatkowa = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtWartośćŚrodka = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtWartośćNieamortyzowana = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtDotychczasoweUmorzenie = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtNKUP = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtNKUPWUmorzeniu = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtStawkaAmortyzacji = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.btnWyznaczStawkę = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpDataAmortyzacjiPodatkowej = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rdbLiniowa = New System.Windows.Forms.RadioButton()
        Me.rdbDegresywna = New System.Windows.Forms.RadioButton()
        Me.rdbIndywidualna = New System.Windows.Forms.RadioButton()
        Me.rdbJednorazowa = New System.Windows.Forms.RadioButton()
        Me.rdbDeMinimis = New System.Windows.Forms.RadioButton()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.nmrWspółczynnik = New System.Windows.Forms.NumericUpDown()
        Me.grpBilansowa = New System.Windows.Forms.GroupBox()
        Me.chbOddzielnaAmortyzacjaBilansowa = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtWartośćŚrodkaBilansowa = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtWartośćNieamortyzowanaBilansowa = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtWartośćRezydualnaBilansowa = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txtDotychczasoweUmorzenieBilansowe = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtStawkaAmortyzacjiBilansowej = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnWyznaczStawkęBilansową = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.dtpDataAmortyzacjiBilansowej = New System.Windows.Forms.DateTimePicker()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.rdbLiniowaBilansowa = New System.Windows.Forms.RadioButton()
        Me.rdbDegresywnaBilansowa = New System.Windows.Forms.RadioButton()
        Me.rdbProgresywnaBilansowa = New System.Windows.Forms.RadioButton()
        Me.rdbNaturalnaBilansowa = New System.Windows.Forms.RadioButton()
        Me.rdbJednorazowaBilansowa = New System.Windows.Forms.RadioButton()
        Me.btnWyznaczStawkęNaturalną = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.nmrWspółczynnikBilansowy = New System.Windows.Forms.NumericUpDown()
        Me.lblSkok = New System.Windows.Forms.Label()
        Me.nmrSkok = New System.Windows.Forms.NumericUpDown()
        Me.grpKursyWalut = New System.Windows.Forms.GroupBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.rdbKursŚredni = New System.Windows.Forms.RadioButton()
        Me.rdbKursSprzedaży = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtTabela = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtDataTabeli = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtKurs = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtLimit = New System.Windows.Forms.TextBox()
        Me.lblWprowadźKurs = New System.Windows.Forms.Label()
        Me.txtKursRęczny = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnAmortyzacja = New System.Windows.Forms.Button()
        Me.btnObjaśnienia = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.btnInneProdukty = New System.Windows.Forms.Button()
        Me.btnZakończ = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.nmrWspółczynnik, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmrWspółczynnikBilansowy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmrSkok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpAmortyzacjaPodatkowa.SuspendLayout()
        Me.grpBilansowa.SuspendLayout()
        Me.grpKursyWalut.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(12, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(960, 26)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Kalkulator amortyzacji środków trwałych"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtNazwaŚrodka)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.dtpDataPrzyjęcia)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.cmbGrupaKST)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtWybranaGrupaSłownie)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(470, 190)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Środek trwały"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(10, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(195, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Nazwa środka trwałego:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNazwaŚrodka
        '
        Me.txtNazwaŚrodka.Location = New System.Drawing.Point(210, 22)
        Me.txtNazwaŚrodka.Name = "txtNazwaŚrodka"
        Me.txtNazwaŚrodka.Size = New System.Drawing.Size(250, 22)
        Me.txtNazwaŚrodka.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(195, 20)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Data przyjęcia do używania:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDataPrzyjęcia
        '
        Me.dtpDataPrzyjęcia.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDataPrzyjęcia.Location = New System.Drawing.Point(210, 50)
        Me.dtpDataPrzyjęcia.Name = "dtpDataPrzyjęcia"
        Me.dtpDataPrzyjęcia.Size = New System.Drawing.Size(120, 22)
        Me.dtpDataPrzyjęcia.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(10, 81)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(195, 20)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Grupa KŚT:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbGrupaKST
        '
        Me.cmbGrupaKST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbGrupaKST.FormattingEnabled = True
        Me.cmbGrupaKST.Items.AddRange(New Object() {"10 - Budynki niemieszkalne", "11 - Budynki mieszkalne", "121 - Lokale niemieszkalne", "122 - Lokale mieszkalne", "2 - Obiekty inżynierii lądowej i wodnej", "3 - Kotły i maszyny energetyczne", "4 - Maszyny, urządzenia i aparaty ogólnego zastosowania", "491 - Zespoły komputerowe", "5 - Maszyny, urządzenia i aparaty specjalistyczne", "6 - Urządzenia techniczne", "7 - Środki transportu", "741 - Samochody osobowe", "8 - Narzędzia, przyrządy, ruchomości i wyposażenie"})
        Me.cmbGrupaKST.Location = New System.Drawing.Point(210, 78)
        Me.cmbGrupaKST.Name = "cmbGrupaKST"
        Me.cmbGrupaKST.Size = New System.Drawing.Size(250, 22)
        Me.cmbGrupaKST.TabIndex = 5
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(195, 20)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Grupa słownie:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWybranaGrupaSłownie
        '
        Me.txtWybranaGrupaSłownie.Location = New System.Drawing.Point(210, 106)
        Me.txtWybranaGrupaSłownie.Multiline = True
        Me.txtWybranaGrupaSłownie.Name = "txtWybranaGrupaSłownie"
        Me.txtWybranaGrupaSłownie.ReadOnly = True
        Me.txtWybranaGrupaSłownie.Size = New System.Drawing.Size(250, 74)
        Me.txtWybranaGrupaSłownie.TabIndex = 7
        '
        'grpAmortyzacjaPodatkowa
        '
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label1)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.txtWartośćŚrodka)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label9)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.txtWartośćNieamortyzowana)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label27)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.txtDotychczasoweUmorzenie)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label12)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.txtNKUP)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label30)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.txtNKUPWUmorzeniu)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label2)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.txtStawkaAmortyzacji)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label17)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.btnWyznaczStawkę)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label3)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.dtpDataAmortyzacjiPodatkowej)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label8)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.rdbLiniowa)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.rdbDegresywna)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.rdbIndywidualna)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.rdbJednorazowa)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.rdbDeMinimis)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.Label29)
        Me.grpAmortyzacjaPodatkowa.Controls.Add(Me.nmrWspółczynnik)
        Me.grpAmortyzacjaPodatkowa.Location = New System.Drawing.Point(12, 236)
        Me.grpAmortyzacjaPodatkowa.Name = "grpAmortyzacjaPodatkowa"
        Me.grpAmortyzacjaPodatkowa.Size = New System.Drawing.Size(470, 400)
        Me.grpAmortyzacjaPodatkowa.TabIndex = 2
        Me.grpAmortyzacjaPodatkowa.TabStop = False
        Me.grpAmortyzacjaPodatkowa.Text = "Amortyzacja podatkowa"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(195, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Wartość początkowa [zł]:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWartośćŚrodka
        '
        Me.txtWartośćŚrodka.Location = New System.Drawing.Point(210, 22)
        Me.txtWartośćŚrodka.Name = "txtWartośćŚrodka"
        Me.txtWartośćŚrodka.Size = New System.Drawing.Size(120, 22)
        Me.txtWartośćŚrodka.TabIndex = 1
        Me.txtWartośćŚrodka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(10, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(195, 20)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Wartość nieamortyzowana [zł]:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWartośćNieamortyzowana
        '
        Me.txtWartośćNieamortyzowana.Enabled = False
        Me.txtWartośćNieamortyzowana.Location = New System.Drawing.Point(210, 50)
        Me.txtWartośćNieamortyzowana.Name = "txtWartośćNieamortyzowana"
        Me.txtWartośćNieamortyzowana.Size = New System.Drawing.Size(120, 22)
        Me.txtWartośćNieamortyzowana.TabIndex = 3
        Me.txtWartośćNieamortyzowana.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(10, 81)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(195, 20)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Dotychczasowe umorzenie [zł]:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDotychczasoweUmorzenie
        '
        Me.txtDotychczasoweUmorzenie.Enabled = False
        Me.txtDotychczasoweUmorzenie.Location = New System.Drawing.Point(210, 78)
        Me.txtDotychczasoweUmorzenie.Name = "txtDotychczasoweUmorzenie"
        Me.txtDotychczasoweUmorzenie.Size = New System.Drawing.Size(120, 22)
        Me.txtDotychczasoweUmorzenie.TabIndex = 5
        Me.txtDotychczasoweUmorzenie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(10, 109)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(195, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Koszty NKUP w wartości [zł]:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNKUP
        '
        Me.txtNKUP.Enabled = False
        Me.txtNKUP.Location = New System.Drawing.Point(210, 106)
        Me.txtNKUP.Name = "txtNKUP"
        Me.txtNKUP.Size = New System.Drawing.Size(120, 22)
        Me.txtNKUP.TabIndex = 7
        Me.txtNKUP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(10, 137)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(195, 20)
        Me.Label30.TabIndex = 8
        Me.Label30.Text = "NKUP w umorzeniu [zł]:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNKUPWUmorzeniu
        '
        Me.txtNKUPWUmorzeniu.Enabled = False
        Me.txtNKUPWUmorzeniu.Location = New System.Drawing.Point(210, 134)
        Me.txtNKUPWUmorzeniu.Name = "txtNKUPWUmorzeniu"
        Me.txtNKUPWUmorzeniu.Size = New System.Drawing.Size(120, 22)
        Me.txtNKUPWUmorzeniu.TabIndex = 9
        Me.txtNKUPWUmorzeniu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(195, 20)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Roczna stawka amortyzacji:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStawkaAmortyzacji
        '
        Me.txtStawkaAmortyzacji.Location = New System.Drawing.Point(210, 162)
        Me.txtStawkaAmortyzacji.Name = "txtStawkaAmortyzacji"
        Me.txtStawkaAmortyzacji.Size = New System.Drawing.Size(80, 22)
        Me.txtStawkaAmortyzacji.TabIndex = 11
        Me.txtStawkaAmortyzacji.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(295, 165)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(25, 20)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "[%]"
        '
        'btnWyznaczStawkę
        '
        Me.btnWyznaczStawkę.Enabled = False
        Me.btnWyznaczStawkę.Location = New System.Drawing.Point(325, 160)
        Me.btnWyznaczStawkę.Name = "btnWyznaczStawkę"
        Me.btnWyznaczStawkę.Size = New System.Drawing.Size(135, 26)
        Me.btnWyznaczStawkę.TabIndex = 13
        Me.btnWyznaczStawkę.Text = "Wyznacz stawkę"
        Me.btnWyznaczStawkę.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(195, 20)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Początek amortyzacji:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDataAmortyzacjiPodatkowej
        '
        Me.dtpDataAmortyzacjiPodatkowej.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDataAmortyzacjiPodatkowej.Location = New System.Drawing.Point(210, 190)
        Me.dtpDataAmortyzacjiPodatkowej.Name = "dtpDataAmortyzacjiPodatkowej"
        Me.dtpDataAmortyzacjiPodatkowej.Size = New System.Drawing.Size(120, 22)
        Me.dtpDataAmortyzacjiPodatkowej.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(10, 221)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(195, 20)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Metoda amortyzacji:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdbLiniowa
        '
        Me.rdbLiniowa.Location = New System.Drawing.Point(210, 220)
        Me.rdbLiniowa.Name = "rdbLiniowa"
        Me.rdbLiniowa.Size = New System.Drawing.Size(150, 22)
        Me.rdbLiniowa.TabIndex = 17
        Me.rdbLiniowa.Text = "Liniowa"
        Me.rdbLiniowa.UseVisualStyleBackColor = True
        '
        'rdbDegresywna
        '
        Me.rdbDegresywna.Location = New System.Drawing.Point(210, 246)
        Me.rdbDegresywna.Name = "rdbDegresywna"
        Me.rdbDegresywna.Size = New System.Drawing.Size(150, 22)
        Me.rdbDegresywna.TabIndex = 18
        Me.rdbDegresywna.Text = "Degresywna"
        Me.rdbDegresywna.UseVisualStyleBackColor = True
        '
        'rdbIndywidualna
        '
        Me.rdbIndywidualna.Location = New System.Drawing.Point(210, 272)
        Me.rdbIndywidualna.Name = "rdbIndywidualna"
        Me.rdbIndywidualna.Size = New System.Drawing.Size(150, 22)
        Me.rdbIndywidualna.TabIndex = 19
        Me.rdbIndywidualna.Text = "Indywidualna"
        Me.rdbIndywidualna.UseVisualStyleBackColor = True
        '
        'rdbJednorazowa
        '
        Me.rdbJednorazowa.Location = New System.Drawing.Point(210, 298)
        Me.rdbJednorazowa.Name = "rdbJednorazowa"
        Me.rdbJednorazowa.Size = New System.Drawing.Size(150, 22)
        Me.rdbJednorazowa.TabIndex = 20
        Me.rdbJednorazowa.Text = "Jednorazowa"
        Me.rdbJednorazowa.UseVisualStyleBackColor = True
        '
        'rdbDeMinimis
        '
        Me.rdbDeMinimis.Enabled = False
        Me.rdbDeMinimis.Location = New System.Drawing.Point(210, 324)
        Me.rdbDeMinimis.Name = "rdbDeMinimis"
        Me.rdbDeMinimis.Size = New System.Drawing.Size(150, 22)
        Me.rdbDeMinimis.TabIndex = 21
        Me.rdbDeMinimis.Text = "De minimis"
        Me.rdbDeMinimis.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(10, 358)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(195, 20)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "Współczynnik:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrWspółczynnik
        '
        Me.nmrWspółczynnik.DecimalPlaces = 1
        Me.nmrWspółczynnik.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nmrWspółczynnik.Location = New System.Drawing.Point(210, 355)
        Me.nmrWspółczynnik.Maximum = New Decimal(New Integer() {20, 0, 0, 65536})
        Me.nmrWspółczynnik.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.nmrWspółczynnik.Name = "nmrWspółczynnik"
        Me.nmrWspółczynnik.Size = New System.Drawing.Size(60, 22)
        Me.nmrWspółczynnik.TabIndex = 23
        Me.nmrWspółczynnik.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'grpBilansowa
        '
        Me.grpBilansowa.Controls.Add(Me.chbOddzielnaAmortyzacjaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.Label24)
        Me.grpBilansowa.Controls.Add(Me.txtWartośćŚrodkaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.Label23)
        Me.grpBilansowa.Controls.Add(Me.txtWartośćNieamortyzowanaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.Label11)
        Me.grpBilansowa.Controls.Add(Me.txtWartośćRezydualnaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.Label28)
        Me.grpBilansowa.Controls.Add(Me.txtDotychczasoweUmorzenieBilansowe)
        Me.grpBilansowa.Controls.Add(Me.Label26)
        Me.grpBilansowa.Controls.Add(Me.txtStawkaAmortyzacjiBilansowej)
        Me.grpBilansowa.Controls.Add(Me.Label18)
        Me.grpBilansowa.Controls.Add(Me.btnWyznaczStawkęBilansową)
        Me.grpBilansowa.Controls.Add(Me.Label10)
        Me.grpBilansowa.Controls.Add(Me.dtpDataAmortyzacjiBilansowej)
        Me.grpBilansowa.Controls.Add(Me.Label22)
        Me.grpBilansowa.Controls.Add(Me.rdbLiniowaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.rdbDegresywnaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.rdbProgresywnaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.rdbNaturalnaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.rdbJednorazowaBilansowa)
        Me.grpBilansowa.Controls.Add(Me.btnWyznaczStawkęNaturalną)
        Me.grpBilansowa.Controls.Add(Me.Label31)
        Me.grpBilansowa.Controls.Add(Me.nmrWspółczynnikBilansowy)
        Me.grpBilansowa.Controls.Add(Me.lblSkok)
        Me.grpBilansowa.Controls.Add(Me.nmrSkok)
        Me.grpBilansowa.Location = New System.Drawing.Point(495, 40)
        Me.grpBilansowa.Name = "grpBilansowa"
        Me.grpBilansowa.Size = New System.Drawing.Size(480, 430)
        Me.grpBilansowa.TabIndex = 3
        Me.grpBilansowa.TabStop = False
        Me.grpBilansowa.Text = "Amortyzacja bilansowa"
        '
        'chbOddzielnaAmortyzacjaBilansowa
        '
        Me.chbOddzielnaAmortyzacjaBilansowa.Location = New System.Drawing.Point(210, 18)
        Me.chbOddzielnaAmortyzacjaBilansowa.Name = "chbOddzielnaAmortyzacjaBilansowa"
        Me.chbOddzielnaAmortyzacjaBilansowa.Size = New System.Drawing.Size(260, 22)
        Me.chbOddzielnaAmortyzacjaBilansowa.TabIndex = 0
        Me.chbOddzielnaAmortyzacjaBilansowa.Text = "Oddzielna amortyzacja bilansowa"
        Me.chbOddzielnaAmortyzacjaBilansowa.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(10, 49)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(195, 20)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Wartość początkowa [zł]:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWartośćŚrodkaBilansowa
        '
        Me.txtWartośćŚrodkaBilansowa.Location = New System.Drawing.Point(210, 46)
        Me.txtWartośćŚrodkaBilansowa.Name = "txtWartośćŚrodkaBilansowa"
        Me.txtWartośćŚrodkaBilansowa.Size = New System.Drawing.Size(120, 22)
        Me.txtWartośćŚrodkaBilansowa.TabIndex = 2
        Me.txtWartośćŚrodkaBilansowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(10, 77)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(195, 20)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "Wartość nieamortyzowana [zł]:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWartośćNieamortyzowanaBilansowa
        '
        Me.txtWartośćNieamortyzowanaBilansowa.Location = New System.Drawing.Point(210, 74)
        Me.txtWartośćNieamortyzowanaBilansowa.Name = "txtWartośćNieamortyzowanaBilansowa"
        Me.txtWartośćNieamortyzowanaBilansowa.Size = New System.Drawing.Size(120, 22)
        Me.txtWartośćNieamortyzowanaBilansowa.TabIndex = 4
        Me.txtWartośćNieamortyzowanaBilansowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(10, 105)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(195, 20)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Wartość rezydualna [zł]:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWartośćRezydualnaBilansowa
        '
        Me.txtWartośćRezydualnaBilansowa.Location = New System.Drawing.Point(210, 102)
        Me.txtWartośćRezydualnaBilansowa.Name = "txtWartośćRezydualnaBilansowa"
        Me.txtWartośćRezydualnaBilansowa.Size = New System.Drawing.Size(120, 22)
        Me.txtWartośćRezydualnaBilansowa.TabIndex = 6
        Me.txtWartośćRezydualnaBilansowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(10, 133)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(195, 20)
        Me.Label28.TabIndex = 7
        Me.Label28.Text = "Dotychczasowe umorzenie [zł]:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDotychczasoweUmorzenieBilansowe
        '
        Me.txtDotychczasoweUmorzenieBilansowe.Location = New System.Drawing.Point(210, 130)
        Me.txtDotychczasoweUmorzenieBilansowe.Name = "txtDotychczasoweUmorzenieBilansowe"
        Me.txtDotychczasoweUmorzenieBilansowe.Size = New System.Drawing.Size(120, 22)
        Me.txtDotychczasoweUmorzenieBilansowe.TabIndex = 8
        Me.txtDotychczasoweUmorzenieBilansowe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(10, 161)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(195, 20)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Roczna stawka amortyzacji:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStawkaAmortyzacjiBilansowej
        '
        Me.txtStawkaAmortyzacjiBilansowej.Location = New System.Drawing.Point(210, 158)
        Me.txtStawkaAmortyzacjiBilansowej.Name = "txtStawkaAmortyzacjiBilansowej"
        Me.txtStawkaAmortyzacjiBilansowej.Size = New System.Drawing.Size(80, 22)
        Me.txtStawkaAmortyzacjiBilansowej.TabIndex = 10
        Me.txtStawkaAmortyzacjiBilansowej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(295, 161)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(25, 20)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "[%]"
        '
        'btnWyznaczStawkęBilansową
        '
        Me.btnWyznaczStawkęBilansową.Enabled = False
        Me.btnWyznaczStawkęBilansową.Location = New System.Drawing.Point(325, 156)
        Me.btnWyznaczStawkęBilansową.Name = "btnWyznaczStawkęBilansową"
        Me.btnWyznaczStawkęBilansową.Size = New System.Drawing.Size(145, 26)
        Me.btnWyznaczStawkęBilansową.TabIndex = 12
        Me.btnWyznaczStawkęBilansową.Text = "Wyznacz stawkę"
        Me.btnWyznaczStawkęBilansową.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(10, 189)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(195, 20)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Początek amortyzacji:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpDataAmortyzacjiBilansowej
        '
        Me.dtpDataAmortyzacjiBilansowej.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpDataAmortyzacjiBilansowej.Location = New System.Drawing.Point(210, 186)
        Me.dtpDataAmortyzacjiBilansowej.Name = "dtpDataAmortyzacjiBilansowej"
        Me.dtpDataAmortyzacjiBilansowej.Size = New System.Drawing.Size(120, 22)
        Me.dtpDataAmortyzacjiBilansowej.TabIndex = 14
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(10, 217)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(195, 20)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "Metoda amortyzacji:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdbLiniowaBilansowa
        '
        Me.rdbLiniowaBilansowa.Location = New System.Drawing.Point(210, 216)
        Me.rdbLiniowaBilansowa.Name = "rdbLiniowaBilansowa"
        Me.rdbLiniowaBilansowa.Size = New System.Drawing.Size(110, 22)
        Me.rdbLiniowaBilansowa.TabIndex = 16
        Me.rdbLiniowaBilansowa.Text = "Liniowa"
        Me.rdbLiniowaBilansowa.UseVisualStyleBackColor = True
        '
        'rdbDegresywnaBilansowa
        '
        Me.rdbDegresywnaBilansowa.Location = New System.Drawing.Point(210, 242)
        Me.rdbDegresywnaBilansowa.Name = "rdbDegresywnaBilansowa"
        Me.rdbDegresywnaBilansowa.Size = New System.Drawing.Size(110, 22)
        Me.rdbDegresywnaBilansowa.TabIndex = 17
        Me.rdbDegresywnaBilansowa.Text = "Degresywna"
        Me.rdbDegresywnaBilansowa.UseVisualStyleBackColor = True
        '
        'rdbProgresywnaBilansowa
        '
        Me.rdbProgresywnaBilansowa.Location = New System.Drawing.Point(210, 268)
        Me.rdbProgresywnaBilansowa.Name = "rdbProgresywnaBilansowa"
        Me.rdbProgresywnaBilansowa.Size = New System.Drawing.Size(110, 22)
        Me.rdbProgresywnaBilansowa.TabIndex = 18
        Me.rdbProgresywnaBilansowa.Text = "Progresywna"
        Me.rdbProgresywnaBilansowa.UseVisualStyleBackColor = True
        '
        'rdbNaturalnaBilansowa
        '
        Me.rdbNaturalnaBilansowa.Location = New System.Drawing.Point(210, 294)
        Me.rdbNaturalnaBilansowa.Name = "rdbNaturalnaBilansowa"
        Me.rdbNaturalnaBilansowa.Size = New System.Drawing.Size(110, 22)
        Me.rdbNaturalnaBilansowa.TabIndex = 19
        Me.rdbNaturalnaBilansowa.Text = "Naturalna"
        Me.rdbNaturalnaBilansowa.UseVisualStyleBackColor = True
        '
        'rdbJednorazowaBilansowa
        '
        Me.rdbJednorazowaBilansowa.Location = New System.Drawing.Point(210, 320)
        Me.rdbJednorazowaBilansowa.Name = "rdbJednorazowaBilansowa"
        Me.rdbJednorazowaBilansowa.Size = New System.Drawing.Size(110, 22)
        Me.rdbJednorazowaBilansowa.TabIndex = 20
        Me.rdbJednorazowaBilansowa.Text = "Jednorazowa"
        Me.rdbJednorazowaBilansowa.UseVisualStyleBackColor = True
        '
        'btnWyznaczStawkęNaturalną
        '
        Me.btnWyznaczStawkęNaturalną.Enabled = False
        Me.btnWyznaczStawkęNaturalną.Location = New System.Drawing.Point(325, 292)
        Me.btnWyznaczStawkęNaturalną.Name = "btnWyznaczStawkęNaturalną"
        Me.btnWyznaczStawkęNaturalną.Size = New System.Drawing.Size(145, 26)
        Me.btnWyznaczStawkęNaturalną.TabIndex = 21
        Me.btnWyznaczStawkęNaturalną.Text = "Stawka naturalna"
        Me.btnWyznaczStawkęNaturalną.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(10, 352)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(195, 20)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "Współczynnik:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrWspółczynnikBilansowy
        '
        Me.nmrWspółczynnikBilansowy.DecimalPlaces = 1
        Me.nmrWspółczynnikBilansowy.Enabled = False
        Me.nmrWspółczynnikBilansowy.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nmrWspółczynnikBilansowy.Location = New System.Drawing.Point(210, 349)
        Me.nmrWspółczynnikBilansowy.Maximum = New Decimal(New Integer() {30, 0, 0, 65536})
        Me.nmrWspółczynnikBilansowy.Minimum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.nmrWspółczynnikBilansowy.Name = "nmrWspółczynnikBilansowy"
        Me.nmrWspółczynnikBilansowy.Size = New System.Drawing.Size(60, 22)
        Me.nmrWspółczynnikBilansowy.TabIndex = 23
        Me.nmrWspółczynnikBilansowy.Value = New Decimal(New Integer() {10, 0, 0, 65536})
        '
        'lblSkok
        '
        Me.lblSkok.Location = New System.Drawing.Point(10, 380)
        Me.lblSkok.Name = "lblSkok"
        Me.lblSkok.Size = New System.Drawing.Size(195, 20)
        Me.lblSkok.TabIndex = 24
        Me.lblSkok.Text = "Skok współczynnika:"
        Me.lblSkok.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nmrSkok
        '
        Me.nmrSkok.DecimalPlaces = 1
        Me.nmrSkok.Enabled = False
        Me.nmrSkok.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nmrSkok.Location = New System.Drawing.Point(210, 377)
        Me.nmrSkok.Maximum = New Decimal(New Integer() {10, 0, 0, 65536})
        Me.nmrSkok.Name = "nmrSkok"
        Me.nmrSkok.Size = New System.Drawing.Size(60, 22)
        Me.nmrSkok.TabIndex = 25
        Me.nmrSkok.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        'grpKursyWalut
        '
        Me.grpKursyWalut.Controls.Add(Me.Label25)
        Me.grpKursyWalut.Controls.Add(Me.rdbKursŚredni)
        Me.grpKursyWalut.Controls.Add(Me.rdbKursSprzedaży)
        Me.grpKursyWalut.Controls.Add(Me.Label13)
        Me.grpKursyWalut.Controls.Add(Me.txtTabela)
        Me.grpKursyWalut.Controls.Add(Me.Label15)
        Me.grpKursyWalut.Controls.Add(Me.txtDataTabeli)
        Me.grpKursyWalut.Controls.Add(Me.Label16)
        Me.grpKursyWalut.Controls.Add(Me.txtKurs)
        Me.grpKursyWalut.Controls.Add(Me.Label14)
        Me.grpKursyWalut.Controls.Add(Me.txtLimit)
        Me.grpKursyWalut.Controls.Add(Me.lblWprowadźKurs)
        Me.grpKursyWalut.Controls.Add(Me.txtKursRęczny)
        Me.grpKursyWalut.Controls.Add(Me.Label19)
        Me.grpKursyWalut.Enabled = False
        Me.grpKursyWalut.Location = New System.Drawing.Point(495, 476)
        Me.grpKursyWalut.Name = "grpKursyWalut"
        Me.grpKursyWalut.Size = New System.Drawing.Size(480, 160)
        Me.grpKursyWalut.TabIndex = 4
        Me.grpKursyWalut.TabStop = False
        Me.grpKursyWalut.Text = "Limit 20 000 EUR dla samochodów osobowych"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(10, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 20)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Kurs EUR NBP:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdbKursŚredni
        '
        Me.rdbKursŚredni.Checked = True
        Me.rdbKursŚredni.Location = New System.Drawing.Point(115, 22)
        Me.rdbKursŚredni.Name = "rdbKursŚredni"
        Me.rdbKursŚredni.Size = New System.Drawing.Size(120, 22)
        Me.rdbKursŚredni.TabIndex = 1
        Me.rdbKursŚredni.TabStop = True
        Me.rdbKursŚredni.Text = "Kurs średni"
        Me.rdbKursŚredni.UseVisualStyleBackColor = True
        '
        'rdbKursSprzedaży
        '
        Me.rdbKursSprzedaży.Location = New System.Drawing.Point(240, 22)
        Me.rdbKursSprzedaży.Name = "rdbKursSprzedaży"
        Me.rdbKursSprzedaży.Size = New System.Drawing.Size(140, 22)
        Me.rdbKursSprzedaży.TabIndex = 2
        Me.rdbKursSprzedaży.Text = "Kurs sprzedaży"
        Me.rdbKursSprzedaży.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 20)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Tabela:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTabela
        '
        Me.txtTabela.Location = New System.Drawing.Point(115, 50)
        Me.txtTabela.Name = "txtTabela"
        Me.txtTabela.ReadOnly = True
        Me.txtTabela.Size = New System.Drawing.Size(120, 22)
        Me.txtTabela.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(240, 53)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 20)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Data tabeli:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDataTabeli
        '
        Me.txtDataTabeli.Location = New System.Drawing.Point(345, 50)
        Me.txtDataTabeli.Name = "txtDataTabeli"
        Me.txtDataTabeli.ReadOnly = True
        Me.txtDataTabeli.Size = New System.Drawing.Size(120, 22)
        Me.txtDataTabeli.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(10, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 20)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "Kurs EUR:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtKurs
        '
        Me.txtKurs.Location = New System.Drawing.Point(115, 78)
        Me.txtKurs.Name = "txtKurs"
        Me.txtKurs.ReadOnly = True
        Me.txtKurs.Size = New System.Drawing.Size(120, 22)
        Me.txtKurs.TabIndex = 8
        Me.txtKurs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(240, 81)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 20)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Limit [zł]:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLimit
        '
        Me.txtLimit.Location = New System.Drawing.Point(345, 78)
        Me.txtLimit.Name = "txtLimit"
        Me.txtLimit.ReadOnly = True
        Me.txtLimit.Size = New System.Drawing.Size(120, 22)
        Me.txtLimit.TabIndex = 10
        Me.txtLimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWprowadźKurs
        '
        Me.lblWprowadźKurs.Location = New System.Drawing.Point(10, 115)
        Me.lblWprowadźKurs.Name = "lblWprowadźKurs"
        Me.lblWprowadźKurs.Size = New System.Drawing.Size(200, 20)
        Me.lblWprowadźKurs.TabIndex = 11
        Me.lblWprowadźKurs.Text = "Wprowadź kurs EUR ręcznie:"
        Me.lblWprowadźKurs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblWprowadźKurs.Visible = False
        '
        'txtKursRęczny
        '
        Me.txtKursRęczny.BackColor = System.Drawing.Color.LightGreen
        Me.txtKursRęczny.Location = New System.Drawing.Point(215, 112)
        Me.txtKursRęczny.Name = "txtKursRęczny"
        Me.txtKursRęczny.Size = New System.Drawing.Size(120, 22)
        Me.txtKursRęczny.TabIndex = 12
        Me.txtKursRęczny.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKursRęczny.Visible = False
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(10, 138)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(460, 18)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Nadwyżkę wartości ponad limit kalkulator wpisuje jako koszty NKUP."
        '
        'btnAmortyzacja
        '
        Me.btnAmortyzacja.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAmortyzacja.Location = New System.Drawing.Point(12, 645)
        Me.btnAmortyzacja.Name = "btnAmortyzacja"
        Me.btnAmortyzacja.Size = New System.Drawing.Size(200, 34)
        Me.btnAmortyzacja.TabIndex = 5
        Me.btnAmortyzacja.Text = "Kalendarz amortyzacji"
        Me.btnAmortyzacja.UseVisualStyleBackColor = True
        '
        'btnObjaśnienia
        '
        Me.btnObjaśnienia.Location = New System.Drawing.Point(222, 645)
        Me.btnObjaśnienia.Name = "btnObjaśnienia"
        Me.btnObjaśnienia.Size = New System.Drawing.Size(130, 34)
        Me.btnObjaśnienia.TabIndex = 6
        Me.btnObjaśnienia.Text = "Objaśnienia"
        Me.btnObjaśnienia.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(362, 645)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 34)
        Me.Label20.TabIndex = 7
        Me.Label20.Text = "Pozostałe programy:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnInneProdukty
        '
        Me.btnInneProdukty.Location = New System.Drawing.Point(527, 645)
        Me.btnInneProdukty.Name = "btnInneProdukty"
        Me.btnInneProdukty.Size = New System.Drawing.Size(130, 34)
        Me.btnInneProdukty.TabIndex = 8
        Me.btnInneProdukty.Text = "Inne produkty"
        Me.btnInneProdukty.UseVisualStyleBackColor = True
        '
        'btnZakończ
        '
        Me.btnZakończ.Location = New System.Drawing.Point(845, 645)
        Me.btnZakończ.Name = "btnZakończ"
        Me.btnZakończ.Size = New System.Drawing.Size(130, 34)
        Me.btnZakończ.TabIndex = 9
        Me.btnZakończ.Text = "Zakończ"
        Me.btnZakończ.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(12, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 26)
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(915, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(60, 26)
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'frmKalkulator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(987, 691)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpAmortyzacjaPodatkowa)
        Me.Controls.Add(Me.grpBilansowa)
        Me.Controls.Add(Me.grpKursyWalut)
        Me.Controls.Add(Me.btnAmortyzacja)
        Me.Controls.Add(Me.btnObjaśnienia)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.btnInneProdukty)
        Me.Controls.Add(Me.btnZakończ)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmKalkulator"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulator amortyzacji"
        CType(Me.nmrWspółczynnik, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmrWspółczynnikBilansowy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmrSkok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpAmortyzacjaPodatkowa.ResumeLayout(False)
        Me.grpAmortyzacjaPodatkowa.PerformLayout()
        Me.grpBilansowa.ResumeLayout(False)
        Me.grpBilansowa.PerformLayout()
        Me.grpKursyWalut.ResumeLayout(False)
        Me.grpKursyWalut.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnZakończ As System.Windows.Forms.Button
    Friend WithEvents txtWartośćŚrodka As System.Windows.Forms.TextBox
    Friend WithEvents txtStawkaAmortyzacji As System.Windows.Forms.TextBox
    Friend WithEvents btnAmortyzacja As System.Windows.Forms.Button
    Friend WithEvents dtpDataAmortyzacjiPodatkowej As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpDataPrzyjęcia As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtNazwaŚrodka As System.Windows.Forms.TextBox
    Friend WithEvents grpAmortyzacjaPodatkowa As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents dtpDataAmortyzacjiBilansowej As System.Windows.Forms.DateTimePicker
    Friend WithEvents rdbJednorazowa As System.Windows.Forms.RadioButton
    Friend WithEvents rdbIndywidualna As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDegresywna As System.Windows.Forms.RadioButton
    Friend WithEvents rdbLiniowa As System.Windows.Forms.RadioButton
    Friend WithEvents grpBilansowa As System.Windows.Forms.GroupBox
    Friend WithEvents chbOddzielnaAmortyzacjaBilansowa As System.Windows.Forms.CheckBox
    Friend WithEvents cmbGrupaKST As System.Windows.Forms.ComboBox
    Friend WithEvents txtWybranaGrupaSłownie As System.Windows.Forms.TextBox
    Friend WithEvents txtNKUP As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtWartośćNieamortyzowana As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpKursyWalut As System.Windows.Forms.GroupBox
    Friend WithEvents rdbKursŚredni As System.Windows.Forms.RadioButton
    Friend WithEvents txtKursRęczny As System.Windows.Forms.TextBox
    Friend WithEvents lblWprowadźKurs As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtLimit As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtDataTabeli As System.Windows.Forms.TextBox
    Friend WithEvents txtTabela As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtKurs As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents btnInneProdukty As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtWartośćRezydualnaBilansowa As System.Windows.Forms.TextBox
    Friend WithEvents txtWartośćNieamortyzowanaBilansowa As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents rdbNaturalnaBilansowa As System.Windows.Forms.RadioButton
    Friend WithEvents txtWartośćŚrodkaBilansowa As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents rdbProgresywnaBilansowa As System.Windows.Forms.RadioButton
    Friend WithEvents rdbDegresywnaBilansowa As System.Windows.Forms.RadioButton
    Friend WithEvents rdbLiniowaBilansowa As System.Windows.Forms.RadioButton
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txtStawkaAmortyzacjiBilansowej As System.Windows.Forms.TextBox
    Friend WithEvents txtDotychczasoweUmorzenie As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents txtDotychczasoweUmorzenieBilansowe As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents nmrWspółczynnik As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnWyznaczStawkę As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents btnObjaśnienia As System.Windows.Forms.Button
    Friend WithEvents txtNKUPWUmorzeniu As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents rdbDeMinimis As System.Windows.Forms.RadioButton
    Friend WithEvents rdbKursSprzedaży As System.Windows.Forms.RadioButton
    Friend WithEvents btnWyznaczStawkęBilansową As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnWyznaczStawkęNaturalną As System.Windows.Forms.Button
    Friend WithEvents rdbJednorazowaBilansowa As System.Windows.Forms.RadioButton
    Friend WithEvents nmrWspółczynnikBilansowy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblSkok As System.Windows.Forms.Label
    Friend WithEvents nmrSkok As System.Windows.Forms.NumericUpDown

End Class
