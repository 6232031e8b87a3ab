Option Strict Off
Option Explicit On

Partial Public Class BaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AArticoliDataTable
        Inherits Global.System.Data.TypedTableBase(Of AArticoliRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnCodice As Global.System.Data.DataColumn
        
        Private columnCodice_a_barre As Global.System.Data.DataColumn
        
        Private columnDescrizione As Global.System.Data.DataColumn
        
        Private columnAliquota_IVA As Global.System.Data.DataColumn
        
        Private columnDescrizioneIva As Global.System.Data.DataColumn
        
        Private columnUnita_di_misura As Global.System.Data.DataColumn
        
        Private columnMagazzino As Global.System.Data.DataColumn
        
        Private columnGiacenza_minima As Global.System.Data.DataColumn
        
        Private columnGiacenza_massima As Global.System.Data.DataColumn
        
        Private columnGiacenza_magazzino As Global.System.Data.DataColumn
        
        Private columnCosto_base As Global.System.Data.DataColumn
        
        Private columnCosto_altri_elementi As Global.System.Data.DataColumn
        
        Private columnValore As Global.System.Data.DataColumn
        
        Private columnTipologia As Global.System.Data.DataColumn
        
        Private columnMarca As Global.System.Data.DataColumn
        
        Private columnPromozione As Global.System.Data.DataColumn
        
        Private columnFornitore As Global.System.Data.DataColumn
        
        Private columnNote As Global.System.Data.DataColumn
        
        Private columnCodice_fornitore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AArticoli"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_a_barreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_a_barre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Aliquota_IVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAliquota_IVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescrizioneIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizioneIva
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Unita_di_misuraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnita_di_misura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MagazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMagazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Giacenza_minimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiacenza_minima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Giacenza_massimaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiacenza_massima
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Giacenza_magazzinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGiacenza_magazzino
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Costo_baseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto_base
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Costo_altri_elementiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCosto_altri_elementi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ValoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipologiaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipologia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarcaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PromozioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPromozione
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFornitore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Codice_fornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_fornitore
            End Get
        End Property
        
        Public Event AArticoliRowChanging As AArticoliRowChangeEventHandler
        
        Public Event AArticoliRowChanged As AArticoliRowChangeEventHandler
        
        Public Event AArticoliRowDeleting As AArticoliRowChangeEventHandler
        
        Public Event AArticoliRowDeleted As AArticoliRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAArticoliRow(ByVal row As AArticoliRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAArticoliRow( _
                    ByVal Codice As String,  _
                    ByVal Codice_a_barre As String,  _
                    ByVal Descrizione As String,  _
                    ByVal Aliquota_IVA As String,  _
                    ByVal DescrizioneIva As String,  _
                    ByVal Unita_di_misura As String,  _
                    ByVal Magazzino As String,  _
                    ByVal Giacenza_minima As String,  _
                    ByVal Giacenza_massima As String,  _
                    ByVal Giacenza_magazzino As String,  _
                    ByVal Costo_base As String,  _
                    ByVal Costo_altri_elementi As String,  _
                    ByVal Valore As String,  _
                    ByVal Tipologia As String,  _
                    ByVal Marca As String,  _
                    ByVal Promozione As String,  _
                    ByVal Fornitore As String,  _
                    ByVal Note As String,  _
                    ByVal Codice_fornitore As String) As AArticoliRow
            Dim rowAArticoliRow As AArticoliRow = CType(Me.NewRow,AArticoliRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Codice, Codice_a_barre, Descrizione, Aliquota_IVA, DescrizioneIva, Unita_di_misura, Magazzino, Giacenza_minima, Giacenza_massima, Giacenza_magazzino, Costo_base, Costo_altri_elementi, Valore, Tipologia, Marca, Promozione, Fornitore, Note, Codice_fornitore}
            rowAArticoliRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAArticoliRow)
            Return rowAArticoliRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As AArticoliRow
            Return CType(Me.Rows.Find(New Object() {ID}),AArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AArticoliDataTable = CType(MyBase.Clone,AArticoliDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AArticoliDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnCodice = MyBase.Columns("Codice")
            Me.columnCodice_a_barre = MyBase.Columns("Codice a barre")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnAliquota_IVA = MyBase.Columns("Aliquota IVA")
            Me.columnDescrizioneIva = MyBase.Columns("DescrizioneIva")
            Me.columnUnita_di_misura = MyBase.Columns("Unita di misura")
            Me.columnMagazzino = MyBase.Columns("Magazzino")
            Me.columnGiacenza_minima = MyBase.Columns("Giacenza minima")
            Me.columnGiacenza_massima = MyBase.Columns("Giacenza massima")
            Me.columnGiacenza_magazzino = MyBase.Columns("Giacenza magazzino")
            Me.columnCosto_base = MyBase.Columns("Costo base")
            Me.columnCosto_altri_elementi = MyBase.Columns("Costo altri elementi")
            Me.columnValore = MyBase.Columns("Valore")
            Me.columnTipologia = MyBase.Columns("Tipologia")
            Me.columnMarca = MyBase.Columns("Marca")
            Me.columnPromozione = MyBase.Columns("Promozione")
            Me.columnFornitore = MyBase.Columns("Fornitore")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnCodice_fornitore = MyBase.Columns("Codice fornitore")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnCodice = New Global.System.Data.DataColumn("Codice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice)
            Me.columnCodice_a_barre = New Global.System.Data.DataColumn("Codice a barre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_a_barre)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnAliquota_IVA = New Global.System.Data.DataColumn("Aliquota IVA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAliquota_IVA)
            Me.columnDescrizioneIva = New Global.System.Data.DataColumn("DescrizioneIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizioneIva)
            Me.columnUnita_di_misura = New Global.System.Data.DataColumn("Unita di misura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnita_di_misura)
            Me.columnMagazzino = New Global.System.Data.DataColumn("Magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMagazzino)
            Me.columnGiacenza_minima = New Global.System.Data.DataColumn("Giacenza minima", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiacenza_minima)
            Me.columnGiacenza_massima = New Global.System.Data.DataColumn("Giacenza massima", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiacenza_massima)
            Me.columnGiacenza_magazzino = New Global.System.Data.DataColumn("Giacenza magazzino", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGiacenza_magazzino)
            Me.columnCosto_base = New Global.System.Data.DataColumn("Costo base", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto_base)
            Me.columnCosto_altri_elementi = New Global.System.Data.DataColumn("Costo altri elementi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCosto_altri_elementi)
            Me.columnValore = New Global.System.Data.DataColumn("Valore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValore)
            Me.columnTipologia = New Global.System.Data.DataColumn("Tipologia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipologia)
            Me.columnMarca = New Global.System.Data.DataColumn("Marca", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarca)
            Me.columnPromozione = New Global.System.Data.DataColumn("Promozione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPromozione)
            Me.columnFornitore = New Global.System.Data.DataColumn("Fornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFornitore)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnCodice_fornitore = New Global.System.Data.DataColumn("Codice fornitore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_fornitore)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnCodice.MaxLength = 50
            Me.columnCodice_a_barre.MaxLength = 50
            Me.columnDescrizione.MaxLength = 255
            Me.columnAliquota_IVA.MaxLength = 50
            Me.columnDescrizioneIva.MaxLength = 50
            Me.columnUnita_di_misura.MaxLength = 50
            Me.columnMagazzino.MaxLength = 255
            Me.columnGiacenza_minima.MaxLength = 50
            Me.columnGiacenza_massima.MaxLength = 50
            Me.columnGiacenza_magazzino.MaxLength = 50
            Me.columnCosto_base.MaxLength = 50
            Me.columnCosto_altri_elementi.MaxLength = 50
            Me.columnValore.MaxLength = 50
            Me.columnTipologia.MaxLength = 255
            Me.columnMarca.MaxLength = 255
            Me.columnPromozione.MaxLength = 50
            Me.columnFornitore.MaxLength = 255
            Me.columnNote.MaxLength = 536870910
            Me.columnCodice_fornitore.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAArticoliRow() As AArticoliRow
            Return CType(Me.NewRow,AArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AArticoliRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AArticoliRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AArticoliRowChanged(Me, New AArticoliRowChangeEvent(CType(e.Row,AArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AArticoliRowChanging(Me, New AArticoliRowChangeEvent(CType(e.Row,AArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AArticoliRowDeleted(Me, New AArticoliRowChangeEvent(CType(e.Row,AArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AArticoliRowDeleting(Me, New AArticoliRowChangeEvent(CType(e.Row,AArticoliRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAArticoliRow(ByVal row As AArticoliRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As BaseDataSet = New BaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "AArticoliDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AAziendaRow
        Inherits Global.System.Data.DataRow
        
        Private tableAAzienda As AAziendaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAAzienda = CType(Me.Table,AAziendaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableAAzienda.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableAAzienda.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ragione_sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.Ragione_socialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Ragione sociale' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.Ragione_socialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Indirizzo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.IndirizzoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Indirizzo' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.IndirizzoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CAP() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.CAPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'CAP' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.CAPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Citta() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.CittaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Citta' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.CittaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Provincia() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.ProvinciaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Provincia' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.ProvinciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nazione() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.NazioneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Nazione' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.NazioneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.TelefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Telefono' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.TelefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fax' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cellulare() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.CellulareColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Cellulare' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.CellulareColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Email() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.EmailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Email' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.EmailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Web() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.WebColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Web' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.WebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Codice_fiscale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.Codice_fiscaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Codice fiscale' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.Codice_fiscaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Partita_IVA() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.Partita_IVAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Partita IVA' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.Partita_IVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Capitale_sociale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.Capitale_socialeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Capitale sociale' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.Capitale_socialeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_istrizione_al_tribunale() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.N_istrizione_al_tribunaleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'N istrizione al tribunale' nella tabella 'AAzienda' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.N_istrizione_al_tribunaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tribunale_di() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.Tribunale_diColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Tribunale di' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.Tribunale_diColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N_iscrizione_cciaa() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.N_iscrizione_cciaaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'N iscrizione cciaa' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.N_iscrizione_cciaaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAAzienda.LogoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Logo' nella tabella 'AAzienda' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAAzienda.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRagione_socialeNull() As Boolean
            Return Me.IsNull(Me.tableAAzienda.Ragione_socialeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRagione_socialeNull()
            Me(Me.tableAAzienda.Ragione_socialeColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
