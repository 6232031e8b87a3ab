' Imports customers, suppliers, collaborators and articles from a Paradox database, read through
' the Jet OLE DB provider, into the Base.mdb Access database in the startup folder. The user picks
' a file with Button1, and its path in TextBox1 locates the source folder. Button2 then copies
' each source row into the bound text boxes of a new binding-source row. WriteValues pushes those
' values into the row, and TableAdapterManager saves it. Form1_Load installs conversions so the
' consent check boxes map null and Boolean columns to CheckState, which WriteValues and the
' bindings rely on during import and editing.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Imports the four source tables in a fixed order: clienti, fornitori, tecnici into
    ''' Collaboratori, then Articoli. One OleDb connection is reopened for each table. Each source
    ''' row becomes one new bound row that is saved on its own, so rows saved before a failure or a
    ''' No answer stay in Base.mdb.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Using connessione As New System.Data.OleDb.OleDbConnection
            Dim comando As New System.Data.OleDb.OleDbCommand

            ' The source folder is derived from the chosen path, e.g. "C:\App\Idraulico.exe"
            ' becomes "C:\App\Dati". String.Replace is case-sensitive, so a file named otherwise
            ' leaves the path unchanged as the Data Source.
            Dim prov As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source=" & TextBox1.Text.Replace("Idraulico.exe", "Dati") & ";Mode=Share Deny None;Extended Properties=Paradox 4.x"


            ' All four adapters point at Base.mdb next to the running program. They are set before
            ' any UpdateAll or Fill below, so both the saves and the refills after a failure use
            ' that file.
            AArticoliTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & Application.StartupPath & "\Base.mdb'"

            ClientiTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & Application.StartupPath & "\Base.mdb'"

            FornitoriTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & Application.StartupPath & "\Base.mdb'"

            CollaboratoriTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
            "Data Source='" & Application.StartupPath & "\Base.mdb'"

            'Importazione Clienti
            comando.CommandText = "select * from clienti"
            ' A connection string can only be changed while the connection is closed. Each block
            ' closes the connection at its end, which lets the next block reuse the same object.
            connessione.ConnectionString = prov
            comando.Connection = connessione
            connessione.Open()
            Dim conta As System.Data.OleDb.OleDbDataReader = comando.ExecuteReader()


            ' Reads one source row per pass; an empty source table adds nothing and the import
            ' moves on to the next table.
            Do While conta.Read
                ClientiBindingSource.AddNew()
                ' Under Mono, AddNew moves to the new row only the first time.
                ClientiBindingSource.MoveLast()
                ' Each field is copied only when it is not DBNull, so a null source field leaves
                ' the control as AddNew left it. Values go into the controls' Text, not the row,
                ' and reach the data set only when the bindings are written below.
                If IsDBNull(conta.Item("codice")) = False Then Me.CodiceTextBox.Text = conta.Item("codice")
                If IsDBNull(conta.Item("nome")) = False Then Me.Ragione_socialeTextBox.Text = conta.Item("nome")
                If IsDBNull(conta.Item("indirizzo")) = False Then Me.IndirizzoTextBox.Text = conta.Item("indirizzo")
                If IsDBNull(conta.Item("cap")) = False Then Me.CAPTextBox.Text = conta.Item("cap")
                If IsDBNull(conta.Item("cittÓ")) = False Then Me.CittaTextBox.Text = conta.Item("cittÓ")
                If IsDBNull(conta.Item("prov")) = False Then Me.ProvinciaTextBox.Text = conta.Item("prov")
                If IsDBNull(conta.Item("nazione")) = False Then Me.NazioneTextBox.Text = conta.Item("nazione")
                If IsDBNull(conta.Item("codicefiscale")) = False Then Me.Codice_fiscaleTextBox.Text = conta.Item("codicefiscale")
                If IsDBNull(conta.Item("partitaiva")) = False Then Me.Partita_IVATextBox.Text = conta.Item("partitaiva")
                If IsDBNull(conta.Item("telefono")) = False Then Me.TelefonoTextBox.Text = conta.Item("telefono")
                If IsDBNull(conta.Item("cellulare")) = False Then Me.CellulareTextBox.Text = conta.Item("cellulare")
                If IsDBNull(conta.Item("fax")) = False Then Me.FaxTextBox.Text = conta.Item("fax")
                If IsDBNull(conta.Item("email")) = False Then Me.EmailTextBox.Text = conta.Item("email")
                If IsDBNull(conta.Item("web")) = False Then Me.WebTextBox.Text = conta.Item("web")
                If IsDBNull(conta.Item("banca")) = False Then Me.BancaTextBox.Text = conta.Item("banca")
                If IsDBNull(conta.Item("iban")) = False Then Me.Codice_IBANTextBox.Text = conta.Item("iban")
                If IsDBNull(conta.Item("bic")) = False Then Me.Codice_BICTextBox.Text = conta.Item("bic")
                If IsDBNull(conta.Item("note")) = False Then Me.NoteTextBox.Text = conta.Item("note")
                ' The stored value is converted to CheckState: 0 unchecked, 1 checked, 2
                ' indeterminate. A null value leaves the box indeterminate, as AddNew left it.
                If IsDBNull(conta.Item("AutTratDati")) = False Then Me.AutDatiPersCheckBox.CheckState = conta.Item("AutTratDati")
                ' Pushes the controls' values into the current row before EndEdit commits it.
                ' Without this step the row is committed with only the values AddNew gave it.
                WriteValues(GroupBox1)
                Me.Validate()
                Me.ClientiBindingSource.EndEdit()
                Try
                    ' UpdateAll saves every pending change in BaseDataSet, which at this point is
                    ' the row just added.
                    Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
                Catch ex As Exception
                    ' Any exception from the save lands here. The table is refilled from Base.mdb,
                    ' and the message tells the user the code already exists.
                    ClientiTableAdapter.Fill(BaseDataSet.Clienti)
                    ' Answering No closes the connection and leaves the sub, so later tables are
                    ' not imported and the completion message is not shown. Yes continues with the
                    ' next source row.
                    If MsgBox("Il codice '" & conta.Item("codice") & "' è già presente e non può essere importato. " & _
                         "Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
                        connessione.Close()
                        Exit Sub
                    End If
                End Try
            Loop
            connessione.Close()

            'FORNITORI
            comando.CommandText = "select * from fornitori"
            connessione.ConnectionString = prov
            comando.Connection = connessione
            connessione.Open()
            conta = comando.ExecuteReader()

            Do While conta.Read
                FornitoriBindingSource.AddNew()
                FornitoriBindingSource.MoveLast()
                ' Suppliers follow the customer steps exactly, writing into the controls suffixed
                ' 1 and the GroupBox2 bindings.
                If IsDBNull(conta.Item("codice")) = False Then Me.CodiceTextBox1.Text = conta.Item("codice")
                If IsDBNull(conta.Item("nome")) = False Then Me.Ragione_socialeTextBox1.Text = conta.Item("nome")
                If IsDBNull(conta.Item("indirizzo")) = False Then Me.IndirizzoTextBox1.Text = conta.Item("indirizzo")
                If IsDBNull(conta.Item("cap")) = False Then Me.CAPTextBox1.Text = conta.Item("cap")
                If IsDBNull(conta.Item("cittÓ")) = False Then Me.CittaTextBox1.Text = conta.Item("cittÓ")
                If IsDBNull(conta.Item("prov")) = False Then Me.ProvinciaTextBox1.Text = conta.Item("prov")
                If IsDBNull(conta.Item("nazione")) = False Then Me.NazioneTextBox1.Text = conta.Item("nazione")
                If IsDBNull(conta.Item("codicefiscale")) = False Then Me.Codice_fiscaleTextBox1.Text = conta.Item("codicefiscale")
                If IsDBNull(conta.Item("partitaiva")) = False Then Me.Partita_IVATextBox1.Text = conta.Item("partitaiva")
                If IsDBNull(conta.Item("telefono")) = False Then Me.TelefonoTextBox1.Text = conta.Item("telefono")
                If IsDBNull(conta.Item("cellulare")) = False Then Me.CellulareTextBox1.Text = conta.Item("cellulare")
                If IsDBNull(conta.Item("fax")) = False Then Me.FaxTextBox1.Text = conta.Item("fax")
                If IsDBNull(conta.Item("email")) = False Then Me.EmailTextBox1.Text = conta.Item("email")
                If IsDBNull(conta.Item("web")) = False Then Me.WebTextBox1.Text = conta.Item("web")
                If IsDBNull(conta.Item("banca")) = False Then Me.BancaTextBox1.Text = conta.Item("banca")
                If IsDBNull(conta.Item("iban")) = False Then Me.Codice_IBANTextBox1.Text = conta.Item("iban")
                If IsDBNull(conta.Item("bic")) = False Then Me.Codice_BICTextBox1.Text = conta.Item("bic")
                If IsDBNull(conta.Item("note")) = False Then Me.NoteTextBox1.Text = conta.Item("note")
                ' The same CheckState conversion as for customers; a null value leaves the box
                ' indeterminate.
                If IsDBNull(conta.Item("AutTratDati")) = False Then Me.AutDatiPersCheckBox1.CheckState = conta.Item("AutTratDati")
                WriteValues(GroupBox2)
                Me.Validate()
                Me.FornitoriBindingSource.EndEdit()
                Try
                    Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
                Catch ex As Exception
                    FornitoriTableAdapter.Fill(BaseDataSet.Fornitori)
                    If MsgBox("Il codice '" & conta.Item("codice") & "' è già presente e non può essere importato. " & _
                         "Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
                        connessione.Close()
                        Exit Sub
                    End If
                End Try
            Loop
            connessione.Close()

            'COLLABORATORI
            comando.CommandText = "select * from tecnici"
            connessione.ConnectionString = prov
            comando.Connection = connessione
            connessione.Open()
            conta = comando.ExecuteReader()

            ' Tecnici rows go into Collaboratori. Only fields up to email are copied, so the bank,
            ' note and consent controls keep whatever AddNew gave them.
            Do While conta.Read
                CollaboratoriBindingSource.AddNew()
                CollaboratoriBindingSource.MoveLast()
                If IsDBNull(conta.Item("codice")) = False Then Me.CodiceTextBox2.Text = conta.Item("codice")
                If IsDBNull(conta.Item("nome")) = False Then Me.Ragione_socialeTextBox2.Text = conta.Item("nome")
                If IsDBNull(conta.Item("indirizzo")) = False Then Me.IndirizzoTextBox2.Text = conta.Item("indirizzo")
                If IsDBNull(conta.Item("cap")) = False Then Me.CAPTextBox2.Text = conta.Item("cap")
                If IsDBNull(conta.Item("cittÓ")) = False Then Me.CittaTextBox2.Text = conta.Item("cittÓ")
                If IsDBNull(conta.Item("prov")) = False Then Me.ProvinciaTextBox2.Text = conta.Item("prov")
                If IsDBNull(conta.Item("nazione")) = False Then Me.NazioneTextBox2.Text = conta.Item("nazione")
                If IsDBNull(conta.Item("codicefiscale")) = False Then Me.Codice_fiscaleTextBox2.Text = conta.Item("codicefiscale")
                If IsDBNull(conta.Item("partitaiva")) = False Then Me.Partita_IVATextBox2.Text = conta.Item("partitaiva")
                If IsDBNull(conta.Item("telefono")) = False Then Me.TelefonoTextBox2.Text = conta.Item("telefono")
                If IsDBNull(conta.Item("cellulare")) = False Then Me.CellulareTextBox2.Text = conta.Item("cellulare")
                If IsDBNull(conta.Item("fax")) = False Then Me.FaxTextBox2.Text = conta.Item("fax")
                If IsDBNull(conta.Item("email")) = False Then Me.EmailTextBox2.Text = conta.Item("email")

                WriteValues(GroupBox3)
                Me.Validate()
                Me.CollaboratoriBindingSource.EndEdit()
                Try
                    Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
                Catch ex As Exception
                    CollaboratoriTableAdapter.Fill(BaseDataSet.Collaboratori)
                    If MsgBox("Il codice '" & conta.Item("codice") & "' è già presente e non può essere importato. " & _
                         "Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
                        connessione.Close()
                        Exit Sub
                    End If
                End Try
            Loop
            connessione.Close()

            'ARTICOLI
            comando.CommandText = "select * from Articoli"
            connessione.ConnectionString = prov
            comando.Connection = connessione
            connessione.Open()
            conta = comando.ExecuteReader()

            Do While conta.Read
                AArticoliBindingSource.AddNew()
                AArticoliBindingSource.MoveLast()
                If IsDBNull(conta.Item("codice")) = False Then Me.CodiceTextBox3.Text = conta.Item("codice")
                If IsDBNull(conta.Item("barcode")) = False Then Me.Codice_a_barreTextBox.Text = conta.Item("barcode")
                If IsDBNull(conta.Item("descrizione")) = False Then Me.DescrizioneTextBox.Text = conta.Item("descrizione")
                If IsDBNull(conta.Item("um")) = False Then Me.Unita_di_misuraTextBox.Text = conta.Item("um")
                ' Cost is formatted with grouping and two decimals in the current culture. For
                ' example, 1234.5 becomes "1,234.50" in English formats or "1.234,50" in Italian.
                ' That text is what WriteValue then passes through the binding.
                If IsDBNull(conta.Item("costo")) = False Then Me.ValoreTextBox.Text = Format(conta.Item("costo"), "#,0.00")
                If IsDBNull(conta.Item("note")) = False Then Me.NoteTextBox3.Text = conta.Item("note")
                WriteValues(GroupBox4)
                Me.Validate()
                Me.AArticoliBindingSource.EndEdit()
                Try
                    Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)
                Catch ex As Exception
                    AArticoliTableAdapter.Fill(BaseDataSet.AArticoli)
                    If MsgBox("Il codice '" & conta.Item("codice") & "' è già presente e non può essere importato. " & _
                             "Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName) = MsgBoxResult.No Then
                        connessione.Close()
                        Exit Sub
                    End If
                End Try
            Loop
            connessione.Close()
        End Using

        ' Reached only when all four loops finish without a No answer.
        MsgBox("Operazione completata.", MsgBoxStyle.Exclamation, "Importazione anagrafiche")
    End Sub

    ''' <summary>
    ''' Validate lets the focused control push its value, EndEdit commits the current article row,
    ''' and only then does UpdateAll write it. In the other order the edit would still be pending
    ''' and not saved.
    ''' </summary>
    Private Sub AArticoliBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Validate()
        Me.AArticoliBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.BaseDataSet)

    End Sub

    ''' <summary>
    ''' Each listed check box must have at least one binding, since DataBindings(0) is indexed
    ''' directly.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono cannot turn a row's DBNull or Boolean into a CheckState, nor a CheckState back: the
        ' check boxes convert as .NET does (DBNull is indeterminate).
        For Each box As CheckBox In New CheckBox() {AutDatiPersCheckBox, AutDatiPersCheckBox1, AutDatiPersCheckBox2}
            ' Row to control: DBNull gives Indeterminate, True gives Checked, False gives
            ' Unchecked.
            AddHandler box.DataBindings(0).Format, Sub(s, ev) ev.Value = If(IsDBNull(ev.Value), CheckState.Indeterminate, If(ev.Value, CheckState.Checked, CheckState.Unchecked))
            ' Control to row: Indeterminate is stored as DBNull, and any other state as a Boolean
            ' that is True only for Checked. A null value read through Format therefore comes back
            ' as DBNull, not False.
            AddHandler box.DataBindings(0).Parse, Sub(s, ev) ev.Value = If(ev.Value = CheckState.Indeterminate, DBNull.Value, ev.Value = CheckState.Checked)
        Next
    End Sub

    ''' <summary>
    ''' Writes each box of the group into the current row, as .NET's Validate and EndEdit do and
    ''' Mono's do not.
    ''' </summary>
    Private Sub WriteValues(ByVal group As Control)
        ' Only the group's direct children are visited, so a bound control inside a nested
        ' container in the group is not written.
        For Each box As Control In group.Controls
            ' Every binding of each control is written, including the check box bindings, whose
            ' values pass through the Parse handler added in Form1_Load.
            For Each binding As Binding In box.DataBindings
                binding.WriteValue()
            Next
        Next
    End Sub

    Private Sub AArticoliBindingNavigatorSaveItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Only an OK result replaces the path; cancelling keeps the previous one in TextBox1.
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Disposing the form closes it and releases its controls and components.
        Me.Dispose()
    End Sub
End Class
