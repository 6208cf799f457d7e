<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStawkaLiniowej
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
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblIlośćLat = New System.Windows.Forms.Label()
        Me.nmrLata = New System.Windows.Forms.NumericUpDown()
        Me.nmrMiesiąc = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnAnuluj = New System.Windows.Forms.Button()
        Me.btnZatwierdź = New System.Windows.Forms.Button()
        Me.txtStawkaAmortyzacji = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        CType(Me.nmrLata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmrMiesiąc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(365, 214)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(23, 23)
        Me.Label29.TabIndex = 41
        Me.Label29.Text = "[%]"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(184, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 21)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Ilość miesięcy:"
        '
        'lblIlośćLat
        '
        Me.lblIlośćLat.Location = New System.Drawing.Point(214, 74)
        Me.lblIlośćLat.Name = "lblIlośćLat"
        Me.lblIlośćLat.Size = New System.Drawing.Size(50, 21)
        Me.lblIlośćLat.TabIndex = 39
        Me.lblIlośćLat.Text = "Ilość lat:"
        '
        'nmrLata
        '
        Me.nmrLata.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrLata.Location = New System.Drawing.Point(305, 163)
        Me.nmrLata.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.nmrLata.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nmrLata.Name = "nmrLata"
        Me.nmrLata.Size = New System.Drawing.Size(72, 23)
        Me.nmrLata.TabIndex = 31
        Me.nmrLata.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmrLata.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'nmrMiesiąc
        '
        Me.nmrMiesiąc.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.nmrMiesiąc.Location = New System.Drawing.Point(305, 112)
        Me.nmrMiesiąc.Maximum = New Decimal(New Integer() {11, 0, 0, 0})
        Me.nmrMiesiąc.Name = "nmrMiesiąc"
        Me.nmrMiesiąc.Size = New System.Drawing.Size(72, 23)
        Me.nmrMiesiąc.TabIndex = 30
        Me.nmrMiesiąc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 54)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Kalkulator wyznaczania stawki amortyzacji liniowej bilansowej"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(43, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 25)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "Stawka rocznej amortyzacji:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(17, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 63)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Określ okres, przez który środek trwały będzie amortyzowany:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnAnuluj
        '
        Me.btnAnuluj.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAnuluj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnAnuluj.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnAnuluj.Location = New System.Drawing.Point(26, 267)
        Me.btnAnuluj.Name = "btnAnuluj"
        Me.btnAnuluj.Size = New System.Drawing.Size(120, 30)
        Me.btnAnuluj.TabIndex = 32
        Me.btnAnuluj.Text = "Anuluj"
        Me.btnAnuluj.UseVisualStyleBackColor = False
        '
        'btnZatwierdź
        '
        Me.btnZatwierdź.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnZatwierdź.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btnZatwierdź.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZatwierdź.Location = New System.Drawing.Point(280, 268)
        Me.btnZatwierdź.Name = "btnZatwierdź"
        Me.btnZatwierdź.Size = New System.Drawing.Size(120, 30)
        Me.btnZatwierdź.TabIndex = 1
        Me.btnZatwierdź.Text = "Zatwierdź"
        Me.btnZatwierdź.UseVisualStyleBackColor = False
        '
        'txtStawkaAmortyzacji
        '
        Me.txtStawkaAmortyzacji.Enabled = False
        Me.txtStawkaAmortyzacji.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.txtStawkaAmortyzacji.Location = New System.Drawing.Point(305, 214)
        Me.txtStawkaAmortyzacji.Name = "txtStawkaAmortyzacji"
        Me.txtStawkaAmortyzacji.Size = New System.Drawing.Size(57, 24)
        Me.txtStawkaAmortyzacji.TabIndex = 0
        Me.txtStawkaAmortyzacji.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lblIlośćLat)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(26, 93)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(374, 104)
        Me.GroupBox1.TabIndex = 42
        Me.GroupBox1.TabStop = False
        '
        'frmStawkaLiniowej
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(426, 321)
        Me.Controls.Add(Me.txtStawkaAmortyzacji)
        Me.Controls.Add(Me.btnZatwierdź)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.nmrLata)
        Me.Controls.Add(Me.nmrMiesiąc)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnAnuluj)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmStawkaLiniowej"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalkulator stawki amortyzacji liniowej bilansowej"
        CType(Me.nmrLata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmrMiesiąc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblIlośćLat As System.Windows.Forms.Label
    Friend WithEvents nmrLata As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmrMiesiąc As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnAnuluj As System.Windows.Forms.Button
    Friend WithEvents btnZatwierdź As System.Windows.Forms.Button
    Friend WithEvents txtStawkaAmortyzacji As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
End Class
