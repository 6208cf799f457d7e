Partial Class frmKalendarz
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKalendarz))
        Me.btnPowrót = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtKUPWWartościŚrodka = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtWartośćDoZamortyzowaniaBilansowa = New System.Windows.Forms.TextBox()
        Me.txtWartośćPodlegającaAmortyzacji = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtWspółczynnik = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblRodzajAmortyzacjiBilansowej = New System.Windows.Forms.Label()
        Me.lblRodzajAmortyzacji = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtWartośćRezydualnaBilansowa = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDotychczasoweUmorzenieBilansowe = New System.Windows.Forms.TextBox()
        Me.txtWartośćNieamortyzowanaBilansowa = New System.Windows.Forms.TextBox()
        Me.txtWartośćŚrodkaBilansowa = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtDotychczasoweUmorzenie = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtKUP = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtWartośćNieamortyzowana = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtWartośćŚrodka = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtStawkaAmortyzacjiBilansowej = New System.Windows.Forms.TextBox()
        Me.txtStawkaPodatkowa = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtWybranaGrupaSłownie = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtGrupaKST = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNazwaŚrodka = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblDotychczasoweUmorzenie = New System.Windows.Forms.Label()
        Me.lblDotychczasoweUmorzenieBilansowe = New System.Windows.Forms.Label()
        Me.lblKUPWUmorzeniu = New System.Windows.Forms.Label()
        Me.lblNKUPWUmorzeniu = New System.Windows.Forms.Label()
        Me.txtWspółczynnikBilansowy = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ProgressBar2 = New System.Windows.Forms.ProgressBar()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPowrót
        '
        Me.btnPowrót.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPowrót.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPowrót.Location = New System.Drawing.Point(896, 452)
        Me.btnPowrót.Name = "btnPowrót"
        Me.btnPowrót.Size = New System.Drawing.Size(89, 29)
        Me.btnPowrót.TabIndex = 1
        Me.btnPowrót.Text = "Powrót"
        Me.btnPowrót.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 481)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(430, 20)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(267, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(477, 23)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Kalendarz amortyzacji podatkowej i bilansowej"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(896, 9)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(90, 27)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 80
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox1.Controls.Add(Me.txtWspółczynnikBilansowy)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.txtKUPWWartościŚrodka)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.txtWartośćDoZamortyzowaniaBilansowa)
        Me.GroupBox1.Controls.Add(Me.txtWartośćPodlegającaAmortyzacji)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.txtWspółczynnik)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.lblRodzajAmortyzacjiBilansowej)
        Me.GroupBox1.Controls.Add(Me.lblRodzajAmortyzacji)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtWartośćRezydualnaBilansowa)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtDotychczasoweUmorzenieBilansowe)
        Me.GroupBox1.Controls.Add(Me.txtWartośćNieamortyzowanaBilansowa)
        Me.GroupBox1.Controls.Add(Me.txtWartośćŚrodkaBilansowa)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtDotychczasoweUmorzenie)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.txtKUP)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtWartośćNieamortyzowana)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.txtWartośćŚrodka)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtStawkaAmortyzacjiBilansowej)
        Me.GroupBox1.Controls.Add(Me.txtStawkaPodatkowa)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtWybranaGrupaSłownie)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtGrupaKST)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtNazwaŚrodka)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 39)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(876, 442)
        Me.GroupBox1.TabIndex = 81
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Karta śodka trwałego"
        '
        'txtKUPWWartościŚrodka
        '
        Me.txtKUPWWartościŚrodka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKUPWWartościŚrodka.Enabled = False
        Me.txtKUPWWartościŚrodka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKUPWWartościŚrodka.Location = New System.Drawing.Point(255, 263)
        Me.txtKUPWWartościŚrodka.Name = "txtKUPWWartościŚrodka"
        Me.txtKUPWWartościŚrodka.Size = New System.Drawing.Size(132, 21)
        Me.txtKUPWWartościŚrodka.TabIndex = 158
        Me.txtKUPWWartościŚrodka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(16, 262)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(149, 23)
        Me.Label34.TabIndex = 157
        Me.Label34.Text = "   - w tym wartość KUP:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(481, 319)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(207, 23)
        Me.Label33.TabIndex = 156
        Me.Label33.Text = "Wartość środka do zamortyzowania:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWartośćDoZamortyzowaniaBilansowa
        '
        Me.txtWartośćDoZamortyzowaniaBilansowa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWartośćDoZamortyzowaniaBilansowa.Enabled = False
        Me.txtWartośćDoZamortyzowaniaBilansowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartośćDoZamortyzowaniaBilansowa.Location = New System.Drawing.Point(722, 320)
        Me.txtWartośćDoZamortyzowaniaBilansowa.Name = "txtWartośćDoZamortyzowaniaBilansowa"
        Me.txtWartośćDoZamortyzowaniaBilansowa.Size = New System.Drawing.Size(132, 21)
        Me.txtWartośćDoZamortyzowaniaBilansowa.TabIndex = 155
        Me.txtWartośćDoZamortyzowaniaBilansowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWartośćPodlegającaAmortyzacji
        '
        Me.txtWartośćPodlegającaAmortyzacji.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWartośćPodlegającaAmortyzacji.Enabled = False
        Me.txtWartośćPodlegającaAmortyzacji.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartośćPodlegającaAmortyzacji.Location = New System.Drawing.Point(255, 321)
        Me.txtWartośćPodlegającaAmortyzacji.Name = "txtWartośćPodlegającaAmortyzacji"
        Me.txtWartośćPodlegającaAmortyzacji.Size = New System.Drawing.Size(132, 21)
        Me.txtWartośćPodlegającaAmortyzacji.TabIndex = 153
        Me.txtWartośćPodlegającaAmortyzacji.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 320)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(207, 23)
        Me.Label16.TabIndex = 152
        Me.Label16.Text = "Wartość środka do zamortyzowania:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.Enabled = False
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(854, 174)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 23)
        Me.Label31.TabIndex = 151
        Me.Label31.Text = "[%]"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(387, 174)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 23)
        Me.Label30.TabIndex = 150
        Me.Label30.Text = "[%]"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWspółczynnik
        '
        Me.txtWspółczynnik.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWspółczynnik.Enabled = False
        Me.txtWspółczynnik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWspółczynnik.Location = New System.Drawing.Point(328, 379)
        Me.txtWspółczynnik.Name = "txtWspółczynnik"
        Me.txtWspółczynnik.Size = New System.Drawing.Size(59, 21)
        Me.txtWspółczynnik.TabIndex = 149
        Me.txtWspółczynnik.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 378)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(139, 23)
        Me.Label18.TabIndex = 148
        Me.Label18.Text = "Współczynnik amortyzacji:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRodzajAmortyzacjiBilansowej
        '
        Me.lblRodzajAmortyzacjiBilansowej.Enabled = False
        Me.lblRodzajAmortyzacjiBilansowej.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRodzajAmortyzacjiBilansowej.ForeColor = System.Drawing.Color.Black
        Me.lblRodzajAmortyzacjiBilansowej.Location = New System.Drawing.Point(599, 406)
        Me.lblRodzajAmortyzacjiBilansowej.Name = "lblRodzajAmortyzacjiBilansowej"
        Me.lblRodzajAmortyzacjiBilansowej.Size = New System.Drawing.Size(255, 23)
        Me.lblRodzajAmortyzacjiBilansowej.TabIndex = 147
        Me.lblRodzajAmortyzacjiBilansowej.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRodzajAmortyzacji
        '
        Me.lblRodzajAmortyzacji.Enabled = False
        Me.lblRodzajAmortyzacji.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblRodzajAmortyzacji.ForeColor = System.Drawing.Color.Black
        Me.lblRodzajAmortyzacji.Location = New System.Drawing.Point(161, 406)
        Me.lblRodzajAmortyzacji.Name = "lblRodzajAmortyzacji"
        Me.lblRodzajAmortyzacji.Size = New System.Drawing.Size(226, 23)
        Me.lblRodzajAmortyzacji.TabIndex = 146
        Me.lblRodzajAmortyzacji.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(481, 407)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(139, 23)
        Me.Label15.TabIndex = 145
        Me.Label15.Text = "Rodzaj amortyzacji:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(16, 407)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 23)
        Me.Label14.TabIndex = 144
        Me.Label14.Text = "Rodzaj amortyzacji:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(481, 232)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(178, 23)
        Me.Label13.TabIndex = 143
        Me.Label13.Text = "   - w tym wartość nieamortyzowana:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(481, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(373, 23)
        Me.Label10.TabIndex = 142
        Me.Label10.Text = "Amortyzacja bilansowa"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(371, 23)
        Me.Label8.TabIndex = 141
        Me.Label8.Text = "Amortyzacja podatkowa"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtWartośćRezydualnaBilansowa
        '
        Me.txtWartośćRezydualnaBilansowa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWartośćRezydualnaBilansowa.Enabled = False
        Me.txtWartośćRezydualnaBilansowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartośćRezydualnaBilansowa.Location = New System.Drawing.Point(722, 262)
        Me.txtWartośćRezydualnaBilansowa.Name = "txtWartośćRezydualnaBilansowa"
        Me.txtWartośćRezydualnaBilansowa.Size = New System.Drawing.Size(132, 21)
        Me.txtWartośćRezydualnaBilansowa.TabIndex = 139
        Me.txtWartośćRezydualnaBilansowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(481, 291)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(137, 23)
        Me.Label28.TabIndex = 140
        Me.Label28.Text = "Dotychczasowe umorzenie:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(481, 262)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(178, 23)
        Me.Label11.TabIndex = 138
        Me.Label11.Text = "   - w tym wartość rezydualna:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDotychczasoweUmorzenieBilansowe
        '
        Me.txtDotychczasoweUmorzenieBilansowe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDotychczasoweUmorzenieBilansowe.Enabled = False
        Me.txtDotychczasoweUmorzenieBilansowe.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDotychczasoweUmorzenieBilansowe.Location = New System.Drawing.Point(722, 291)
        Me.txtDotychczasoweUmorzenieBilansowe.Name = "txtDotychczasoweUmorzenieBilansowe"
        Me.txtDotychczasoweUmorzenieBilansowe.Size = New System.Drawing.Size(132, 21)
        Me.txtDotychczasoweUmorzenieBilansowe.TabIndex = 137
        Me.txtDotychczasoweUmorzenieBilansowe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWartośćNieamortyzowanaBilansowa
        '
        Me.txtWartośćNieamortyzowanaBilansowa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWartośćNieamortyzowanaBilansowa.Enabled = False
        Me.txtWartośćNieamortyzowanaBilansowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartośćNieamortyzowanaBilansowa.Location = New System.Drawing.Point(722, 233)
        Me.txtWartośćNieamortyzowanaBilansowa.Name = "txtWartośćNieamortyzowanaBilansowa"
        Me.txtWartośćNieamortyzowanaBilansowa.Size = New System.Drawing.Size(132, 21)
        Me.txtWartośćNieamortyzowanaBilansowa.TabIndex = 136
        Me.txtWartośćNieamortyzowanaBilansowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWartośćŚrodkaBilansowa
        '
        Me.txtWartośćŚrodkaBilansowa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWartośćŚrodkaBilansowa.Enabled = False
        Me.txtWartośćŚrodkaBilansowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartośćŚrodkaBilansowa.Location = New System.Drawing.Point(722, 204)
        Me.txtWartośćŚrodkaBilansowa.Name = "txtWartośćŚrodkaBilansowa"
        Me.txtWartośćŚrodkaBilansowa.Size = New System.Drawing.Size(132, 21)
        Me.txtWartośćŚrodkaBilansowa.TabIndex = 134
        Me.txtWartośćŚrodkaBilansowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(481, 203)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(149, 23)
        Me.Label24.TabIndex = 135
        Me.Label24.Text = "Wartość początkowa:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDotychczasoweUmorzenie
        '
        Me.txtDotychczasoweUmorzenie.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDotychczasoweUmorzenie.Enabled = False
        Me.txtDotychczasoweUmorzenie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtDotychczasoweUmorzenie.Location = New System.Drawing.Point(255, 292)
        Me.txtDotychczasoweUmorzenie.Name = "txtDotychczasoweUmorzenie"
        Me.txtDotychczasoweUmorzenie.Size = New System.Drawing.Size(132, 21)
        Me.txtDotychczasoweUmorzenie.TabIndex = 132
        Me.txtDotychczasoweUmorzenie.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(16, 291)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(139, 23)
        Me.Label27.TabIndex = 133
        Me.Label27.Text = "Dotychczasowe umorzenie:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtKUP
        '
        Me.txtKUP.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKUP.Enabled = False
        Me.txtKUP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtKUP.Location = New System.Drawing.Point(255, 350)
        Me.txtKUP.Name = "txtKUP"
        Me.txtKUP.Size = New System.Drawing.Size(132, 21)
        Me.txtKUP.TabIndex = 131
        Me.txtKUP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 349)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(149, 23)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "   - w tym wartość KUP:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWartośćNieamortyzowana
        '
        Me.txtWartośćNieamortyzowana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWartośćNieamortyzowana.Enabled = False
        Me.txtWartośćNieamortyzowana.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartośćNieamortyzowana.Location = New System.Drawing.Point(255, 233)
        Me.txtWartośćNieamortyzowana.Name = "txtWartośćNieamortyzowana"
        Me.txtWartośćNieamortyzowana.Size = New System.Drawing.Size(132, 21)
        Me.txtWartośćNieamortyzowana.TabIndex = 129
        Me.txtWartośćNieamortyzowana.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 232)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(178, 23)
        Me.Label9.TabIndex = 128
        Me.Label9.Text = "   - w tym wartość nieamortyzowana:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtWartośćŚrodka
        '
        Me.txtWartośćŚrodka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWartośćŚrodka.Enabled = False
        Me.txtWartośćŚrodka.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartośćŚrodka.Location = New System.Drawing.Point(255, 204)
        Me.txtWartośćŚrodka.MaxLength = 12
        Me.txtWartośćŚrodka.Name = "txtWartośćŚrodka"
        Me.txtWartośćŚrodka.Size = New System.Drawing.Size(132, 21)
        Me.txtWartośćŚrodka.TabIndex = 126
        Me.txtWartośćŚrodka.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 23)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Wartość początkowa:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStawkaAmortyzacjiBilansowej
        '
        Me.txtStawkaAmortyzacjiBilansowej.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStawkaAmortyzacjiBilansowej.Enabled = False
        Me.txtStawkaAmortyzacjiBilansowej.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStawkaAmortyzacjiBilansowej.Location = New System.Drawing.Point(795, 177)
        Me.txtStawkaAmortyzacjiBilansowej.Name = "txtStawkaAmortyzacjiBilansowej"
        Me.txtStawkaAmortyzacjiBilansowej.Size = New System.Drawing.Size(59, 21)
        Me.txtStawkaAmortyzacjiBilansowej.TabIndex = 125
        Me.txtStawkaAmortyzacjiBilansowej.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtStawkaPodatkowa
        '
        Me.txtStawkaPodatkowa.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStawkaPodatkowa.Enabled = False
        Me.txtStawkaPodatkowa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStawkaPodatkowa.Location = New System.Drawing.Point(328, 177)
        Me.txtStawkaPodatkowa.Name = "txtStawkaPodatkowa"
        Me.txtStawkaPodatkowa.Size = New System.Drawing.Size(59, 21)
        Me.txtStawkaPodatkowa.TabIndex = 124
        Me.txtStawkaPodatkowa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(481, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(166, 18)
        Me.Label6.TabIndex = 123
        Me.Label6.Text = "Stawka amortyzacji bilansowej:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(16, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(166, 18)
        Me.Label5.TabIndex = 122
        Me.Label5.Text = "Stawka amortyzacji podatkowej:"
        '
        'txtWybranaGrupaSłownie
        '
        Me.txtWybranaGrupaSłownie.BackColor = System.Drawing.Color.LightGray
        Me.txtWybranaGrupaSłownie.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtWybranaGrupaSłownie.Enabled = False
        Me.txtWybranaGrupaSłownie.Location = New System.Drawing.Point(113, 86)
        Me.txtWybranaGrupaSłownie.Multiline = True
        Me.txtWybranaGrupaSłownie.Name = "txtWybranaGrupaSłownie"
        Me.txtWybranaGrupaSłownie.Size = New System.Drawing.Size(741, 56)
        Me.txtWybranaGrupaSłownie.TabIndex = 121
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 17)
        Me.Label4.TabIndex = 120
        Me.Label4.Text = "Grupa KŚT:"
        '
        'txtGrupaKST
        '
        Me.txtGrupaKST.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrupaKST.Enabled = False
        Me.txtGrupaKST.Location = New System.Drawing.Point(113, 55)
        Me.txtGrupaKST.Name = "txtGrupaKST"
        Me.txtGrupaKST.Size = New System.Drawing.Size(741, 20)
        Me.txtGrupaKST.TabIndex = 119
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 17)
        Me.Label3.TabIndex = 118
        Me.Label3.Text = "Grupa KŚT:"
        '
        'txtNazwaŚrodka
        '
        Me.txtNazwaŚrodka.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNazwaŚrodka.Location = New System.Drawing.Point(113, 25)
        Me.txtNazwaŚrodka.Name = "txtNazwaŚrodka"
        Me.txtNazwaŚrodka.Size = New System.Drawing.Size(741, 20)
        Me.txtNazwaŚrodka.TabIndex = 117
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 17)
        Me.Label2.TabIndex = 116
        Me.Label2.Text = "Nazwa środka:"
        '
        'Label19
        '
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(15, 507)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 63)
        Me.Label19.TabIndex = 142
        Me.Label19.Text = "Miesiąc/Rok"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(175, 527)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(107, 32)
        Me.Label20.TabIndex = 143
        Me.Label20.Text = "Amortyzacja miesięczna"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(364, 527)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(107, 32)
        Me.Label21.TabIndex = 144
        Me.Label21.Text = "w tym KUP"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(553, 527)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(107, 32)
        Me.Label22.TabIndex = 145
        Me.Label22.Text = "w tym NKUP"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(745, 527)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(107, 32)
        Me.Label23.TabIndex = 146
        Me.Label23.Text = "Amortyzacja miesięczna"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(161, 507)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(523, 63)
        Me.Label25.TabIndex = 147
        Me.Label25.Text = "Amortyzacja podatkowa"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label26
        '
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label26.Location = New System.Drawing.Point(704, 507)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(187, 63)
        Me.Label26.TabIndex = 148
        Me.Label26.Text = "Amortyzacja bilansowa"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Moccasin
        Me.Label29.Font = New System.Drawing.Font("Times New Roman", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(15, 583)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(110, 35)
        Me.Label29.TabIndex = 149
        Me.Label29.Text = "Dotychczasowe umorzenie"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDotychczasoweUmorzenie
        '
        Me.lblDotychczasoweUmorzenie.BackColor = System.Drawing.Color.Moccasin
        Me.lblDotychczasoweUmorzenie.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDotychczasoweUmorzenie.Location = New System.Drawing.Point(175, 591)
        Me.lblDotychczasoweUmorzenie.Name = "lblDotychczasoweUmorzenie"
        Me.lblDotychczasoweUmorzenie.Size = New System.Drawing.Size(110, 18)
        Me.lblDotychczasoweUmorzenie.TabIndex = 152
        Me.lblDotychczasoweUmorzenie.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDotychczasoweUmorzenieBilansowe
        '
        Me.lblDotychczasoweUmorzenieBilansowe.BackColor = System.Drawing.Color.Moccasin
        Me.lblDotychczasoweUmorzenieBilansowe.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblDotychczasoweUmorzenieBilansowe.Location = New System.Drawing.Point(742, 591)
        Me.lblDotychczasoweUmorzenieBilansowe.Name = "lblDotychczasoweUmorzenieBilansowe"
        Me.lblDotychczasoweUmorzenieBilansowe.Size = New System.Drawing.Size(110, 18)
        Me.lblDotychczasoweUmorzenieBilansowe.TabIndex = 153
        Me.lblDotychczasoweUmorzenieBilansowe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblKUPWUmorzeniu
        '
        Me.lblKUPWUmorzeniu.BackColor = System.Drawing.Color.Moccasin
        Me.lblKUPWUmorzeniu.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblKUPWUmorzeniu.Location = New System.Drawing.Point(364, 591)
        Me.lblKUPWUmorzeniu.Name = "lblKUPWUmorzeniu"
        Me.lblKUPWUmorzeniu.Size = New System.Drawing.Size(110, 18)
        Me.lblKUPWUmorzeniu.TabIndex = 154
        Me.lblKUPWUmorzeniu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNKUPWUmorzeniu
        '
        Me.lblNKUPWUmorzeniu.BackColor = System.Drawing.Color.Moccasin
        Me.lblNKUPWUmorzeniu.Font = New System.Drawing.Font("Times New Roman", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblNKUPWUmorzeniu.Location = New System.Drawing.Point(553, 592)
        Me.lblNKUPWUmorzeniu.Name = "lblNKUPWUmorzeniu"
        Me.lblNKUPWUmorzeniu.Size = New System.Drawing.Size(110, 18)
        Me.lblNKUPWUmorzeniu.TabIndex = 155
        Me.lblNKUPWUmorzeniu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWspółczynnikBilansowy
        '
        Me.txtWspółczynnikBilansowy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWspółczynnikBilansowy.Enabled = False
        Me.txtWspółczynnikBilansowy.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWspółczynnikBilansowy.Location = New System.Drawing.Point(793, 379)
        Me.txtWspółczynnikBilansowy.Name = "txtWspółczynnikBilansowy"
        Me.txtWspółczynnikBilansowy.Size = New System.Drawing.Size(59, 21)
        Me.txtWspółczynnikBilansowy.TabIndex = 160
        Me.txtWspółczynnikBilansowy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(481, 378)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(139, 23)
        Me.Label17.TabIndex = 159
        Me.Label17.Text = "Współczynnik amortyzacji:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ProgressBar2
        '
        Me.ProgressBar2.Location = New System.Drawing.Point(461, 481)
        Me.ProgressBar2.Name = "ProgressBar2"
        Me.ProgressBar2.Size = New System.Drawing.Size(430, 20)
        Me.ProgressBar2.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar2.TabIndex = 156
        '
        'frmKalendarz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(1011, 668)
        Me.Controls.Add(Me.ProgressBar2)
        Me.Controls.Add(Me.lblNKUPWUmorzeniu)
        Me.Controls.Add(Me.lblKUPWUmorzeniu)
        Me.Controls.Add(Me.lblDotychczasoweUmorzenieBilansowe)
        Me.Controls.Add(Me.lblDotychczasoweUmorzenie)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.btnPowrót)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmKalendarz"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalendarz amortyzacji"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
