<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWyznaczStawkę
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWyznaczStawkę))
        Me.btnAnuluj = New System.Windows.Forms.Button()
        Me.btnPrzywróć = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtGrupa = New System.Windows.Forms.TextBox()
        Me.txtWartość = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.nmrMiesiąc = New System.Windows.Forms.NumericUpDown()
        Me.nmrLata = New System.Windows.Forms.NumericUpDown()
        Me.lblIlośćLat = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtStawkaAmortyzacji = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.btnZatwierdź = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.nmrMiesiąc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmrLata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAnuluj
        '
        Me.btnAnuluj.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAnuluj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAnuluj.Location = New System.Drawing.Point(22, 351)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(123, 30)
        Me.btnAnuluj.TabIndex = 4
        Me.btnAnuluj.Text = "Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = False
        '
        'btnPrzywróć
        '
        Me.btnPrzywróć.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnPrzywróć.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnPrzywróć.Location = New System.Drawing.Point(393, 19)
        Me.btnPrzywróć.Name = "btnPrzywróć"
        Me.btnPrzywróć.Size = New System.Drawing.Size(144, 32)
        Me.btnPrzywróć.TabIndex = 2
        Me.btnPrzywróć.Text = "Przywróć stawki minimalne"
        Me.btnPrzywróć.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(36, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 59)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Określ okres, przez który środek trwały będzie amortyzowany:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(36, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 34)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Grupa KŚT środka trwałego:"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(36, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(188, 34)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Wartość początkowa środka trwałego:"
        '
        'txtGrupa
        '
        Me.txtGrupa.Enabled = False
        Me.txtGrupa.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtGrupa.Location = New System.Drawing.Point(279, 81)
        Me.txtGrupa.Name = "txtGrupa"
        Me.txtGrupa.Size = New System.Drawing.Size(100, 23)
        Me.txtGrupa.TabIndex = 0
        Me.txtGrupa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtWartość
        '
        Me.txtWartość.Enabled = False
        Me.txtWartość.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtWartość.Location = New System.Drawing.Point(279, 118)
        Me.txtWartość.Name = "txtWartość"
        Me.txtWartość.Size = New System.Drawing.Size(100, 23)
        Me.txtWartość.TabIndex = 1
        Me.txtWartość.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(189, 281)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 36)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Stawka rocznej amortyzacji:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(45, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(504, 25)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Kalkulator wyznaczania stawki amortyzacji indywidualnej"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'nmrMiesiąc
        '
        Me.nmrMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrMiesiąc.Location = New System.Drawing.Point(307, 180)
        Me.nmrMiesiąc.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.nmrMiesiąc.Name = "nmrMiesiąc"
        Me.nmrMiesiąc.Size = New System.Drawing.Size(72, 23)
        Me.nmrMiesiąc.TabIndex = 2
        Me.nmrMiesiąc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrMiesiąc.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nmrLata
        '
        Me.nmrLata.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrLata.Location = New System.Drawing.Point(307, 234)
        Me.nmrLata.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.nmrLata.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nmrLata.Name = "nmrLata"
        Me.nmrLata.Size = New System.Drawing.Size(72, 23)
        Me.nmrLata.TabIndex = 3
        Me.nmrLata.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrLata.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'lblIlośćLat
        '
        Me.lblIlośćLat.Location = New System.Drawing.Point(189, 238)
        Me.lblIlośćLat.Name = "lblIlośćLat"
        Me.lblIlośćLat.Size = New System.Drawing.Size(50, 21)
        Me.lblIlośćLat.TabIndex = 17
        Me.lblIlośćLat.Text = "Ilość lat:"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(189, 184)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 21)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Ilość miesięcy:"
        '
        'txtStawkaAmortyzacji
        '
        Me.txtStawkaAmortyzacji.Enabled = False
        Me.txtStawkaAmortyzacji.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStawkaAmortyzacji.Location = New System.Drawing.Point(300, 129)
        Me.txtStawkaAmortyzacji.Name = "txtStawkaAmortyzacji"
        Me.txtStawkaAmortyzacji.Size = New System.Drawing.Size(57, 23)
        Me.txtStawkaAmortyzacji.TabIndex = 0
        Me.txtStawkaAmortyzacji.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(380, 284)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 23)
        Me.Label29.TabIndex = 23
        Me.Label29.Text = "[%]"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnZatwierdź
        '
        Me.btnZatwierdź.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnZatwierdź.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZatwierdź.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZatwierdź.Location = New System.Drawing.Point(393, 128)
        Me.btnZatwierdź.Name = "btnZatwierdź"
        Me.btnZatwierdź.Size = New System.Drawing.Size(144, 32)
        Me.btnZatwierdź.TabIndex = 1
        Me.btnZatwierdź.Text = "Zatwierdź stawkę"
        Me.btnZatwierdź.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Button1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button1.Location = New System.Drawing.Point(256, 351)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(123, 30)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Zobacz tekst ustawy"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(415, 65)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 87)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 26
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnPrzywróć)
        Me.GroupBox1.Controls.Add(Me.btnZatwierdź)
        Me.GroupBox1.Controls.Add(Me.txtStawkaAmortyzacji)
        Me.GroupBox1.Location = New System.Drawing.Point(22, 155)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(549, 175)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        '
        'frmWyznaczStawkę
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(594, 396)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblIlośćLat)
        Me.Controls.Add(Me.nmrLata)
        Me.Controls.Add(Me.nmrMiesiąc)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtWartość)
        Me.Controls.Add(Me.txtGrupa)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmWyznaczStawkę"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Wyznacz stawkę amortyzacji indywidualnej"
        CType(Me.nmrMiesiąc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmrLata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents btnPrzywróć As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtGrupa As System.Windows.Forms.TextBox
    Friend WithEvents txtWartość As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents nmrMiesiąc As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrLata As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblIlośćLat As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtStawkaAmortyzacji As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnZatwierdź As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
