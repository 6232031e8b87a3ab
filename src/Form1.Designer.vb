<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BaseDataSet As WindowsApplication1.BaseDataSet
    Friend WithEvents AArticoliBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AArticoliTableAdapter As WindowsApplication1.BaseDataSetTableAdapters.AArticoliTableAdapter
    Friend WithEvents TableAdapterManager As WindowsApplication1.BaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ClientiTableAdapter As WindowsApplication1.BaseDataSetTableAdapters.ClientiTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ClientiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CodiceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ragione_socialeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NazioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CellulareTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutDatiPersCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Codice_fiscaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Partita_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents BancaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_IBANTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Codice_BICTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CCIAATextBox As System.Windows.Forms.TextBox
    Friend WithEvents Registro_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FornitoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents FornitoriTableAdapter As WindowsApplication1.BaseDataSetTableAdapters.FornitoriTableAdapter
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CodiceTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Ragione_socialeTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NazioneTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CellulareTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AutDatiPersCheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Codice_fiscaleTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Partita_IVATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents BancaTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Codice_IBANTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Codice_BICTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CCIAATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Registro_IVATextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NoteTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents CollaboratoriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CollaboratoriTableAdapter As WindowsApplication1.BaseDataSetTableAdapters.CollaboratoriTableAdapter
    Friend WithEvents CodiceTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Ragione_socialeTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CAPTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CittaTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ProvinciaTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NazioneTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CellulareTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents WebTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents AutDatiPersCheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Codice_fiscaleTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Partita_IVATextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents BancaTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Codice_IBANTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Codice_BICTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CCIAATextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Registro_IVATextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NoteTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CodiceTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Codice_a_barreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Aliquota_IVATextBox As System.Windows.Forms.TextBox
    Friend WithEvents DescrizioneIvaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Unita_di_misuraTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MagazzinoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Giacenza_minimaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Giacenza_massimaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Giacenza_magazzinoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Costo_baseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Costo_altri_elementiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ValoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TipologiaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MarcaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PromozioneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FornitoreTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteTextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Codice_fornitoreTextBox As System.Windows.Forms.TextBox

End Class
