Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim CodiceLabel As System.Windows.Forms.Label
        Dim Ragione_socialeLabel As System.Windows.Forms.Label
        Dim IndirizzoLabel As System.Windows.Forms.Label
        Dim CAPLabel As System.Windows.Forms.Label
        Dim CittaLabel As System.Windows.Forms.Label
        Dim ProvinciaLabel As System.Windows.Forms.Label
        Dim NazioneLabel As System.Windows.Forms.Label
        Dim TelefonoLabel As System.Windows.Forms.Label
        Dim FaxLabel As System.Windows.Forms.Label
        Dim CellulareLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim WebLabel As System.Windows.Forms.Label
        Dim AutDatiPersLabel As System.Windows.Forms.Label
        Dim Codice_fiscaleLabel As System.Windows.Forms.Label
        Dim Partita_IVALabel As System.Windows.Forms.Label
        Dim BancaLabel As System.Windows.Forms.Label
        Dim Codice_IBANLabel As System.Windows.Forms.Label
        Dim Codice_BICLabel As System.Windows.Forms.Label
        Dim CCIAALabel As System.Windows.Forms.Label
        Dim Registro_IVALabel As System.Windows.Forms.Label
        Dim NoteLabel As System.Windows.Forms.Label
        Dim CodiceLabel1 As System.Windows.Forms.Label
        Dim Ragione_socialeLabel1 As System.Windows.Forms.Label
        Dim IndirizzoLabel1 As System.Windows.Forms.Label
        Dim CAPLabel1 As System.Windows.Forms.Label
        Dim CittaLabel1 As System.Windows.Forms.Label
        Dim ProvinciaLabel1 As System.Windows.Forms.Label
        Dim NazioneLabel1 As System.Windows.Forms.Label
        Dim TelefonoLabel1 As System.Windows.Forms.Label
        Dim FaxLabel1 As System.Windows.Forms.Label
        Dim CellulareLabel1 As System.Windows.Forms.Label
        Dim EmailLabel1 As System.Windows.Forms.Label
        Dim WebLabel1 As System.Windows.Forms.Label
        Dim AutDatiPersLabel1 As System.Windows.Forms.Label
        Dim Codice_fiscaleLabel1 As System.Windows.Forms.Label
        Dim Partita_IVALabel1 As System.Windows.Forms.Label
        Dim BancaLabel1 As System.Windows.Forms.Label
        Dim Codice_IBANLabel1 As System.Windows.Forms.Label
        Dim Codice_BICLabel1 As System.Windows.Forms.Label
        Dim CCIAALabel1 As System.Windows.Forms.Label
        Dim Registro_IVALabel1 As System.Windows.Forms.Label
        Dim NoteLabel1 As System.Windows.Forms.Label
        Dim CodiceLabel2 As System.Windows.Forms.Label
        Dim Ragione_socialeLabel2 As System.Windows.Forms.Label
        Dim IndirizzoLabel2 As System.Windows.Forms.Label
        Dim CAPLabel2 As System.Windows.Forms.Label
        Dim CittaLabel2 As System.Windows.Forms.Label
        Dim ProvinciaLabel2 As System.Windows.Forms.Label
        Dim NazioneLabel2 As System.Windows.Forms.Label
        Dim TelefonoLabel2 As System.Windows.Forms.Label
        Dim FaxLabel2 As System.Windows.Forms.Label
        Dim CellulareLabel2 As System.Windows.Forms.Label
        Dim EmailLabel2 As System.Windows.Forms.Label
        Dim WebLabel2 As System.Windows.Forms.Label
        Dim AutDatiPersLabel2 As System.Windows.Forms.Label
        Dim Codice_fiscaleLabel2 As System.Windows.Forms.Label
        Dim Partita_IVALabel2 As System.Windows.Forms.Label
        Dim BancaLabel2 As System.Windows.Forms.Label
        Dim Codice_IBANLabel2 As System.Windows.Forms.Label
        Dim Codice_BICLabel2 As System.Windows.Forms.Label
        Dim CCIAALabel2 As System.Windows.Forms.Label
        Dim Registro_IVALabel2 As System.Windows.Forms.Label
        Dim NoteLabel2 As System.Windows.Forms.Label
        Dim CodiceLabel3 As System.Windows.Forms.Label
        Dim Codice_a_barreLabel As System.Windows.Forms.Label
        Dim DescrizioneLabel As System.Windows.Forms.Label
        Dim Aliquota_IVALabel As System.Windows.Forms.Label
        Dim DescrizioneIvaLabel As System.Windows.Forms.Label
        Dim Unita_di_misuraLabel As System.Windows.Forms.Label
        Dim MagazzinoLabel As System.Windows.Forms.Label
        Dim Giacenza_minimaLabel As System.Windows.Forms.Label
        Dim Giacenza_massimaLabel As System.Windows.Forms.Label
        Dim Giacenza_magazzinoLabel As System.Windows.Forms.Label
        Dim Costo_baseLabel As System.Windows.Forms.Label
        Dim Costo_altri_elementiLabel As System.Windows.Forms.Label
        Dim ValoreLabel As System.Windows.Forms.Label
        Dim TipologiaLabel As System.Windows.Forms.Label
        Dim MarcaLabel As System.Windows.Forms.Label
        Dim PromozioneLabel As System.Windows.Forms.Label
        Dim FornitoreLabel As System.Windows.Forms.Label
        Dim NoteLabel3 As System.Windows.Forms.Label
        Dim Codice_fornitoreLabel As System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.CodiceTextBox = New System.Windows.Forms.TextBox
        Me.ClientiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BaseDataSet = New WindowsApplication1.BaseDataSet
        Me.Ragione_socialeTextBox = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox = New System.Windows.Forms.TextBox
        Me.CAPTextBox = New System.Windows.Forms.TextBox
        Me.CittaTextBox = New System.Windows.Forms.TextBox
        Me.ProvinciaTextBox = New System.Windows.Forms.TextBox
        Me.NazioneTextBox = New System.Windows.Forms.TextBox
        Me.TelefonoTextBox = New System.Windows.Forms.TextBox
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.CellulareTextBox = New System.Windows.Forms.TextBox
        Me.EmailTextBox = New System.Windows.Forms.TextBox
        Me.WebTextBox = New System.Windows.Forms.TextBox
        Me.AutDatiPersCheckBox = New System.Windows.Forms.CheckBox
        Me.Codice_fiscaleTextBox = New System.Windows.Forms.TextBox
        Me.Partita_IVATextBox = New System.Windows.Forms.TextBox
        Me.BancaTextBox = New System.Windows.Forms.TextBox
        Me.Codice_IBANTextBox = New System.Windows.Forms.TextBox
        Me.Codice_BICTextBox = New System.Windows.Forms.TextBox
        Me.CCIAATextBox = New System.Windows.Forms.TextBox
        Me.Registro_IVATextBox = New System.Windows.Forms.TextBox
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CodiceTextBox1 = New System.Windows.Forms.TextBox
        Me.FornitoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ragione_socialeTextBox1 = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox1 = New System.Windows.Forms.TextBox
        Me.CAPTextBox1 = New System.Windows.Forms.TextBox
        Me.CittaTextBox1 = New System.Windows.Forms.TextBox
        Me.ProvinciaTextBox1 = New System.Windows.Forms.TextBox
        Me.NazioneTextBox1 = New System.Windows.Forms.TextBox
        Me.TelefonoTextBox1 = New System.Windows.Forms.TextBox
        Me.FaxTextBox1 = New System.Windows.Forms.TextBox
        Me.CellulareTextBox1 = New System.Windows.Forms.TextBox
        Me.EmailTextBox1 = New System.Windows.Forms.TextBox
        Me.WebTextBox1 = New System.Windows.Forms.TextBox
        Me.AutDatiPersCheckBox1 = New System.Windows.Forms.CheckBox
        Me.Codice_fiscaleTextBox1 = New System.Windows.Forms.TextBox
        Me.Partita_IVATextBox1 = New System.Windows.Forms.TextBox
        Me.BancaTextBox1 = New System.Windows.Forms.TextBox
        Me.Codice_IBANTextBox1 = New System.Windows.Forms.TextBox
        Me.Codice_BICTextBox1 = New System.Windows.Forms.TextBox
        Me.CCIAATextBox1 = New System.Windows.Forms.TextBox
        Me.Registro_IVATextBox1 = New System.Windows.Forms.TextBox
        Me.NoteTextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CodiceTextBox2 = New System.Windows.Forms.TextBox
        Me.CollaboratoriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ragione_socialeTextBox2 = New System.Windows.Forms.TextBox
        Me.IndirizzoTextBox2 = New System.Windows.Forms.TextBox
        Me.CAPTextBox2 = New System.Windows.Forms.TextBox
        Me.CittaTextBox2 = New System.Windows.Forms.TextBox
        Me.ProvinciaTextBox2 = New System.Windows.Forms.TextBox
        Me.NazioneTextBox2 = New System.Windows.Forms.TextBox
        Me.TelefonoTextBox2 = New System.Windows.Forms.TextBox
        Me.FaxTextBox2 = New System.Windows.Forms.TextBox
        Me.CellulareTextBox2 = New System.Windows.Forms.TextBox
        Me.EmailTextBox2 = New System.Windows.Forms.TextBox
        Me.WebTextBox2 = New System.Windows.Forms.TextBox
        Me.AutDatiPersCheckBox2 = New System.Windows.Forms.CheckBox
        Me.Codice_fiscaleTextBox2 = New System.Windows.Forms.TextBox
        Me.Partita_IVATextBox2 = New System.Windows.Forms.TextBox
        Me.BancaTextBox2 = New System.Windows.Forms.TextBox
        Me.Codice_IBANTextBox2 = New System.Windows.Forms.TextBox
        Me.Codice_BICTextBox2 = New System.Windows.Forms.TextBox
        Me.CCIAATextBox2 = New System.Windows.Forms.TextBox
        Me.Registro_IVATextBox2 = New System.Windows.Forms.TextBox
        Me.NoteTextBox2 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CodiceTextBox3 = New System.Windows.Forms.TextBox
        Me.AArticoliBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Codice_a_barreTextBox = New System.Windows.Forms.TextBox
        Me.DescrizioneTextBox = New System.Windows.Forms.TextBox
        Me.Aliquota_IVATextBox = New System.Windows.Forms.TextBox
        Me.DescrizioneIvaTextBox = New System.Windows.Forms.TextBox
        Me.Unita_di_misuraTextBox = New System.Windows.Forms.TextBox
        Me.MagazzinoTextBox = New System.Windows.Forms.TextBox
        Me.Giacenza_minimaTextBox = New System.Windows.Forms.TextBox
        Me.Giacenza_massimaTextBox = New System.Windows.Forms.TextBox
        Me.Giacenza_magazzinoTextBox = New System.Windows.Forms.TextBox
        Me.Costo_baseTextBox = New System.Windows.Forms.TextBox
        Me.Costo_altri_elementiTextBox = New System.Windows.Forms.TextBox
        Me.ValoreTextBox = New System.Windows.Forms.TextBox
        Me.TipologiaTextBox = New System.Windows.Forms.TextBox
        Me.MarcaTextBox = New System.Windows.Forms.TextBox
        Me.PromozioneTextBox = New System.Windows.Forms.TextBox
        Me.FornitoreTextBox = New System.Windows.Forms.TextBox
        Me.NoteTextBox3 = New System.Windows.Forms.TextBox
        Me.Codice_fornitoreTextBox = New System.Windows.Forms.TextBox
        Me.AArticoliTableAdapter = New WindowsApplication1.BaseDataSetTableAdapters.AArticoliTableAdapter
        Me.TableAdapterManager = New WindowsApplication1.BaseDataSetTableAdapters.TableAdapterManager
        Me.ClientiTableAdapter = New WindowsApplication1.BaseDataSetTableAdapters.ClientiTableAdapter
        Me.CollaboratoriTableAdapter = New WindowsApplication1.BaseDataSetTableAdapters.CollaboratoriTableAdapter
        Me.FornitoriTableAdapter = New WindowsApplication1.BaseDataSetTableAdapters.FornitoriTableAdapter
        CodiceLabel = New System.Windows.Forms.Label
        Ragione_socialeLabel = New System.Windows.Forms.Label
        IndirizzoLabel = New System.Windows.Forms.Label
        CAPLabel = New System.Windows.Forms.Label
        CittaLabel = New System.Windows.Forms.Label
        ProvinciaLabel = New System.Windows.Forms.Label
        NazioneLabel = New System.Windows.Forms.Label
        TelefonoLabel = New System.Windows.Forms.Label
        FaxLabel = New System.Windows.Forms.Label
        CellulareLabel = New System.Windows.Forms.Label
        EmailLabel = New System.Windows.Forms.Label
        WebLabel = New System.Windows.Forms.Label
        AutDatiPersLabel = New System.Windows.Forms.Label
        Codice_fiscaleLabel = New System.Windows.Forms.Label
        Partita_IVALabel = New System.Windows.Forms.Label
        BancaLabel = New System.Windows.Forms.Label
        Codice_IBANLabel = New System.Windows.Forms.Label
        Codice_BICLabel = New System.Windows.Forms.Label
        CCIAALabel = New System.Windows.Forms.Label
        Registro_IVALabel = New System.Windows.Forms.Label
        NoteLabel = New System.Windows.Forms.Label
        CodiceLabel1 = New System.Windows.Forms.Label
        Ragione_socialeLabel1 = New System.Windows.Forms.Label
        IndirizzoLabel1 = New System.Windows.Forms.Label
        CAPLabel1 = New System.Windows.Forms.Label
        CittaLabel1 = New System.Windows.Forms.Label
        ProvinciaLabel1 = New System.Windows.Forms.Label
        NazioneLabel1 = New System.Windows.Forms.Label
        TelefonoLabel1 = New System.Windows.Forms.Label
        FaxLabel1 = New System.Windows.Forms.Label
        CellulareLabel1 = New System.Windows.Forms.Label
        EmailLabel1 = New System.Windows.Forms.Label
        WebLabel1 = New System.Windows.Forms.Label
        AutDatiPersLabel1 = New System.Windows.Forms.Label
        Codice_fiscaleLabel1 = New System.Windows.Forms.Label
        Partita_IVALabel1 = New System.Windows.Forms.Label
        BancaLabel1 = New System.Windows.Forms.Label
        Codice_IBANLabel1 = New System.Windows.Forms.Label
        Codice_BICLabel1 = New System.Windows.Forms.Label
        CCIAALabel1 = New System.Windows.Forms.Label
        Registro_IVALabel1 = New System.Windows.Forms.Label
        NoteLabel1 = New System.Windows.Forms.Label
        CodiceLabel2 = New System.Windows.Forms.Label
        Ragione_socialeLabel2 = New System.Windows.Forms.Label
        IndirizzoLabel2 = New System.Windows.Forms.Label
        CAPLabel2 = New System.Windows.Forms.Label
        CittaLabel2 = New System.Windows.Forms.Label
        ProvinciaLabel2 = New System.Windows.Forms.Label
        NazioneLabel2 = New System.Windows.Forms.Label
        TelefonoLabel2 = New System.Windows.Forms.Label
        FaxLabel2 = New System.Windows.Forms.Label
        CellulareLabel2 = New System.Windows.Forms.Label
        EmailLabel2 = New System.Windows.Forms.Label
        WebLabel2 = New System.Windows.Forms.Label
        AutDatiPersLabel2 = New System.Windows.Forms.Label
        Codice_fiscaleLabel2 = New System.Windows.Forms.Label
        Partita_IVALabel2 = New System.Windows.Forms.Label
        BancaLabel2 = New System.Windows.Forms.Label
        Codice_IBANLabel2 = New System.Windows.Forms.Label
        Codice_BICLabel2 = New System.Windows.Forms.Label
        CCIAALabel2 = New System.Windows.Forms.Label
        Registro_IVALabel2 = New System.Windows.Forms.Label
        NoteLabel2 = New System.Windows.Forms.Label
        CodiceLabel3 = New System.Windows.Forms.Label
        Codice_a_barreLabel = New System.Windows.Forms.Label
        DescrizioneLabel = New System.Windows.Forms.Label
        Aliquota_IVALabel = New System.Windows.Forms.Label
        DescrizioneIvaLabel = New System.Windows.Forms.Label
        Unita_di_misuraLabel = New System.Windows.Forms.Label
        MagazzinoLabel = New System.Windows.Forms.Label
        Giacenza_minimaLabel = New System.Windows.Forms.Label
        Giacenza_massimaLabel = New System.Windows.Forms.Label
        Giacenza_magazzinoLabel = New System.Windows.Forms.Label
        Costo_baseLabel = New System.Windows.Forms.Label
        Costo_altri_elementiLabel = New System.Windows.Forms.Label
        ValoreLabel = New System.Windows.Forms.Label
        TipologiaLabel = New System.Windows.Forms.Label
        MarcaLabel = New System.Windows.Forms.Label
        PromozioneLabel = New System.Windows.Forms.Label
        FornitoreLabel = New System.Windows.Forms.Label
        NoteLabel3 = New System.Windows.Forms.Label
        Codice_fornitoreLabel = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.FornitoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.CollaboratoriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.AArticoliBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CodiceLabel
        '
        CodiceLabel.AutoSize = True
        CodiceLabel.Location = New System.Drawing.Point(47, 82)
        CodiceLabel.Name = "CodiceLabel"
        CodiceLabel.Size = New System.Drawing.Size(43, 13)
        CodiceLabel.TabIndex = 2
        CodiceLabel.Text = "Codice:"
        '
        'Ragione_socialeLabel
        '
        Ragione_socialeLabel.AutoSize = True
        Ragione_socialeLabel.Location = New System.Drawing.Point(47, 108)
        Ragione_socialeLabel.Name = "Ragione_socialeLabel"
        Ragione_socialeLabel.Size = New System.Drawing.Size(86, 13)
        Ragione_socialeLabel.TabIndex = 4
        Ragione_socialeLabel.Text = "Ragione sociale:"
        '
        'IndirizzoLabel
        '
        IndirizzoLabel.AutoSize = True
        IndirizzoLabel.Location = New System.Drawing.Point(47, 134)
        IndirizzoLabel.Name = "IndirizzoLabel"
        IndirizzoLabel.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel.TabIndex = 6
        IndirizzoLabel.Text = "Indirizzo:"
        '
        'CAPLabel
        '
        CAPLabel.AutoSize = True
        CAPLabel.Location = New System.Drawing.Point(47, 160)
        CAPLabel.Name = "CAPLabel"
        CAPLabel.Size = New System.Drawing.Size(31, 13)
        CAPLabel.TabIndex = 8
        CAPLabel.Text = "CAP:"
        '
        'CittaLabel
        '
        CittaLabel.AutoSize = True
        CittaLabel.Location = New System.Drawing.Point(47, 186)
        CittaLabel.Name = "CittaLabel"
        CittaLabel.Size = New System.Drawing.Size(31, 13)
        CittaLabel.TabIndex = 10
        CittaLabel.Text = "Citta:"
        '
        'ProvinciaLabel
        '
        ProvinciaLabel.AutoSize = True
        ProvinciaLabel.Location = New System.Drawing.Point(47, 212)
        ProvinciaLabel.Name = "ProvinciaLabel"
        ProvinciaLabel.Size = New System.Drawing.Size(54, 13)
        ProvinciaLabel.TabIndex = 12
        ProvinciaLabel.Text = "Provincia:"
        '
        'NazioneLabel
        '
        NazioneLabel.AutoSize = True
        NazioneLabel.Location = New System.Drawing.Point(47, 238)
        NazioneLabel.Name = "NazioneLabel"
        NazioneLabel.Size = New System.Drawing.Size(49, 13)
        NazioneLabel.TabIndex = 14
        NazioneLabel.Text = "Nazione:"
        '
        'TelefonoLabel
        '
        TelefonoLabel.AutoSize = True
        TelefonoLabel.Location = New System.Drawing.Point(47, 264)
        TelefonoLabel.Name = "TelefonoLabel"
        TelefonoLabel.Size = New System.Drawing.Size(52, 13)
        TelefonoLabel.TabIndex = 16
        TelefonoLabel.Text = "Telefono:"
        '
        'FaxLabel
        '
        FaxLabel.AutoSize = True
        FaxLabel.Location = New System.Drawing.Point(47, 290)
        FaxLabel.Name = "FaxLabel"
        FaxLabel.Size = New System.Drawing.Size(27, 13)
        FaxLabel.TabIndex = 18
        FaxLabel.Text = "Fax:"
        '
        'CellulareLabel
        '
        CellulareLabel.AutoSize = True
        CellulareLabel.Location = New System.Drawing.Point(47, 316)
        CellulareLabel.Name = "CellulareLabel"
        CellulareLabel.Size = New System.Drawing.Size(50, 13)
        CellulareLabel.TabIndex = 20
        CellulareLabel.Text = "Cellulare:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(47, 342)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 22
        EmailLabel.Text = "Email:"
        '
        'WebLabel
        '
        WebLabel.AutoSize = True
        WebLabel.Location = New System.Drawing.Point(47, 368)
        WebLabel.Name = "WebLabel"
        WebLabel.Size = New System.Drawing.Size(33, 13)
        WebLabel.TabIndex = 24
        WebLabel.Text = "Web:"
        '
        'AutDatiPersLabel
        '
        AutDatiPersLabel.AutoSize = True
        AutDatiPersLabel.Location = New System.Drawing.Point(47, 396)
        AutDatiPersLabel.Name = "AutDatiPersLabel"
        AutDatiPersLabel.Size = New System.Drawing.Size(72, 13)
        AutDatiPersLabel.TabIndex = 26
        AutDatiPersLabel.Text = "Aut Dati Pers:"
        '
        'Codice_fiscaleLabel
        '
        Codice_fiscaleLabel.AutoSize = True
        Codice_fiscaleLabel.Location = New System.Drawing.Point(47, 424)
        Codice_fiscaleLabel.Name = "Codice_fiscaleLabel"
        Codice_fiscaleLabel.Size = New System.Drawing.Size(76, 13)
        Codice_fiscaleLabel.TabIndex = 28
        Codice_fiscaleLabel.Text = "Codice fiscale:"
        '
        'Partita_IVALabel
        '
        Partita_IVALabel.AutoSize = True
        Partita_IVALabel.Location = New System.Drawing.Point(47, 450)
        Partita_IVALabel.Name = "Partita_IVALabel"
        Partita_IVALabel.Size = New System.Drawing.Size(60, 13)
        Partita_IVALabel.TabIndex = 30
        Partita_IVALabel.Text = "Partita IVA:"
        '
        'BancaLabel
        '
        BancaLabel.AutoSize = True
        BancaLabel.Location = New System.Drawing.Point(47, 476)
        BancaLabel.Name = "BancaLabel"
        BancaLabel.Size = New System.Drawing.Size(41, 13)
        BancaLabel.TabIndex = 32
        BancaLabel.Text = "Banca:"
        '
        'Codice_IBANLabel
        '
        Codice_IBANLabel.AutoSize = True
        Codice_IBANLabel.Location = New System.Drawing.Point(47, 502)
        Codice_IBANLabel.Name = "Codice_IBANLabel"
        Codice_IBANLabel.Size = New System.Drawing.Size(71, 13)
        Codice_IBANLabel.TabIndex = 34
        Codice_IBANLabel.Text = "Codice IBAN:"
        '
        'Codice_BICLabel
        '
        Codice_BICLabel.AutoSize = True
        Codice_BICLabel.Location = New System.Drawing.Point(47, 528)
        Codice_BICLabel.Name = "Codice_BICLabel"
        Codice_BICLabel.Size = New System.Drawing.Size(63, 13)
        Codice_BICLabel.TabIndex = 36
        Codice_BICLabel.Text = "Codice BIC:"
        '
        'CCIAALabel
        '
        CCIAALabel.AutoSize = True
        CCIAALabel.Location = New System.Drawing.Point(47, 554)
        CCIAALabel.Name = "CCIAALabel"
        CCIAALabel.Size = New System.Drawing.Size(41, 13)
        CCIAALabel.TabIndex = 38
        CCIAALabel.Text = "CCIAA:"
        '
        'Registro_IVALabel
        '
        Registro_IVALabel.AutoSize = True
        Registro_IVALabel.Location = New System.Drawing.Point(47, 580)
        Registro_IVALabel.Name = "Registro_IVALabel"
        Registro_IVALabel.Size = New System.Drawing.Size(69, 13)
        Registro_IVALabel.TabIndex = 40
        Registro_IVALabel.Text = "Registro IVA:"
        '
        'NoteLabel
        '
        NoteLabel.AutoSize = True
        NoteLabel.Location = New System.Drawing.Point(47, 606)
        NoteLabel.Name = "NoteLabel"
        NoteLabel.Size = New System.Drawing.Size(33, 13)
        NoteLabel.TabIndex = 42
        NoteLabel.Text = "Note:"
        '
        'CodiceLabel1
        '
        CodiceLabel1.AutoSize = True
        CodiceLabel1.Location = New System.Drawing.Point(12, 47)
        CodiceLabel1.Name = "CodiceLabel1"
        CodiceLabel1.Size = New System.Drawing.Size(43, 13)
        CodiceLabel1.TabIndex = 2
        CodiceLabel1.Text = "Codice:"
        '
        'Ragione_socialeLabel1
        '
        Ragione_socialeLabel1.AutoSize = True
        Ragione_socialeLabel1.Location = New System.Drawing.Point(12, 73)
        Ragione_socialeLabel1.Name = "Ragione_socialeLabel1"
        Ragione_socialeLabel1.Size = New System.Drawing.Size(86, 13)
        Ragione_socialeLabel1.TabIndex = 4
        Ragione_socialeLabel1.Text = "Ragione sociale:"
        '
        'IndirizzoLabel1
        '
        IndirizzoLabel1.AutoSize = True
        IndirizzoLabel1.Location = New System.Drawing.Point(12, 99)
        IndirizzoLabel1.Name = "IndirizzoLabel1"
        IndirizzoLabel1.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel1.TabIndex = 6
        IndirizzoLabel1.Text = "Indirizzo:"
        '
        'CAPLabel1
        '
        CAPLabel1.AutoSize = True
        CAPLabel1.Location = New System.Drawing.Point(12, 125)
        CAPLabel1.Name = "CAPLabel1"
        CAPLabel1.Size = New System.Drawing.Size(31, 13)
        CAPLabel1.TabIndex = 8
        CAPLabel1.Text = "CAP:"
        '
        'CittaLabel1
        '
        CittaLabel1.AutoSize = True
        CittaLabel1.Location = New System.Drawing.Point(12, 151)
        CittaLabel1.Name = "CittaLabel1"
        CittaLabel1.Size = New System.Drawing.Size(31, 13)
        CittaLabel1.TabIndex = 10
        CittaLabel1.Text = "Citta:"
        '
        'ProvinciaLabel1
        '
        ProvinciaLabel1.AutoSize = True
        ProvinciaLabel1.Location = New System.Drawing.Point(12, 177)
        ProvinciaLabel1.Name = "ProvinciaLabel1"
        ProvinciaLabel1.Size = New System.Drawing.Size(54, 13)
        ProvinciaLabel1.TabIndex = 12
        ProvinciaLabel1.Text = "Provincia:"
        '
        'NazioneLabel1
        '
        NazioneLabel1.AutoSize = True
        NazioneLabel1.Location = New System.Drawing.Point(12, 203)
        NazioneLabel1.Name = "NazioneLabel1"
        NazioneLabel1.Size = New System.Drawing.Size(49, 13)
        NazioneLabel1.TabIndex = 14
        NazioneLabel1.Text = "Nazione:"
        '
        'TelefonoLabel1
        '
        TelefonoLabel1.AutoSize = True
        TelefonoLabel1.Location = New System.Drawing.Point(12, 229)
        TelefonoLabel1.Name = "TelefonoLabel1"
        TelefonoLabel1.Size = New System.Drawing.Size(52, 13)
        TelefonoLabel1.TabIndex = 16
        TelefonoLabel1.Text = "Telefono:"
        '
        'FaxLabel1
        '
        FaxLabel1.AutoSize = True
        FaxLabel1.Location = New System.Drawing.Point(12, 255)
        FaxLabel1.Name = "FaxLabel1"
        FaxLabel1.Size = New System.Drawing.Size(27, 13)
        FaxLabel1.TabIndex = 18
        FaxLabel1.Text = "Fax:"
        '
        'CellulareLabel1
        '
        CellulareLabel1.AutoSize = True
        CellulareLabel1.Location = New System.Drawing.Point(12, 281)
        CellulareLabel1.Name = "CellulareLabel1"
        CellulareLabel1.Size = New System.Drawing.Size(50, 13)
        CellulareLabel1.TabIndex = 20
        CellulareLabel1.Text = "Cellulare:"
        '
        'EmailLabel1
        '
        EmailLabel1.AutoSize = True
        EmailLabel1.Location = New System.Drawing.Point(12, 307)
        EmailLabel1.Name = "EmailLabel1"
        EmailLabel1.Size = New System.Drawing.Size(35, 13)
        EmailLabel1.TabIndex = 22
        EmailLabel1.Text = "Email:"
        '
        'WebLabel1
        '
        WebLabel1.AutoSize = True
        WebLabel1.Location = New System.Drawing.Point(12, 333)
        WebLabel1.Name = "WebLabel1"
        WebLabel1.Size = New System.Drawing.Size(33, 13)
        WebLabel1.TabIndex = 24
        WebLabel1.Text = "Web:"
        '
        'AutDatiPersLabel1
        '
        AutDatiPersLabel1.AutoSize = True
        AutDatiPersLabel1.Location = New System.Drawing.Point(12, 361)
        AutDatiPersLabel1.Name = "AutDatiPersLabel1"
        AutDatiPersLabel1.Size = New System.Drawing.Size(72, 13)
        AutDatiPersLabel1.TabIndex = 26
        AutDatiPersLabel1.Text = "Aut Dati Pers:"
        '
        'Codice_fiscaleLabel1
        '
        Codice_fiscaleLabel1.AutoSize = True
        Codice_fiscaleLabel1.Location = New System.Drawing.Point(12, 389)
        Codice_fiscaleLabel1.Name = "Codice_fiscaleLabel1"
        Codice_fiscaleLabel1.Size = New System.Drawing.Size(76, 13)
        Codice_fiscaleLabel1.TabIndex = 28
        Codice_fiscaleLabel1.Text = "Codice fiscale:"
        '
        'Partita_IVALabel1
        '
        Partita_IVALabel1.AutoSize = True
        Partita_IVALabel1.Location = New System.Drawing.Point(12, 415)
        Partita_IVALabel1.Name = "Partita_IVALabel1"
        Partita_IVALabel1.Size = New System.Drawing.Size(60, 13)
        Partita_IVALabel1.TabIndex = 30
        Partita_IVALabel1.Text = "Partita IVA:"
        '
        'BancaLabel1
        '
        BancaLabel1.AutoSize = True
        BancaLabel1.Location = New System.Drawing.Point(12, 441)
        BancaLabel1.Name = "BancaLabel1"
        BancaLabel1.Size = New System.Drawing.Size(41, 13)
        BancaLabel1.TabIndex = 32
        BancaLabel1.Text = "Banca:"
        '
        'Codice_IBANLabel1
        '
        Codice_IBANLabel1.AutoSize = True
        Codice_IBANLabel1.Location = New System.Drawing.Point(12, 467)
        Codice_IBANLabel1.Name = "Codice_IBANLabel1"
        Codice_IBANLabel1.Size = New System.Drawing.Size(71, 13)
        Codice_IBANLabel1.TabIndex = 34
        Codice_IBANLabel1.Text = "Codice IBAN:"
        '
        'Codice_BICLabel1
        '
        Codice_BICLabel1.AutoSize = True
        Codice_BICLabel1.Location = New System.Drawing.Point(12, 493)
        Codice_BICLabel1.Name = "Codice_BICLabel1"
        Codice_BICLabel1.Size = New System.Drawing.Size(63, 13)
        Codice_BICLabel1.TabIndex = 36
        Codice_BICLabel1.Text = "Codice BIC:"
        '
        'CCIAALabel1
        '
        CCIAALabel1.AutoSize = True
        CCIAALabel1.Location = New System.Drawing.Point(12, 519)
        CCIAALabel1.Name = "CCIAALabel1"
        CCIAALabel1.Size = New System.Drawing.Size(41, 13)
        CCIAALabel1.TabIndex = 38
        CCIAALabel1.Text = "CCIAA:"
        '
        'Registro_IVALabel1
        '
        Registro_IVALabel1.AutoSize = True
        Registro_IVALabel1.Location = New System.Drawing.Point(12, 545)
        Registro_IVALabel1.Name = "Registro_IVALabel1"
        Registro_IVALabel1.Size = New System.Drawing.Size(69, 13)
        Registro_IVALabel1.TabIndex = 40
        Registro_IVALabel1.Text = "Registro IVA:"
        '
        'NoteLabel1
        '
        NoteLabel1.AutoSize = True
        NoteLabel1.Location = New System.Drawing.Point(12, 571)
        NoteLabel1.Name = "NoteLabel1"
        NoteLabel1.Size = New System.Drawing.Size(33, 13)
        NoteLabel1.TabIndex = 42
        NoteLabel1.Text = "Note:"
        '
        'CodiceLabel2
        '
        CodiceLabel2.AutoSize = True
        CodiceLabel2.Location = New System.Drawing.Point(13, 64)
        CodiceLabel2.Name = "CodiceLabel2"
        CodiceLabel2.Size = New System.Drawing.Size(43, 13)
        CodiceLabel2.TabIndex = 2
        CodiceLabel2.Text = "Codice:"
        '
        'Ragione_socialeLabel2
        '
        Ragione_socialeLabel2.AutoSize = True
        Ragione_socialeLabel2.Location = New System.Drawing.Point(13, 90)
        Ragione_socialeLabel2.Name = "Ragione_socialeLabel2"
        Ragione_socialeLabel2.Size = New System.Drawing.Size(86, 13)
        Ragione_socialeLabel2.TabIndex = 4
        Ragione_socialeLabel2.Text = "Ragione sociale:"
        '
        'IndirizzoLabel2
        '
        IndirizzoLabel2.AutoSize = True
        IndirizzoLabel2.Location = New System.Drawing.Point(13, 116)
        IndirizzoLabel2.Name = "IndirizzoLabel2"
        IndirizzoLabel2.Size = New System.Drawing.Size(48, 13)
        IndirizzoLabel2.TabIndex = 6
        IndirizzoLabel2.Text = "Indirizzo:"
        '
        'CAPLabel2
        '
        CAPLabel2.AutoSize = True
        CAPLabel2.Location = New System.Drawing.Point(13, 142)
        CAPLabel2.Name = "CAPLabel2"
        CAPLabel2.Size = New System.Drawing.Size(31, 13)
        CAPLabel2.TabIndex = 8
        CAPLabel2.Text = "CAP:"
        '
        'CittaLabel2
        '
        CittaLabel2.AutoSize = True
        CittaLabel2.Location = New System.Drawing.Point(13, 168)
        CittaLabel2.Name = "CittaLabel2"
        CittaLabel2.Size = New System.Drawing.Size(31, 13)
        CittaLabel2.TabIndex = 10
        CittaLabel2.Text = "Citta:"
        '
        'ProvinciaLabel2
        '
        ProvinciaLabel2.AutoSize = True
        ProvinciaLabel2.Location = New System.Drawing.Point(13, 194)
        ProvinciaLabel2.Name = "ProvinciaLabel2"
        ProvinciaLabel2.Size = New System.Drawing.Size(54, 13)
        ProvinciaLabel2.TabIndex = 12
        ProvinciaLabel2.Text = "Provincia:"
        '
        'NazioneLabel2
        '
        NazioneLabel2.AutoSize = True
        NazioneLabel2.Location = New System.Drawing.Point(13, 220)
        NazioneLabel2.Name = "NazioneLabel2"
        NazioneLabel2.Size = New System.Drawing.Size(49, 13)
        NazioneLabel2.TabIndex = 14
        NazioneLabel2.Text = "Nazione:"
        '
        'TelefonoLabel2
        '
        TelefonoLabel2.AutoSize = True
        TelefonoLabel2.Location = New System.Drawing.Point(13, 246)
        TelefonoLabel2.Name = "TelefonoLabel2"
        TelefonoLabel2.Size = New System.Drawing.Size(52, 13)
        TelefonoLabel2.TabIndex = 16
        TelefonoLabel2.Text = "Telefono:"
        '
        'FaxLabel2
        '
        FaxLabel2.AutoSize = True
        FaxLabel2.Location = New System.Drawing.Point(13, 272)
        FaxLabel2.Name = "FaxLabel2"
        FaxLabel2.Size = New System.Drawing.Size(27, 13)
        FaxLabel2.TabIndex = 18
        FaxLabel2.Text = "Fax:"
        '
        'CellulareLabel2
        '
        CellulareLabel2.AutoSize = True
        CellulareLabel2.Location = New System.Drawing.Point(13, 298)
        CellulareLabel2.Name = "CellulareLabel2"
        CellulareLabel2.Size = New System.Drawing.Size(50, 13)
        CellulareLabel2.TabIndex = 20
        CellulareLabel2.Text = "Cellulare:"
        '
        'EmailLabel2
        '
        EmailLabel2.AutoSize = True
        EmailLabel2.Location = New System.Drawing.Point(13, 324)
        EmailLabel2.Name = "EmailLabel2"
        EmailLabel2.Size = New System.Drawing.Size(35, 13)
        EmailLabel2.TabIndex = 22
        EmailLabel2.Text = "Email:"
        '
        'WebLabel2
        '
        WebLabel2.AutoSize = True
        WebLabel2.Location = New System.Drawing.Point(13, 350)
        WebLabel2.Name = "WebLabel2"
        WebLabel2.Size = New System.Drawing.Size(33, 13)
        WebLabel2.TabIndex = 24
        WebLabel2.Text = "Web:"
        '
        'AutDatiPersLabel2
        '
        AutDatiPersLabel2.AutoSize = True
        AutDatiPersLabel2.Location = New System.Drawing.Point(13, 378)
        AutDatiPersLabel2.Name = "AutDatiPersLabel2"
        AutDatiPersLabel2.Size = New System.Drawing.Size(72, 13)
        AutDatiPersLabel2.TabIndex = 26
        AutDatiPersLabel2.Text = "Aut Dati Pers:"
        '
        'Codice_fiscaleLabel2
        '
        Codice_fiscaleLabel2.AutoSize = True
        Codice_fiscaleLabel2.Location = New System.Drawing.Point(13, 406)
        Codice_fiscaleLabel2.Name = "Codice_fiscaleLabel2"
        Codice_fiscaleLabel2.Size = New System.Drawing.Size(76, 13)
        Codice_fiscaleLabel2.TabIndex = 28
        Codice_fiscaleLabel2.Text = "Codice fiscale:"
        '
        'Partita_IVALabel2
        '
        Partita_IVALabel2.AutoSize = True
        Partita_IVALabel2.Location = New System.Drawing.Point(13, 432)
        Partita_IVALabel2.Name = "Partita_IVALabel2"
        Partita_IVALabel2.Size = New System.Drawing.Size(60, 13)
        Partita_IVALabel2.TabIndex = 30
        Partita_IVALabel2.Text = "Partita IVA:"
        '
        'BancaLabel2
        '
        BancaLabel2.AutoSize = True
        BancaLabel2.Location = New System.Drawing.Point(13, 458)
        BancaLabel2.Name = "BancaLabel2"
        BancaLabel2.Size = New System.Drawing.Size(41, 13)
        BancaLabel2.TabIndex = 32
        BancaLabel2.Text = "Banca:"
        '
        'Codice_IBANLabel2
        '
        Codice_IBANLabel2.AutoSize = True
        Codice_IBANLabel2.Location = New System.Drawing.Point(13, 484)
        Codice_IBANLabel2.Name = "Codice_IBANLabel2"
        Codice_IBANLabel2.Size = New System.Drawing.Size(71, 13)
        Codice_IBANLabel2.TabIndex = 34
        Codice_IBANLabel2.Text = "Codice IBAN:"
        '
        'Codice_BICLabel2
        '
        Codice_BICLabel2.AutoSize = True
        Codice_BICLabel2.Location = New System.Drawing.Point(13, 510)
        Codice_BICLabel2.Name = "Codice_BICLabel2"
        Codice_BICLabel2.Size = New System.Drawing.Size(63, 13)
        Codice_BICLabel2.TabIndex = 36
        Codice_BICLabel2.Text = "Codice BIC:"
        '
        'CCIAALabel2
        '
        CCIAALabel2.AutoSize = True
        CCIAALabel2.Location = New System.Drawing.Point(13, 536)
        CCIAALabel2.Name = "CCIAALabel2"
        CCIAALabel2.Size = New System.Drawing.Size(41, 13)
        CCIAALabel2.TabIndex = 38
        CCIAALabel2.Text = "CCIAA:"
        '
        'Registro_IVALabel2
        '
        Registro_IVALabel2.AutoSize = True
        Registro_IVALabel2.Location = New System.Drawing.Point(13, 562)
        Registro_IVALabel2.Name = "Registro_IVALabel2"
        Registro_IVALabel2.Size = New System.Drawing.Size(69, 13)
        Registro_IVALabel2.TabIndex = 40
        Registro_IVALabel2.Text = "Registro IVA:"
        '
        'NoteLabel2
        '
        NoteLabel2.AutoSize = True
        NoteLabel2.Location = New System.Drawing.Point(13, 588)
        NoteLabel2.Name = "NoteLabel2"
        NoteLabel2.Size = New System.Drawing.Size(33, 13)
        NoteLabel2.TabIndex = 42
        NoteLabel2.Text = "Note:"
        '
        'CodiceLabel3
        '
        CodiceLabel3.AutoSize = True
        CodiceLabel3.Location = New System.Drawing.Point(136, 113)
        CodiceLabel3.Name = "CodiceLabel3"
        CodiceLabel3.Size = New System.Drawing.Size(43, 13)
        CodiceLabel3.TabIndex = 2
        CodiceLabel3.Text = "Codice:"
        '
        'Codice_a_barreLabel
        '
        Codice_a_barreLabel.AutoSize = True
        Codice_a_barreLabel.Location = New System.Drawing.Point(136, 139)
        Codice_a_barreLabel.Name = "Codice_a_barreLabel"
        Codice_a_barreLabel.Size = New System.Drawing.Size(79, 13)
        Codice_a_barreLabel.TabIndex = 4
        Codice_a_barreLabel.Text = "Codice a barre:"
        '
        'DescrizioneLabel
        '
        DescrizioneLabel.AutoSize = True
        DescrizioneLabel.Location = New System.Drawing.Point(136, 165)
        DescrizioneLabel.Name = "DescrizioneLabel"
        DescrizioneLabel.Size = New System.Drawing.Size(65, 13)
        DescrizioneLabel.TabIndex = 6
        DescrizioneLabel.Text = "Descrizione:"
        '
        'Aliquota_IVALabel
        '
        Aliquota_IVALabel.AutoSize = True
        Aliquota_IVALabel.Location = New System.Drawing.Point(136, 191)
        Aliquota_IVALabel.Name = "Aliquota_IVALabel"
        Aliquota_IVALabel.Size = New System.Drawing.Size(68, 13)
        Aliquota_IVALabel.TabIndex = 8
        Aliquota_IVALabel.Text = "Aliquota IVA:"
        '
        'DescrizioneIvaLabel
        '
        DescrizioneIvaLabel.AutoSize = True
        DescrizioneIvaLabel.Location = New System.Drawing.Point(136, 217)
        DescrizioneIvaLabel.Name = "DescrizioneIvaLabel"
        DescrizioneIvaLabel.Size = New System.Drawing.Size(83, 13)
        DescrizioneIvaLabel.TabIndex = 10
        DescrizioneIvaLabel.Text = "Descrizione Iva:"
        '
        'Unita_di_misuraLabel
        '
        Unita_di_misuraLabel.AutoSize = True
        Unita_di_misuraLabel.Location = New System.Drawing.Point(136, 243)
        Unita_di_misuraLabel.Name = "Unita_di_misuraLabel"
        Unita_di_misuraLabel.Size = New System.Drawing.Size(79, 13)
        Unita_di_misuraLabel.TabIndex = 12
        Unita_di_misuraLabel.Text = "Unita di misura:"
        '
        'MagazzinoLabel
        '
        MagazzinoLabel.AutoSize = True
        MagazzinoLabel.Location = New System.Drawing.Point(136, 269)
        MagazzinoLabel.Name = "MagazzinoLabel"
        MagazzinoLabel.Size = New System.Drawing.Size(61, 13)
        MagazzinoLabel.TabIndex = 14
        MagazzinoLabel.Text = "Magazzino:"
        '
        'Giacenza_minimaLabel
        '
        Giacenza_minimaLabel.AutoSize = True
        Giacenza_minimaLabel.Location = New System.Drawing.Point(136, 295)
        Giacenza_minimaLabel.Name = "Giacenza_minimaLabel"
        Giacenza_minimaLabel.Size = New System.Drawing.Size(90, 13)
        Giacenza_minimaLabel.TabIndex = 16
        Giacenza_minimaLabel.Text = "Giacenza minima:"
        '
        'Giacenza_massimaLabel
        '
        Giacenza_massimaLabel.AutoSize = True
        Giacenza_massimaLabel.Location = New System.Drawing.Point(136, 321)
        Giacenza_massimaLabel.Name = "Giacenza_massimaLabel"
        Giacenza_massimaLabel.Size = New System.Drawing.Size(98, 13)
        Giacenza_massimaLabel.TabIndex = 18
        Giacenza_massimaLabel.Text = "Giacenza massima:"
        '
        'Giacenza_magazzinoLabel
        '
        Giacenza_magazzinoLabel.AutoSize = True
        Giacenza_magazzinoLabel.Location = New System.Drawing.Point(136, 347)
        Giacenza_magazzinoLabel.Name = "Giacenza_magazzinoLabel"
        Giacenza_magazzinoLabel.Size = New System.Drawing.Size(108, 13)
        Giacenza_magazzinoLabel.TabIndex = 20
        Giacenza_magazzinoLabel.Text = "Giacenza magazzino:"
        '
        'Costo_baseLabel
        '
        Costo_baseLabel.AutoSize = True
        Costo_baseLabel.Location = New System.Drawing.Point(136, 373)
        Costo_baseLabel.Name = "Costo_baseLabel"
        Costo_baseLabel.Size = New System.Drawing.Size(63, 13)
        Costo_baseLabel.TabIndex = 22
        Costo_baseLabel.Text = "Costo base:"
        '
        'Costo_altri_elementiLabel
        '
        Costo_altri_elementiLabel.AutoSize = True
        Costo_altri_elementiLabel.Location = New System.Drawing.Point(136, 399)
        Costo_altri_elementiLabel.Name = "Costo_altri_elementiLabel"
        Costo_altri_elementiLabel.Size = New System.Drawing.Size(98, 13)
        Costo_altri_elementiLabel.TabIndex = 24
        Costo_altri_elementiLabel.Text = "Costo altri elementi:"
        '
        'ValoreLabel
        '
        ValoreLabel.AutoSize = True
        ValoreLabel.Location = New System.Drawing.Point(136, 425)
        ValoreLabel.Name = "ValoreLabel"
        ValoreLabel.Size = New System.Drawing.Size(40, 13)
        ValoreLabel.TabIndex = 26
        ValoreLabel.Text = "Valore:"
        '
        'TipologiaLabel
        '
        TipologiaLabel.AutoSize = True
        TipologiaLabel.Location = New System.Drawing.Point(136, 451)
        TipologiaLabel.Name = "TipologiaLabel"
        TipologiaLabel.Size = New System.Drawing.Size(53, 13)
        TipologiaLabel.TabIndex = 28
        TipologiaLabel.Text = "Tipologia:"
        '
        'MarcaLabel
        '
        MarcaLabel.AutoSize = True
        MarcaLabel.Location = New System.Drawing.Point(136, 477)
        MarcaLabel.Name = "MarcaLabel"
        MarcaLabel.Size = New System.Drawing.Size(40, 13)
        MarcaLabel.TabIndex = 30
        MarcaLabel.Text = "Marca:"
        '
        'PromozioneLabel
        '
        PromozioneLabel.AutoSize = True
        PromozioneLabel.Location = New System.Drawing.Point(136, 503)
        PromozioneLabel.Name = "PromozioneLabel"
        PromozioneLabel.Size = New System.Drawing.Size(65, 13)
        PromozioneLabel.TabIndex = 32
        PromozioneLabel.Text = "Promozione:"
        '
        'FornitoreLabel
        '
        FornitoreLabel.AutoSize = True
        FornitoreLabel.Location = New System.Drawing.Point(136, 529)
        FornitoreLabel.Name = "FornitoreLabel"
        FornitoreLabel.Size = New System.Drawing.Size(51, 13)
        FornitoreLabel.TabIndex = 34
        FornitoreLabel.Text = "Fornitore:"
        '
        'NoteLabel3
        '
        NoteLabel3.AutoSize = True
        NoteLabel3.Location = New System.Drawing.Point(136, 555)
        NoteLabel3.Name = "NoteLabel3"
        NoteLabel3.Size = New System.Drawing.Size(33, 13)
        NoteLabel3.TabIndex = 36
        NoteLabel3.Text = "Note:"
        '
        'Codice_fornitoreLabel
        '
        Codice_fornitoreLabel.AutoSize = True
        Codice_fornitoreLabel.Location = New System.Drawing.Point(136, 581)
        Codice_fornitoreLabel.Name = "Codice_fornitoreLabel"
        Codice_fornitoreLabel.Size = New System.Drawing.Size(84, 13)
        Codice_fornitoreLabel.TabIndex = 38
        Codice_fornitoreLabel.Text = "Codice fornitore:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(307, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Sfoglia..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(116, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(185, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Percorso di origine:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(226, 86)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Avvia"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(307, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Chiudi"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(CodiceLabel)
        Me.GroupBox1.Controls.Add(Me.CodiceTextBox)
        Me.GroupBox1.Controls.Add(Ragione_socialeLabel)
        Me.GroupBox1.Controls.Add(Me.Ragione_socialeTextBox)
        Me.GroupBox1.Controls.Add(IndirizzoLabel)
        Me.GroupBox1.Controls.Add(Me.IndirizzoTextBox)
        Me.GroupBox1.Controls.Add(CAPLabel)
        Me.GroupBox1.Controls.Add(Me.CAPTextBox)
        Me.GroupBox1.Controls.Add(CittaLabel)
        Me.GroupBox1.Controls.Add(Me.CittaTextBox)
        Me.GroupBox1.Controls.Add(ProvinciaLabel)
        Me.GroupBox1.Controls.Add(Me.ProvinciaTextBox)
        Me.GroupBox1.Controls.Add(NazioneLabel)
        Me.GroupBox1.Controls.Add(Me.NazioneTextBox)
        Me.GroupBox1.Controls.Add(TelefonoLabel)
        Me.GroupBox1.Controls.Add(Me.TelefonoTextBox)
        Me.GroupBox1.Controls.Add(FaxLabel)
        Me.GroupBox1.Controls.Add(Me.FaxTextBox)
        Me.GroupBox1.Controls.Add(CellulareLabel)
        Me.GroupBox1.Controls.Add(Me.CellulareTextBox)
        Me.GroupBox1.Controls.Add(EmailLabel)
        Me.GroupBox1.Controls.Add(Me.EmailTextBox)
        Me.GroupBox1.Controls.Add(WebLabel)
        Me.GroupBox1.Controls.Add(Me.WebTextBox)
        Me.GroupBox1.Controls.Add(AutDatiPersLabel)
        Me.GroupBox1.Controls.Add(Me.AutDatiPersCheckBox)
        Me.GroupBox1.Controls.Add(Codice_fiscaleLabel)
        Me.GroupBox1.Controls.Add(Me.Codice_fiscaleTextBox)
        Me.GroupBox1.Controls.Add(Partita_IVALabel)
        Me.GroupBox1.Controls.Add(Me.Partita_IVATextBox)
        Me.GroupBox1.Controls.Add(BancaLabel)
        Me.GroupBox1.Controls.Add(Me.BancaTextBox)
        Me.GroupBox1.Controls.Add(Codice_IBANLabel)
        Me.GroupBox1.Controls.Add(Me.Codice_IBANTextBox)
        Me.GroupBox1.Controls.Add(Codice_BICLabel)
        Me.GroupBox1.Controls.Add(Me.Codice_BICTextBox)
        Me.GroupBox1.Controls.Add(CCIAALabel)
        Me.GroupBox1.Controls.Add(Me.CCIAATextBox)
        Me.GroupBox1.Controls.Add(Registro_IVALabel)
        Me.GroupBox1.Controls.Add(Me.Registro_IVATextBox)
        Me.GroupBox1.Controls.Add(NoteLabel)
        Me.GroupBox1.Controls.Add(Me.NoteTextBox)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(263, 643)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'CodiceTextBox
        '
        Me.CodiceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Codice", True))
        Me.CodiceTextBox.Location = New System.Drawing.Point(139, 79)
        Me.CodiceTextBox.Name = "CodiceTextBox"
        Me.CodiceTextBox.Size = New System.Drawing.Size(104, 20)
        Me.CodiceTextBox.TabIndex = 3
        '
        'ClientiBindingSource
        '
        Me.ClientiBindingSource.DataMember = "Clienti"
        Me.ClientiBindingSource.DataSource = Me.BaseDataSet
        '
        'BaseDataSet
        '
        Me.BaseDataSet.DataSetName = "BaseDataSet"
        Me.BaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ragione_socialeTextBox
        '
        Me.Ragione_socialeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Ragione sociale", True))
        Me.Ragione_socialeTextBox.Location = New System.Drawing.Point(139, 105)
        Me.Ragione_socialeTextBox.Name = "Ragione_socialeTextBox"
        Me.Ragione_socialeTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Ragione_socialeTextBox.TabIndex = 5
        '
        'IndirizzoTextBox
        '
        Me.IndirizzoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox.Location = New System.Drawing.Point(139, 131)
        Me.IndirizzoTextBox.Name = "IndirizzoTextBox"
        Me.IndirizzoTextBox.Size = New System.Drawing.Size(104, 20)
        Me.IndirizzoTextBox.TabIndex = 7
        '
        'CAPTextBox
        '
        Me.CAPTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "CAP", True))
        Me.CAPTextBox.Location = New System.Drawing.Point(139, 157)
        Me.CAPTextBox.Name = "CAPTextBox"
        Me.CAPTextBox.Size = New System.Drawing.Size(104, 20)
        Me.CAPTextBox.TabIndex = 9
        '
        'CittaTextBox
        '
        Me.CittaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Citta", True))
        Me.CittaTextBox.Location = New System.Drawing.Point(139, 183)
        Me.CittaTextBox.Name = "CittaTextBox"
        Me.CittaTextBox.Size = New System.Drawing.Size(104, 20)
        Me.CittaTextBox.TabIndex = 11
        '
        'ProvinciaTextBox
        '
        Me.ProvinciaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Provincia", True))
        Me.ProvinciaTextBox.Location = New System.Drawing.Point(139, 209)
        Me.ProvinciaTextBox.Name = "ProvinciaTextBox"
        Me.ProvinciaTextBox.Size = New System.Drawing.Size(104, 20)
        Me.ProvinciaTextBox.TabIndex = 13
        '
        'NazioneTextBox
        '
        Me.NazioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Nazione", True))
        Me.NazioneTextBox.Location = New System.Drawing.Point(139, 235)
        Me.NazioneTextBox.Name = "NazioneTextBox"
        Me.NazioneTextBox.Size = New System.Drawing.Size(104, 20)
        Me.NazioneTextBox.TabIndex = 15
        '
        'TelefonoTextBox
        '
        Me.TelefonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Telefono", True))
        Me.TelefonoTextBox.Location = New System.Drawing.Point(139, 261)
        Me.TelefonoTextBox.Name = "TelefonoTextBox"
        Me.TelefonoTextBox.Size = New System.Drawing.Size(104, 20)
        Me.TelefonoTextBox.TabIndex = 17
        '
        'FaxTextBox
        '
        Me.FaxTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Fax", True))
        Me.FaxTextBox.Location = New System.Drawing.Point(139, 287)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.Size = New System.Drawing.Size(104, 20)
        Me.FaxTextBox.TabIndex = 19
        '
        'CellulareTextBox
        '
        Me.CellulareTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Cellulare", True))
        Me.CellulareTextBox.Location = New System.Drawing.Point(139, 313)
        Me.CellulareTextBox.Name = "CellulareTextBox"
        Me.CellulareTextBox.Size = New System.Drawing.Size(104, 20)
        Me.CellulareTextBox.TabIndex = 21
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Email", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(139, 339)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(104, 20)
        Me.EmailTextBox.TabIndex = 23
        '
        'WebTextBox
        '
        Me.WebTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Web", True))
        Me.WebTextBox.Location = New System.Drawing.Point(139, 365)
        Me.WebTextBox.Name = "WebTextBox"
        Me.WebTextBox.Size = New System.Drawing.Size(104, 20)
        Me.WebTextBox.TabIndex = 25
        '
        'AutDatiPersCheckBox
        '
        Me.AutDatiPersCheckBox.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.ClientiBindingSource, "AutDatiPers", True))
        Me.AutDatiPersCheckBox.Location = New System.Drawing.Point(139, 391)
        Me.AutDatiPersCheckBox.Name = "AutDatiPersCheckBox"
        Me.AutDatiPersCheckBox.Size = New System.Drawing.Size(104, 24)
        Me.AutDatiPersCheckBox.TabIndex = 27
        Me.AutDatiPersCheckBox.Text = "CheckBox1"
        Me.AutDatiPersCheckBox.UseVisualStyleBackColor = True
        '
        'Codice_fiscaleTextBox
        '
        Me.Codice_fiscaleTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Codice fiscale", True))
        Me.Codice_fiscaleTextBox.Location = New System.Drawing.Point(139, 421)
        Me.Codice_fiscaleTextBox.Name = "Codice_fiscaleTextBox"
        Me.Codice_fiscaleTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Codice_fiscaleTextBox.TabIndex = 29
        '
        'Partita_IVATextBox
        '
        Me.Partita_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Partita IVA", True))
        Me.Partita_IVATextBox.Location = New System.Drawing.Point(139, 447)
        Me.Partita_IVATextBox.Name = "Partita_IVATextBox"
        Me.Partita_IVATextBox.Size = New System.Drawing.Size(104, 20)
        Me.Partita_IVATextBox.TabIndex = 31
        '
        'BancaTextBox
        '
        Me.BancaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Banca", True))
        Me.BancaTextBox.Location = New System.Drawing.Point(139, 473)
        Me.BancaTextBox.Name = "BancaTextBox"
        Me.BancaTextBox.Size = New System.Drawing.Size(104, 20)
        Me.BancaTextBox.TabIndex = 33
        '
        'Codice_IBANTextBox
        '
        Me.Codice_IBANTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Codice IBAN", True))
        Me.Codice_IBANTextBox.Location = New System.Drawing.Point(139, 499)
        Me.Codice_IBANTextBox.Name = "Codice_IBANTextBox"
        Me.Codice_IBANTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Codice_IBANTextBox.TabIndex = 35
        '
        'Codice_BICTextBox
        '
        Me.Codice_BICTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Codice BIC", True))
        Me.Codice_BICTextBox.Location = New System.Drawing.Point(139, 525)
        Me.Codice_BICTextBox.Name = "Codice_BICTextBox"
        Me.Codice_BICTextBox.Size = New System.Drawing.Size(104, 20)
        Me.Codice_BICTextBox.TabIndex = 37
        '
        'CCIAATextBox
        '
        Me.CCIAATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "CCIAA", True))
        Me.CCIAATextBox.Location = New System.Drawing.Point(139, 551)
        Me.CCIAATextBox.Name = "CCIAATextBox"
        Me.CCIAATextBox.Size = New System.Drawing.Size(104, 20)
        Me.CCIAATextBox.TabIndex = 39
        '
        'Registro_IVATextBox
        '
        Me.Registro_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Registro IVA", True))
        Me.Registro_IVATextBox.Location = New System.Drawing.Point(139, 577)
        Me.Registro_IVATextBox.Name = "Registro_IVATextBox"
        Me.Registro_IVATextBox.Size = New System.Drawing.Size(104, 20)
        Me.Registro_IVATextBox.TabIndex = 41
        '
        'NoteTextBox
        '
        Me.NoteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ClientiBindingSource, "Note", True))
        Me.NoteTextBox.Location = New System.Drawing.Point(139, 603)
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.Size = New System.Drawing.Size(104, 20)
        Me.NoteTextBox.TabIndex = 43
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Programma Progetto idraulico 3|Idraulico.exe"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(CodiceLabel1)
        Me.GroupBox2.Controls.Add(Me.CodiceTextBox1)
        Me.GroupBox2.Controls.Add(Ragione_socialeLabel1)
        Me.GroupBox2.Controls.Add(Me.Ragione_socialeTextBox1)
        Me.GroupBox2.Controls.Add(IndirizzoLabel1)
        Me.GroupBox2.Controls.Add(Me.IndirizzoTextBox1)
        Me.GroupBox2.Controls.Add(CAPLabel1)
        Me.GroupBox2.Controls.Add(Me.CAPTextBox1)
        Me.GroupBox2.Controls.Add(CittaLabel1)
        Me.GroupBox2.Controls.Add(Me.CittaTextBox1)
        Me.GroupBox2.Controls.Add(ProvinciaLabel1)
        Me.GroupBox2.Controls.Add(Me.ProvinciaTextBox1)
        Me.GroupBox2.Controls.Add(NazioneLabel1)
        Me.GroupBox2.Controls.Add(Me.NazioneTextBox1)
        Me.GroupBox2.Controls.Add(TelefonoLabel1)
        Me.GroupBox2.Controls.Add(Me.TelefonoTextBox1)
        Me.GroupBox2.Controls.Add(FaxLabel1)
        Me.GroupBox2.Controls.Add(Me.FaxTextBox1)
        Me.GroupBox2.Controls.Add(CellulareLabel1)
        Me.GroupBox2.Controls.Add(Me.CellulareTextBox1)
        Me.GroupBox2.Controls.Add(EmailLabel1)
        Me.GroupBox2.Controls.Add(Me.EmailTextBox1)
        Me.GroupBox2.Controls.Add(WebLabel1)
        Me.GroupBox2.Controls.Add(Me.WebTextBox1)
        Me.GroupBox2.Controls.Add(AutDatiPersLabel1)
        Me.GroupBox2.Controls.Add(Me.AutDatiPersCheckBox1)
        Me.GroupBox2.Controls.Add(Codice_fiscaleLabel1)
        Me.GroupBox2.Controls.Add(Me.Codice_fiscaleTextBox1)
        Me.GroupBox2.Controls.Add(Partita_IVALabel1)
        Me.GroupBox2.Controls.Add(Me.Partita_IVATextBox1)
        Me.GroupBox2.Controls.Add(BancaLabel1)
        Me.GroupBox2.Controls.Add(Me.BancaTextBox1)
        Me.GroupBox2.Controls.Add(Codice_IBANLabel1)
        Me.GroupBox2.Controls.Add(Me.Codice_IBANTextBox1)
        Me.GroupBox2.Controls.Add(Codice_BICLabel1)
        Me.GroupBox2.Controls.Add(Me.Codice_BICTextBox1)
        Me.GroupBox2.Controls.Add(CCIAALabel1)
        Me.GroupBox2.Controls.Add(Me.CCIAATextBox1)
        Me.GroupBox2.Controls.Add(Registro_IVALabel1)
        Me.GroupBox2.Controls.Add(Me.Registro_IVATextBox1)
        Me.GroupBox2.Controls.Add(NoteLabel1)
        Me.GroupBox2.Controls.Add(Me.NoteTextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(324, 191)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(305, 608)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'CodiceTextBox1
        '
        Me.CodiceTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice", True))
        Me.CodiceTextBox1.Location = New System.Drawing.Point(104, 44)
        Me.CodiceTextBox1.Name = "CodiceTextBox1"
        Me.CodiceTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CodiceTextBox1.TabIndex = 3
        '
        'FornitoriBindingSource
        '
        Me.FornitoriBindingSource.DataMember = "Fornitori"
        Me.FornitoriBindingSource.DataSource = Me.BaseDataSet
        '
        'Ragione_socialeTextBox1
        '
        Me.Ragione_socialeTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Ragione sociale", True))
        Me.Ragione_socialeTextBox1.Location = New System.Drawing.Point(104, 70)
        Me.Ragione_socialeTextBox1.Name = "Ragione_socialeTextBox1"
        Me.Ragione_socialeTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.Ragione_socialeTextBox1.TabIndex = 5
        '
        'IndirizzoTextBox1
        '
        Me.IndirizzoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox1.Location = New System.Drawing.Point(104, 96)
        Me.IndirizzoTextBox1.Name = "IndirizzoTextBox1"
        Me.IndirizzoTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.IndirizzoTextBox1.TabIndex = 7
        '
        'CAPTextBox1
        '
        Me.CAPTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "CAP", True))
        Me.CAPTextBox1.Location = New System.Drawing.Point(104, 122)
        Me.CAPTextBox1.Name = "CAPTextBox1"
        Me.CAPTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CAPTextBox1.TabIndex = 9
        '
        'CittaTextBox1
        '
        Me.CittaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Citta", True))
        Me.CittaTextBox1.Location = New System.Drawing.Point(104, 148)
        Me.CittaTextBox1.Name = "CittaTextBox1"
        Me.CittaTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CittaTextBox1.TabIndex = 11
        '
        'ProvinciaTextBox1
        '
        Me.ProvinciaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Provincia", True))
        Me.ProvinciaTextBox1.Location = New System.Drawing.Point(104, 174)
        Me.ProvinciaTextBox1.Name = "ProvinciaTextBox1"
        Me.ProvinciaTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.ProvinciaTextBox1.TabIndex = 13
        '
        'NazioneTextBox1
        '
        Me.NazioneTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Nazione", True))
        Me.NazioneTextBox1.Location = New System.Drawing.Point(104, 200)
        Me.NazioneTextBox1.Name = "NazioneTextBox1"
        Me.NazioneTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.NazioneTextBox1.TabIndex = 15
        '
        'TelefonoTextBox1
        '
        Me.TelefonoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Telefono", True))
        Me.TelefonoTextBox1.Location = New System.Drawing.Point(104, 226)
        Me.TelefonoTextBox1.Name = "TelefonoTextBox1"
        Me.TelefonoTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.TelefonoTextBox1.TabIndex = 17
        '
        'FaxTextBox1
        '
        Me.FaxTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Fax", True))
        Me.FaxTextBox1.Location = New System.Drawing.Point(104, 252)
        Me.FaxTextBox1.Name = "FaxTextBox1"
        Me.FaxTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.FaxTextBox1.TabIndex = 19
        '
        'CellulareTextBox1
        '
        Me.CellulareTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Cellulare", True))
        Me.CellulareTextBox1.Location = New System.Drawing.Point(104, 278)
        Me.CellulareTextBox1.Name = "CellulareTextBox1"
        Me.CellulareTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CellulareTextBox1.TabIndex = 21
        '
        'EmailTextBox1
        '
        Me.EmailTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Email", True))
        Me.EmailTextBox1.Location = New System.Drawing.Point(104, 304)
        Me.EmailTextBox1.Name = "EmailTextBox1"
        Me.EmailTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.EmailTextBox1.TabIndex = 23
        '
        'WebTextBox1
        '
        Me.WebTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Web", True))
        Me.WebTextBox1.Location = New System.Drawing.Point(104, 330)
        Me.WebTextBox1.Name = "WebTextBox1"
        Me.WebTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.WebTextBox1.TabIndex = 25
        '
        'AutDatiPersCheckBox1
        '
        Me.AutDatiPersCheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.FornitoriBindingSource, "AutDatiPers", True))
        Me.AutDatiPersCheckBox1.Location = New System.Drawing.Point(104, 356)
        Me.AutDatiPersCheckBox1.Name = "AutDatiPersCheckBox1"
        Me.AutDatiPersCheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.AutDatiPersCheckBox1.TabIndex = 27
        Me.AutDatiPersCheckBox1.Text = "CheckBox1"
        Me.AutDatiPersCheckBox1.UseVisualStyleBackColor = True
        '
        'Codice_fiscaleTextBox1
        '
        Me.Codice_fiscaleTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice fiscale", True))
        Me.Codice_fiscaleTextBox1.Location = New System.Drawing.Point(104, 386)
        Me.Codice_fiscaleTextBox1.Name = "Codice_fiscaleTextBox1"
        Me.Codice_fiscaleTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.Codice_fiscaleTextBox1.TabIndex = 29
        '
        'Partita_IVATextBox1
        '
        Me.Partita_IVATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Partita IVA", True))
        Me.Partita_IVATextBox1.Location = New System.Drawing.Point(104, 412)
        Me.Partita_IVATextBox1.Name = "Partita_IVATextBox1"
        Me.Partita_IVATextBox1.Size = New System.Drawing.Size(104, 20)
        Me.Partita_IVATextBox1.TabIndex = 31
        '
        'BancaTextBox1
        '
        Me.BancaTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Banca", True))
        Me.BancaTextBox1.Location = New System.Drawing.Point(104, 438)
        Me.BancaTextBox1.Name = "BancaTextBox1"
        Me.BancaTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.BancaTextBox1.TabIndex = 33
        '
        'Codice_IBANTextBox1
        '
        Me.Codice_IBANTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice IBAN", True))
        Me.Codice_IBANTextBox1.Location = New System.Drawing.Point(104, 464)
        Me.Codice_IBANTextBox1.Name = "Codice_IBANTextBox1"
        Me.Codice_IBANTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.Codice_IBANTextBox1.TabIndex = 35
        '
        'Codice_BICTextBox1
        '
        Me.Codice_BICTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Codice BIC", True))
        Me.Codice_BICTextBox1.Location = New System.Drawing.Point(104, 490)
        Me.Codice_BICTextBox1.Name = "Codice_BICTextBox1"
        Me.Codice_BICTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.Codice_BICTextBox1.TabIndex = 37
        '
        'CCIAATextBox1
        '
        Me.CCIAATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "CCIAA", True))
        Me.CCIAATextBox1.Location = New System.Drawing.Point(104, 516)
        Me.CCIAATextBox1.Name = "CCIAATextBox1"
        Me.CCIAATextBox1.Size = New System.Drawing.Size(104, 20)
        Me.CCIAATextBox1.TabIndex = 39
        '
        'Registro_IVATextBox1
        '
        Me.Registro_IVATextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Registro IVA", True))
        Me.Registro_IVATextBox1.Location = New System.Drawing.Point(104, 542)
        Me.Registro_IVATextBox1.Name = "Registro_IVATextBox1"
        Me.Registro_IVATextBox1.Size = New System.Drawing.Size(104, 20)
        Me.Registro_IVATextBox1.TabIndex = 41
        '
        'NoteTextBox1
        '
        Me.NoteTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FornitoriBindingSource, "Note", True))
        Me.NoteTextBox1.Location = New System.Drawing.Point(104, 568)
        Me.NoteTextBox1.Name = "NoteTextBox1"
        Me.NoteTextBox1.Size = New System.Drawing.Size(104, 20)
        Me.NoteTextBox1.TabIndex = 43
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(CodiceLabel2)
        Me.GroupBox3.Controls.Add(Me.CodiceTextBox2)
        Me.GroupBox3.Controls.Add(Ragione_socialeLabel2)
        Me.GroupBox3.Controls.Add(Me.Ragione_socialeTextBox2)
        Me.GroupBox3.Controls.Add(IndirizzoLabel2)
        Me.GroupBox3.Controls.Add(Me.IndirizzoTextBox2)
        Me.GroupBox3.Controls.Add(CAPLabel2)
        Me.GroupBox3.Controls.Add(Me.CAPTextBox2)
        Me.GroupBox3.Controls.Add(CittaLabel2)
        Me.GroupBox3.Controls.Add(Me.CittaTextBox2)
        Me.GroupBox3.Controls.Add(ProvinciaLabel2)
        Me.GroupBox3.Controls.Add(Me.ProvinciaTextBox2)
        Me.GroupBox3.Controls.Add(NazioneLabel2)
        Me.GroupBox3.Controls.Add(Me.NazioneTextBox2)
        Me.GroupBox3.Controls.Add(TelefonoLabel2)
        Me.GroupBox3.Controls.Add(Me.TelefonoTextBox2)
        Me.GroupBox3.Controls.Add(FaxLabel2)
        Me.GroupBox3.Controls.Add(Me.FaxTextBox2)
        Me.GroupBox3.Controls.Add(CellulareLabel2)
        Me.GroupBox3.Controls.Add(Me.CellulareTextBox2)
        Me.GroupBox3.Controls.Add(EmailLabel2)
        Me.GroupBox3.Controls.Add(Me.EmailTextBox2)
        Me.GroupBox3.Controls.Add(WebLabel2)
        Me.GroupBox3.Controls.Add(Me.WebTextBox2)
        Me.GroupBox3.Controls.Add(AutDatiPersLabel2)
        Me.GroupBox3.Controls.Add(Me.AutDatiPersCheckBox2)
        Me.GroupBox3.Controls.Add(Codice_fiscaleLabel2)
        Me.GroupBox3.Controls.Add(Me.Codice_fiscaleTextBox2)
        Me.GroupBox3.Controls.Add(Partita_IVALabel2)
        Me.GroupBox3.Controls.Add(Me.Partita_IVATextBox2)
        Me.GroupBox3.Controls.Add(BancaLabel2)
        Me.GroupBox3.Controls.Add(Me.BancaTextBox2)
        Me.GroupBox3.Controls.Add(Codice_IBANLabel2)
        Me.GroupBox3.Controls.Add(Me.Codice_IBANTextBox2)
        Me.GroupBox3.Controls.Add(Codice_BICLabel2)
        Me.GroupBox3.Controls.Add(Me.Codice_BICTextBox2)
        Me.GroupBox3.Controls.Add(CCIAALabel2)
        Me.GroupBox3.Controls.Add(Me.CCIAATextBox2)
        Me.GroupBox3.Controls.Add(Registro_IVALabel2)
        Me.GroupBox3.Controls.Add(Me.Registro_IVATextBox2)
        Me.GroupBox3.Controls.Add(NoteLabel2)
        Me.GroupBox3.Controls.Add(Me.NoteTextBox2)
        Me.GroupBox3.Location = New System.Drawing.Point(636, 150)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(229, 625)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'CodiceTextBox2
        '
        Me.CodiceTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Codice", True))
        Me.CodiceTextBox2.Location = New System.Drawing.Point(105, 61)
        Me.CodiceTextBox2.Name = "CodiceTextBox2"
        Me.CodiceTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.CodiceTextBox2.TabIndex = 3
        '
        'CollaboratoriBindingSource
        '
        Me.CollaboratoriBindingSource.DataMember = "Collaboratori"
        Me.CollaboratoriBindingSource.DataSource = Me.BaseDataSet
        '
        'Ragione_socialeTextBox2
        '
        Me.Ragione_socialeTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Ragione sociale", True))
        Me.Ragione_socialeTextBox2.Location = New System.Drawing.Point(105, 87)
        Me.Ragione_socialeTextBox2.Name = "Ragione_socialeTextBox2"
        Me.Ragione_socialeTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.Ragione_socialeTextBox2.TabIndex = 5
        '
        'IndirizzoTextBox2
        '
        Me.IndirizzoTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Indirizzo", True))
        Me.IndirizzoTextBox2.Location = New System.Drawing.Point(105, 113)
        Me.IndirizzoTextBox2.Name = "IndirizzoTextBox2"
        Me.IndirizzoTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.IndirizzoTextBox2.TabIndex = 7
        '
        'CAPTextBox2
        '
        Me.CAPTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "CAP", True))
        Me.CAPTextBox2.Location = New System.Drawing.Point(105, 139)
        Me.CAPTextBox2.Name = "CAPTextBox2"
        Me.CAPTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.CAPTextBox2.TabIndex = 9
        '
        'CittaTextBox2
        '
        Me.CittaTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Citta", True))
        Me.CittaTextBox2.Location = New System.Drawing.Point(105, 165)
        Me.CittaTextBox2.Name = "CittaTextBox2"
        Me.CittaTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.CittaTextBox2.TabIndex = 11
        '
        'ProvinciaTextBox2
        '
        Me.ProvinciaTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Provincia", True))
        Me.ProvinciaTextBox2.Location = New System.Drawing.Point(105, 191)
        Me.ProvinciaTextBox2.Name = "ProvinciaTextBox2"
        Me.ProvinciaTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.ProvinciaTextBox2.TabIndex = 13
        '
        'NazioneTextBox2
        '
        Me.NazioneTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Nazione", True))
        Me.NazioneTextBox2.Location = New System.Drawing.Point(105, 217)
        Me.NazioneTextBox2.Name = "NazioneTextBox2"
        Me.NazioneTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.NazioneTextBox2.TabIndex = 15
        '
        'TelefonoTextBox2
        '
        Me.TelefonoTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Telefono", True))
        Me.TelefonoTextBox2.Location = New System.Drawing.Point(105, 243)
        Me.TelefonoTextBox2.Name = "TelefonoTextBox2"
        Me.TelefonoTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.TelefonoTextBox2.TabIndex = 17
        '
        'FaxTextBox2
        '
        Me.FaxTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Fax", True))
        Me.FaxTextBox2.Location = New System.Drawing.Point(105, 269)
        Me.FaxTextBox2.Name = "FaxTextBox2"
        Me.FaxTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.FaxTextBox2.TabIndex = 19
        '
        'CellulareTextBox2
        '
        Me.CellulareTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Cellulare", True))
        Me.CellulareTextBox2.Location = New System.Drawing.Point(105, 295)
        Me.CellulareTextBox2.Name = "CellulareTextBox2"
        Me.CellulareTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.CellulareTextBox2.TabIndex = 21
        '
        'EmailTextBox2
        '
        Me.EmailTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Email", True))
        Me.EmailTextBox2.Location = New System.Drawing.Point(105, 321)
        Me.EmailTextBox2.Name = "EmailTextBox2"
        Me.EmailTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.EmailTextBox2.TabIndex = 23
        '
        'WebTextBox2
        '
        Me.WebTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Web", True))
        Me.WebTextBox2.Location = New System.Drawing.Point(105, 347)
        Me.WebTextBox2.Name = "WebTextBox2"
        Me.WebTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.WebTextBox2.TabIndex = 25
        '
        'AutDatiPersCheckBox2
        '
        Me.AutDatiPersCheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("CheckState", Me.CollaboratoriBindingSource, "AutDatiPers", True))
        Me.AutDatiPersCheckBox2.Location = New System.Drawing.Point(105, 373)
        Me.AutDatiPersCheckBox2.Name = "AutDatiPersCheckBox2"
        Me.AutDatiPersCheckBox2.Size = New System.Drawing.Size(104, 24)
        Me.AutDatiPersCheckBox2.TabIndex = 27
        Me.AutDatiPersCheckBox2.Text = "CheckBox1"
        Me.AutDatiPersCheckBox2.UseVisualStyleBackColor = True
        '
        'Codice_fiscaleTextBox2
        '
        Me.Codice_fiscaleTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Codice fiscale", True))
        Me.Codice_fiscaleTextBox2.Location = New System.Drawing.Point(105, 403)
        Me.Codice_fiscaleTextBox2.Name = "Codice_fiscaleTextBox2"
        Me.Codice_fiscaleTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.Codice_fiscaleTextBox2.TabIndex = 29
        '
        'Partita_IVATextBox2
        '
        Me.Partita_IVATextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Partita IVA", True))
        Me.Partita_IVATextBox2.Location = New System.Drawing.Point(105, 429)
        Me.Partita_IVATextBox2.Name = "Partita_IVATextBox2"
        Me.Partita_IVATextBox2.Size = New System.Drawing.Size(104, 20)
        Me.Partita_IVATextBox2.TabIndex = 31
        '
        'BancaTextBox2
        '
        Me.BancaTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Banca", True))
        Me.BancaTextBox2.Location = New System.Drawing.Point(105, 455)
        Me.BancaTextBox2.Name = "BancaTextBox2"
        Me.BancaTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.BancaTextBox2.TabIndex = 33
        '
        'Codice_IBANTextBox2
        '
        Me.Codice_IBANTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Codice IBAN", True))
        Me.Codice_IBANTextBox2.Location = New System.Drawing.Point(105, 481)
        Me.Codice_IBANTextBox2.Name = "Codice_IBANTextBox2"
        Me.Codice_IBANTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.Codice_IBANTextBox2.TabIndex = 35
        '
        'Codice_BICTextBox2
        '
        Me.Codice_BICTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Codice BIC", True))
        Me.Codice_BICTextBox2.Location = New System.Drawing.Point(105, 507)
        Me.Codice_BICTextBox2.Name = "Codice_BICTextBox2"
        Me.Codice_BICTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.Codice_BICTextBox2.TabIndex = 37
        '
        'CCIAATextBox2
        '
        Me.CCIAATextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "CCIAA", True))
        Me.CCIAATextBox2.Location = New System.Drawing.Point(105, 533)
        Me.CCIAATextBox2.Name = "CCIAATextBox2"
        Me.CCIAATextBox2.Size = New System.Drawing.Size(104, 20)
        Me.CCIAATextBox2.TabIndex = 39
        '
        'Registro_IVATextBox2
        '
        Me.Registro_IVATextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Registro IVA", True))
        Me.Registro_IVATextBox2.Location = New System.Drawing.Point(105, 559)
        Me.Registro_IVATextBox2.Name = "Registro_IVATextBox2"
        Me.Registro_IVATextBox2.Size = New System.Drawing.Size(104, 20)
        Me.Registro_IVATextBox2.TabIndex = 41
        '
        'NoteTextBox2
        '
        Me.NoteTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.CollaboratoriBindingSource, "Note", True))
        Me.NoteTextBox2.Location = New System.Drawing.Point(105, 585)
        Me.NoteTextBox2.Name = "NoteTextBox2"
        Me.NoteTextBox2.Size = New System.Drawing.Size(104, 20)
        Me.NoteTextBox2.TabIndex = 43
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(CodiceLabel3)
        Me.GroupBox4.Controls.Add(Me.CodiceTextBox3)
        Me.GroupBox4.Controls.Add(Codice_a_barreLabel)
        Me.GroupBox4.Controls.Add(Me.Codice_a_barreTextBox)
        Me.GroupBox4.Controls.Add(DescrizioneLabel)
        Me.GroupBox4.Controls.Add(Me.DescrizioneTextBox)
        Me.GroupBox4.Controls.Add(Aliquota_IVALabel)
        Me.GroupBox4.Controls.Add(Me.Aliquota_IVATextBox)
        Me.GroupBox4.Controls.Add(DescrizioneIvaLabel)
        Me.GroupBox4.Controls.Add(Me.DescrizioneIvaTextBox)
        Me.GroupBox4.Controls.Add(Unita_di_misuraLabel)
        Me.GroupBox4.Controls.Add(Me.Unita_di_misuraTextBox)
        Me.GroupBox4.Controls.Add(MagazzinoLabel)
        Me.GroupBox4.Controls.Add(Me.MagazzinoTextBox)
        Me.GroupBox4.Controls.Add(Giacenza_minimaLabel)
        Me.GroupBox4.Controls.Add(Me.Giacenza_minimaTextBox)
        Me.GroupBox4.Controls.Add(Giacenza_massimaLabel)
        Me.GroupBox4.Controls.Add(Me.Giacenza_massimaTextBox)
        Me.GroupBox4.Controls.Add(Giacenza_magazzinoLabel)
        Me.GroupBox4.Controls.Add(Me.Giacenza_magazzinoTextBox)
        Me.GroupBox4.Controls.Add(Costo_baseLabel)
        Me.GroupBox4.Controls.Add(Me.Costo_baseTextBox)
        Me.GroupBox4.Controls.Add(Costo_altri_elementiLabel)
        Me.GroupBox4.Controls.Add(Me.Costo_altri_elementiTextBox)
        Me.GroupBox4.Controls.Add(ValoreLabel)
        Me.GroupBox4.Controls.Add(Me.ValoreTextBox)
        Me.GroupBox4.Controls.Add(TipologiaLabel)
        Me.GroupBox4.Controls.Add(Me.TipologiaTextBox)
        Me.GroupBox4.Controls.Add(MarcaLabel)
        Me.GroupBox4.Controls.Add(Me.MarcaTextBox)
        Me.GroupBox4.Controls.Add(PromozioneLabel)
        Me.GroupBox4.Controls.Add(Me.PromozioneTextBox)
        Me.GroupBox4.Controls.Add(FornitoreLabel)
        Me.GroupBox4.Controls.Add(Me.FornitoreTextBox)
        Me.GroupBox4.Controls.Add(NoteLabel3)
        Me.GroupBox4.Controls.Add(Me.NoteTextBox3)
        Me.GroupBox4.Controls.Add(Codice_fornitoreLabel)
        Me.GroupBox4.Controls.Add(Me.Codice_fornitoreTextBox)
        Me.GroupBox4.Location = New System.Drawing.Point(486, 160)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(370, 618)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'CodiceTextBox3
        '
        Me.CodiceTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Codice", True))
        Me.CodiceTextBox3.Location = New System.Drawing.Point(250, 110)
        Me.CodiceTextBox3.Name = "CodiceTextBox3"
        Me.CodiceTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.CodiceTextBox3.TabIndex = 3
        '
        'AArticoliBindingSource
        '
        Me.AArticoliBindingSource.DataMember = "AArticoli"
        Me.AArticoliBindingSource.DataSource = Me.BaseDataSet
        '
        'Codice_a_barreTextBox
        '
        Me.Codice_a_barreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Codice a barre", True))
        Me.Codice_a_barreTextBox.Location = New System.Drawing.Point(250, 136)
        Me.Codice_a_barreTextBox.Name = "Codice_a_barreTextBox"
        Me.Codice_a_barreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Codice_a_barreTextBox.TabIndex = 5
        '
        'DescrizioneTextBox
        '
        Me.DescrizioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Descrizione", True))
        Me.DescrizioneTextBox.Location = New System.Drawing.Point(250, 162)
        Me.DescrizioneTextBox.Name = "DescrizioneTextBox"
        Me.DescrizioneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DescrizioneTextBox.TabIndex = 7
        '
        'Aliquota_IVATextBox
        '
        Me.Aliquota_IVATextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Aliquota IVA", True))
        Me.Aliquota_IVATextBox.Location = New System.Drawing.Point(250, 188)
        Me.Aliquota_IVATextBox.Name = "Aliquota_IVATextBox"
        Me.Aliquota_IVATextBox.Size = New System.Drawing.Size(100, 20)
        Me.Aliquota_IVATextBox.TabIndex = 9
        '
        'DescrizioneIvaTextBox
        '
        Me.DescrizioneIvaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "DescrizioneIva", True))
        Me.DescrizioneIvaTextBox.Location = New System.Drawing.Point(250, 214)
        Me.DescrizioneIvaTextBox.Name = "DescrizioneIvaTextBox"
        Me.DescrizioneIvaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DescrizioneIvaTextBox.TabIndex = 11
        '
        'Unita_di_misuraTextBox
        '
        Me.Unita_di_misuraTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Unita di misura", True))
        Me.Unita_di_misuraTextBox.Location = New System.Drawing.Point(250, 240)
        Me.Unita_di_misuraTextBox.Name = "Unita_di_misuraTextBox"
        Me.Unita_di_misuraTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Unita_di_misuraTextBox.TabIndex = 13
        '
        'MagazzinoTextBox
        '
        Me.MagazzinoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Magazzino", True))
        Me.MagazzinoTextBox.Location = New System.Drawing.Point(250, 266)
        Me.MagazzinoTextBox.Name = "MagazzinoTextBox"
        Me.MagazzinoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MagazzinoTextBox.TabIndex = 15
        '
        'Giacenza_minimaTextBox
        '
        Me.Giacenza_minimaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Giacenza minima", True))
        Me.Giacenza_minimaTextBox.Location = New System.Drawing.Point(250, 292)
        Me.Giacenza_minimaTextBox.Name = "Giacenza_minimaTextBox"
        Me.Giacenza_minimaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Giacenza_minimaTextBox.TabIndex = 17
        '
        'Giacenza_massimaTextBox
        '
        Me.Giacenza_massimaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Giacenza massima", True))
        Me.Giacenza_massimaTextBox.Location = New System.Drawing.Point(250, 318)
        Me.Giacenza_massimaTextBox.Name = "Giacenza_massimaTextBox"
        Me.Giacenza_massimaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Giacenza_massimaTextBox.TabIndex = 19
        '
        'Giacenza_magazzinoTextBox
        '
        Me.Giacenza_magazzinoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Giacenza magazzino", True))
        Me.Giacenza_magazzinoTextBox.Location = New System.Drawing.Point(250, 344)
        Me.Giacenza_magazzinoTextBox.Name = "Giacenza_magazzinoTextBox"
        Me.Giacenza_magazzinoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Giacenza_magazzinoTextBox.TabIndex = 21
        '
        'Costo_baseTextBox
        '
        Me.Costo_baseTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Costo base", True))
        Me.Costo_baseTextBox.Location = New System.Drawing.Point(250, 370)
        Me.Costo_baseTextBox.Name = "Costo_baseTextBox"
        Me.Costo_baseTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Costo_baseTextBox.TabIndex = 23
        '
        'Costo_altri_elementiTextBox
        '
        Me.Costo_altri_elementiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Costo altri elementi", True))
        Me.Costo_altri_elementiTextBox.Location = New System.Drawing.Point(250, 396)
        Me.Costo_altri_elementiTextBox.Name = "Costo_altri_elementiTextBox"
        Me.Costo_altri_elementiTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Costo_altri_elementiTextBox.TabIndex = 25
        '
        'ValoreTextBox
        '
        Me.ValoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Valore", True))
        Me.ValoreTextBox.Location = New System.Drawing.Point(250, 422)
        Me.ValoreTextBox.Name = "ValoreTextBox"
        Me.ValoreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ValoreTextBox.TabIndex = 27
        '
        'TipologiaTextBox
        '
        Me.TipologiaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Tipologia", True))
        Me.TipologiaTextBox.Location = New System.Drawing.Point(250, 448)
        Me.TipologiaTextBox.Name = "TipologiaTextBox"
        Me.TipologiaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.TipologiaTextBox.TabIndex = 29
        '
        'MarcaTextBox
        '
        Me.MarcaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Marca", True))
        Me.MarcaTextBox.Location = New System.Drawing.Point(250, 474)
        Me.MarcaTextBox.Name = "MarcaTextBox"
        Me.MarcaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.MarcaTextBox.TabIndex = 31
        '
        'PromozioneTextBox
        '
        Me.PromozioneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Promozione", True))
        Me.PromozioneTextBox.Location = New System.Drawing.Point(250, 500)
        Me.PromozioneTextBox.Name = "PromozioneTextBox"
        Me.PromozioneTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PromozioneTextBox.TabIndex = 33
        '
        'FornitoreTextBox
        '
        Me.FornitoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Fornitore", True))
        Me.FornitoreTextBox.Location = New System.Drawing.Point(250, 526)
        Me.FornitoreTextBox.Name = "FornitoreTextBox"
        Me.FornitoreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.FornitoreTextBox.TabIndex = 35
        '
        'NoteTextBox3
        '
        Me.NoteTextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Note", True))
        Me.NoteTextBox3.Location = New System.Drawing.Point(250, 552)
        Me.NoteTextBox3.Name = "NoteTextBox3"
        Me.NoteTextBox3.Size = New System.Drawing.Size(100, 20)
        Me.NoteTextBox3.TabIndex = 37
        '
        'Codice_fornitoreTextBox
        '
        Me.Codice_fornitoreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AArticoliBindingSource, "Codice fornitore", True))
        Me.Codice_fornitoreTextBox.Location = New System.Drawing.Point(250, 578)
        Me.Codice_fornitoreTextBox.Name = "Codice_fornitoreTextBox"
        Me.Codice_fornitoreTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Codice_fornitoreTextBox.TabIndex = 39
        '
        'AArticoliTableAdapter
        '
        Me.AArticoliTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AArticoliTableAdapter = Me.AArticoliTableAdapter
        Me.TableAdapterManager.AAziendaTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.ClientiTableAdapter = Me.ClientiTableAdapter
        Me.TableAdapterManager.CollaboratoriTableAdapter = Me.CollaboratoriTableAdapter
        Me.TableAdapterManager.FornitoriTableAdapter = Me.FornitoriTableAdapter
        Me.TableAdapterManager.UpdateOrder = WindowsApplication1.BaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'ClientiTableAdapter
        '
        Me.ClientiTableAdapter.ClearBeforeFill = True
        '
        'CollaboratoriTableAdapter
        '
        Me.CollaboratoriTableAdapter.ClearBeforeFill = True
        '
        'FornitoriTableAdapter
        '
        Me.FornitoriTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(406, 125)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Importazione anagrafiche"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ClientiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.FornitoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.CollaboratoriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.AArticoliBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
