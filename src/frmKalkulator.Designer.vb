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
