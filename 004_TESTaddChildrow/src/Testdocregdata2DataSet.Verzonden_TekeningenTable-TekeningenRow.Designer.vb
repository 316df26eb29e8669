Option Strict Off
Option Explicit On

Partial Public Class Testdocregdata2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Verzonden_TekeningenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVerzonden_ID = New Global.System.Data.DataColumn("Verzonden_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerzonden_ID)
            Me.columnVerzendDatum = New Global.System.Data.DataColumn("VerzendDatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerzendDatum)
            Me.columnVerzonden_Naar = New Global.System.Data.DataColumn("Verzonden_Naar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerzonden_Naar)
            Me.columnTekening_Bladnummer = New Global.System.Data.DataColumn("Tekening_Bladnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekening_Bladnummer)
            Me.columnTekening_Naam = New Global.System.Data.DataColumn("Tekening_Naam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekening_Naam)
            Me.columnTekening_Datum = New Global.System.Data.DataColumn("Tekening_Datum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekening_Datum)
            Me.columnTekening_Status = New Global.System.Data.DataColumn("Tekening_Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekening_Status)
            Me.columnBestandsnaam_verzendbrief = New Global.System.Data.DataColumn("Bestandsnaam_verzendbrief", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestandsnaam_verzendbrief)
            Me.columnRetour_gevraagd = New Global.System.Data.DataColumn("Retour_gevraagd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetour_gevraagd)
            Me.columnRetour_gekomen = New Global.System.Data.DataColumn("Retour_gekomen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetour_gekomen)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVerzonden_ID}, true))
            Me.columnVerzonden_ID.AutoIncrement = true
            Me.columnVerzonden_ID.AutoIncrementSeed = -1
            Me.columnVerzonden_ID.AutoIncrementStep = -1
            Me.columnVerzonden_ID.AllowDBNull = false
            Me.columnVerzonden_ID.ReadOnly = true
            Me.columnVerzonden_ID.Unique = true
            Me.columnVerzonden_Naar.MaxLength = 50
            Me.columnTekening_Bladnummer.MaxLength = 50
            Me.columnTekening_Naam.MaxLength = 50
            Me.columnTekening_Status.MaxLength = 50
            Me.columnBestandsnaam_verzendbrief.MaxLength = 2147483647
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVerzonden_TekeningenRow() As Verzonden_TekeningenRow
            Return CType(Me.NewRow,Verzonden_TekeningenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Verzonden_TekeningenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Verzonden_TekeningenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Verzonden_TekeningenRowChangedEvent) Is Nothing) Then
                RaiseEvent Verzonden_TekeningenRowChanged(Me, New Verzonden_TekeningenRowChangeEvent(CType(e.Row,Verzonden_TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Verzonden_TekeningenRowChangingEvent) Is Nothing) Then
                RaiseEvent Verzonden_TekeningenRowChanging(Me, New Verzonden_TekeningenRowChangeEvent(CType(e.Row,Verzonden_TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Verzonden_TekeningenRowDeletedEvent) Is Nothing) Then
                RaiseEvent Verzonden_TekeningenRowDeleted(Me, New Verzonden_TekeningenRowChangeEvent(CType(e.Row,Verzonden_TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Verzonden_TekeningenRowDeletingEvent) Is Nothing) Then
                RaiseEvent Verzonden_TekeningenRowDeleting(Me, New Verzonden_TekeningenRowChangeEvent(CType(e.Row,Verzonden_TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVerzonden_TekeningenRow(ByVal row As Verzonden_TekeningenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Testdocregdata2DataSet = New Testdocregdata2DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Verzonden_TekeningenDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class BedrijvenRow
        Inherits Global.System.Data.DataRow
        
        Private tableBedrijven As BedrijvenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableBedrijven = CType(Me.Table,BedrijvenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedrijvenID() As Integer
            Get
                Return CType(Me(Me.tableBedrijven.BedrijvenIDColumn),Integer)
            End Get
            Set
                Me(Me.tableBedrijven.BedrijvenIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bedrijfsnaam() As String
            Get
                Return CType(Me(Me.tableBedrijven.BedrijfsnaamColumn),String)
            End Get
            Set
                Me(Me.tableBedrijven.BedrijfsnaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plaats() As String
            Get
                Try 
                    Return CType(Me(Me.tableBedrijven.PlaatsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plaats' in table 'Bedrijven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBedrijven.PlaatsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adres() As String
            Get
                Try 
                    Return CType(Me(Me.tableBedrijven.AdresColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adres' in table 'Bedrijven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBedrijven.AdresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postcode_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableBedrijven.Postcode_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postcode 1' in table 'Bedrijven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBedrijven.Postcode_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postbus() As String
            Get
                Try 
                    Return CType(Me(Me.tableBedrijven.PostbusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postbus' in table 'Bedrijven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBedrijven.PostbusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Postcode_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableBedrijven.Postcode_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Postcode 2' in table 'Bedrijven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBedrijven.Postcode_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Telefoon() As String
            Get
                Try 
                    Return CType(Me(Me.tableBedrijven.TelefoonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Telefoon' in table 'Bedrijven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBedrijven.TelefoonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                Try 
                    Return CType(Me(Me.tableBedrijven.FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fax' in table 'Bedrijven' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableBedrijven.FaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlaatsNull() As Boolean
            Return Me.IsNull(Me.tableBedrijven.PlaatsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlaatsNull()
            Me(Me.tableBedrijven.PlaatsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdresNull() As Boolean
            Return Me.IsNull(Me.tableBedrijven.AdresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdresNull()
            Me(Me.tableBedrijven.AdresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostcode_1Null() As Boolean
            Return Me.IsNull(Me.tableBedrijven.Postcode_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostcode_1Null()
            Me(Me.tableBedrijven.Postcode_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostbusNull() As Boolean
            Return Me.IsNull(Me.tableBedrijven.PostbusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostbusNull()
            Me(Me.tableBedrijven.PostbusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostcode_2Null() As Boolean
            Return Me.IsNull(Me.tableBedrijven.Postcode_2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostcode_2Null()
            Me(Me.tableBedrijven.Postcode_2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTelefoonNull() As Boolean
            Return Me.IsNull(Me.tableBedrijven.TelefoonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTelefoonNull()
            Me(Me.tableBedrijven.TelefoonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNull() As Boolean
            Return Me.IsNull(Me.tableBedrijven.FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNull()
            Me(Me.tableBedrijven.FaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContactenRow
        Inherits Global.System.Data.DataRow
        
        Private tableContacten As ContactenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContacten = CType(Me.Table,ContactenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactenID() As Integer
            Get
                Return CType(Me(Me.tableContacten.ContactenIDColumn),Integer)
            End Get
            Set
                Me(Me.tableContacten.ContactenIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contactpersoon() As String
            Get
                Try 
                    Return CType(Me(Me.tableContacten.ContactpersoonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contactpersoon' in table 'Contacten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContacten.ContactpersoonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedrijvenID() As Integer
            Get
                Return CType(Me(Me.tableContacten.BedrijvenIDColumn),Integer)
            End Get
            Set
                Me(Me.tableContacten.BedrijvenIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mobiele_telefoon() As String
            Get
                Try 
                    Return CType(Me(Me.tableContacten.Mobiele_telefoonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mobiele telefoon' in table 'Contacten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContacten.Mobiele_telefoonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _E_mail() As String
            Get
                Try 
                    Return CType(Me(Me.tableContacten._E_mailColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'E-mail' in table 'Contacten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContacten._E_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactpersoonNull() As Boolean
            Return Me.IsNull(Me.tableContacten.ContactpersoonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactpersoonNull()
            Me(Me.tableContacten.ContactpersoonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMobiele_telefoonNull() As Boolean
            Return Me.IsNull(Me.tableContacten.Mobiele_telefoonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMobiele_telefoonNull()
            Me(Me.tableContacten.Mobiele_telefoonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_E_mailNull() As Boolean
            Return Me.IsNull(Me.tableContacten._E_mailColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_E_mailNull()
            Me(Me.tableContacten._E_mailColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatumsRow
        Inherits Global.System.Data.DataRow
        
        Private tableDatums As DatumsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDatums = CType(Me.Table,DatumsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumID() As Integer
            Get
                Return CType(Me(Me.tableDatums.DatumIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDatums.DatumIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum() As Date
            Get
                Return CType(Me(Me.tableDatums.DatumColumn),Date)
            End Get
            Set
                Me(Me.tableDatums.DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TekeningID() As Integer
            Get
                Return CType(Me(Me.tableDatums.TekeningIDColumn),Integer)
            End Get
            Set
                Me(Me.tableDatums.TekeningIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GebruikersRow
        Inherits Global.System.Data.DataRow
        
        Private tableGebruikers As GebruikersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGebruikers = CType(Me.Table,GebruikersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GebruikersID() As Integer
            Get
                Return CType(Me(Me.tableGebruikers.GebruikersIDColumn),Integer)
            End Get
            Set
                Me(Me.tableGebruikers.GebruikersIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gebruikersnaam() As String
            Get
                Return CType(Me(Me.tableGebruikers.GebruikersnaamColumn),String)
            End Get
            Set
                Me(Me.tableGebruikers.GebruikersnaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wachtwoord() As String
            Get
                Return CType(Me(Me.tableGebruikers.WachtwoordColumn),String)
            End Get
            Set
                Me(Me.tableGebruikers.WachtwoordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _E_mail() As String
            Get
                Return CType(Me(Me.tableGebruikers._E_mailColumn),String)
            End Get
            Set
                Me(Me.tableGebruikers._E_mailColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Functie() As String
            Get
                Try 
                    Return CType(Me(Me.tableGebruikers.FunctieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Functie' in table 'Gebruikers' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGebruikers.FunctieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFunctieNull() As Boolean
            Return Me.IsNull(Me.tableGebruikers.FunctieColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFunctieNull()
            Me(Me.tableGebruikers.FunctieColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusRow
        Inherits Global.System.Data.DataRow
        
        Private tableStatus As StatusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableStatus = CType(Me.Table,StatusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusID() As Integer
            Get
                Return CType(Me(Me.tableStatus.StatusIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStatus.StatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusNaam() As String
            Get
                Return CType(Me(Me.tableStatus.StatusNaamColumn),String)
            End Get
            Set
                Me(Me.tableStatus.StatusNaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumID() As Integer
            Get
                Return CType(Me(Me.tableStatus.DatumIDColumn),Integer)
            End Get
            Set
                Me(Me.tableStatus.DatumIDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TekeningenRow
        Inherits Global.System.Data.DataRow
        
        Private tableTekeningen As TekeningenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTekeningen = CType(Me.Table,TekeningenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TekeningID() As Integer
            Get
                Return CType(Me(Me.tableTekeningen.TekeningIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTekeningen.TekeningIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naam() As String
            Get
                Return CType(Me(Me.tableTekeningen.NaamColumn),String)
            End Get
            Set
                Me(Me.tableTekeningen.NaamColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
