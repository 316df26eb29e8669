Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DocRegData2DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DocRegData2DataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Bedrijven")) Is Nothing) Then
                MyBase.Tables.Add(New BedrijvenDataTable(ds.Tables("Bedrijven")))
            End If
            If (Not (ds.Tables("Datums")) Is Nothing) Then
                MyBase.Tables.Add(New DatumsDataTable(ds.Tables("Datums")))
            End If
            If (Not (ds.Tables("Status")) Is Nothing) Then
                MyBase.Tables.Add(New StatusDataTable(ds.Tables("Status")))
            End If
            If (Not (ds.Tables("Tekeningen")) Is Nothing) Then
                MyBase.Tables.Add(New TekeningenDataTable(ds.Tables("Tekeningen")))
            End If
            If (Not (ds.Tables("Contacten")) Is Nothing) Then
                MyBase.Tables.Add(New ContactenDataTable(ds.Tables("Contacten")))
            End If
            If (Not (ds.Tables("Gebruikers")) Is Nothing) Then
                MyBase.Tables.Add(New GebruikersDataTable(ds.Tables("Gebruikers")))
            End If
            If (Not (ds.Tables("Tekeningenlijst")) Is Nothing) Then
                MyBase.Tables.Add(New TekeningenlijstDataTable(ds.Tables("Tekeningenlijst")))
            End If
            If (Not (ds.Tables("Verzonden_Tekeningen")) Is Nothing) Then
                MyBase.Tables.Add(New Verzonden_TekeningenDataTable(ds.Tables("Verzonden_Tekeningen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Bedrijven() As BedrijvenDataTable
        Get
            Return Me.tableBedrijven
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Datums() As DatumsDataTable
        Get
            Return Me.tableDatums
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Status() As StatusDataTable
        Get
            Return Me.tableStatus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tekeningen() As TekeningenDataTable
        Get
            Return Me.tableTekeningen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contacten() As ContactenDataTable
        Get
            Return Me.tableContacten
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gebruikers() As GebruikersDataTable
        Get
            Return Me.tableGebruikers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tekeningenlijst() As TekeningenlijstDataTable
        Get
            Return Me.tableTekeningenlijst
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Verzonden_Tekeningen() As Verzonden_TekeningenDataTable
        Get
            Return Me.tableVerzonden_Tekeningen
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DocRegData2DataSet = CType(MyBase.Clone,DocRegData2DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Bedrijven")) Is Nothing) Then
                MyBase.Tables.Add(New BedrijvenDataTable(ds.Tables("Bedrijven")))
            End If
            If (Not (ds.Tables("Datums")) Is Nothing) Then
                MyBase.Tables.Add(New DatumsDataTable(ds.Tables("Datums")))
            End If
            If (Not (ds.Tables("Status")) Is Nothing) Then
                MyBase.Tables.Add(New StatusDataTable(ds.Tables("Status")))
            End If
            If (Not (ds.Tables("Tekeningen")) Is Nothing) Then
                MyBase.Tables.Add(New TekeningenDataTable(ds.Tables("Tekeningen")))
            End If
            If (Not (ds.Tables("Contacten")) Is Nothing) Then
                MyBase.Tables.Add(New ContactenDataTable(ds.Tables("Contacten")))
            End If
            If (Not (ds.Tables("Gebruikers")) Is Nothing) Then
                MyBase.Tables.Add(New GebruikersDataTable(ds.Tables("Gebruikers")))
            End If
            If (Not (ds.Tables("Tekeningenlijst")) Is Nothing) Then
                MyBase.Tables.Add(New TekeningenlijstDataTable(ds.Tables("Tekeningenlijst")))
            End If
            If (Not (ds.Tables("Verzonden_Tekeningen")) Is Nothing) Then
                MyBase.Tables.Add(New Verzonden_TekeningenDataTable(ds.Tables("Verzonden_Tekeningen")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableBedrijven = CType(MyBase.Tables("Bedrijven"),BedrijvenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBedrijven) Is Nothing) Then
                Me.tableBedrijven.InitVars
            End If
        End If
        Me.tableDatums = CType(MyBase.Tables("Datums"),DatumsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatums) Is Nothing) Then
                Me.tableDatums.InitVars
            End If
        End If
        Me.tableStatus = CType(MyBase.Tables("Status"),StatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableStatus) Is Nothing) Then
                Me.tableStatus.InitVars
            End If
        End If
        Me.tableTekeningen = CType(MyBase.Tables("Tekeningen"),TekeningenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTekeningen) Is Nothing) Then
                Me.tableTekeningen.InitVars
            End If
        End If
        Me.tableContacten = CType(MyBase.Tables("Contacten"),ContactenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContacten) Is Nothing) Then
                Me.tableContacten.InitVars
            End If
        End If
        Me.tableGebruikers = CType(MyBase.Tables("Gebruikers"),GebruikersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGebruikers) Is Nothing) Then
                Me.tableGebruikers.InitVars
            End If
        End If
        Me.tableTekeningenlijst = CType(MyBase.Tables("Tekeningenlijst"),TekeningenlijstDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTekeningenlijst) Is Nothing) Then
                Me.tableTekeningenlijst.InitVars
            End If
        End If
        Me.tableVerzonden_Tekeningen = CType(MyBase.Tables("Verzonden_Tekeningen"),Verzonden_TekeningenDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVerzonden_Tekeningen) Is Nothing) Then
                Me.tableVerzonden_Tekeningen.InitVars
            End If
        End If
        Me.relationFK_Datums_Tekeningen = Me.Relations("FK_Datums_Tekeningen")
        Me.relationFK_Status_Datums = Me.Relations("FK_Status_Datums")
        Me.relationFK_Tekeningen_Bedrijven = Me.Relations("FK_Tekeningen_Bedrijven")
        Me.relationFK_Contacten_Bedrijven = Me.Relations("FK_Contacten_Bedrijven")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DocRegData2DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DocRegData2DataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableBedrijven = New BedrijvenDataTable()
        MyBase.Tables.Add(Me.tableBedrijven)
        Me.tableDatums = New DatumsDataTable()
        MyBase.Tables.Add(Me.tableDatums)
        Me.tableStatus = New StatusDataTable()
        MyBase.Tables.Add(Me.tableStatus)
        Me.tableTekeningen = New TekeningenDataTable()
        MyBase.Tables.Add(Me.tableTekeningen)
        Me.tableContacten = New ContactenDataTable()
        MyBase.Tables.Add(Me.tableContacten)
        Me.tableGebruikers = New GebruikersDataTable()
        MyBase.Tables.Add(Me.tableGebruikers)
        Me.tableTekeningenlijst = New TekeningenlijstDataTable()
        MyBase.Tables.Add(Me.tableTekeningenlijst)
        Me.tableVerzonden_Tekeningen = New Verzonden_TekeningenDataTable()
        MyBase.Tables.Add(Me.tableVerzonden_Tekeningen)
        Me.relationFK_Datums_Tekeningen = New Global.System.Data.DataRelation("FK_Datums_Tekeningen", New Global.System.Data.DataColumn() {Me.tableTekeningen.TekeningIDColumn}, New Global.System.Data.DataColumn() {Me.tableDatums.TekeningIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Datums_Tekeningen)
        Me.relationFK_Status_Datums = New Global.System.Data.DataRelation("FK_Status_Datums", New Global.System.Data.DataColumn() {Me.tableDatums.DatumIDColumn}, New Global.System.Data.DataColumn() {Me.tableStatus.DatumIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Status_Datums)
        Me.relationFK_Tekeningen_Bedrijven = New Global.System.Data.DataRelation("FK_Tekeningen_Bedrijven", New Global.System.Data.DataColumn() {Me.tableBedrijven.BedrijvenIDColumn}, New Global.System.Data.DataColumn() {Me.tableTekeningen.BedrijvenIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Tekeningen_Bedrijven)
        Me.relationFK_Contacten_Bedrijven = New Global.System.Data.DataRelation("FK_Contacten_Bedrijven", New Global.System.Data.DataColumn() {Me.tableBedrijven.BedrijvenIDColumn}, New Global.System.Data.DataColumn() {Me.tableContacten.BedrijvenIDColumn}, false)
        Me.Relations.Add(Me.relationFK_Contacten_Bedrijven)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBedrijven() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeDatums() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTekeningen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContacten() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeGebruikers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTekeningenlijst() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeVerzonden_Tekeningen() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DocRegData2DataSet = New DocRegData2DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class BedrijvenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Bedrijven"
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
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BedrijvenIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBedrijvenID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BedrijfsnaamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBedrijfsnaam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlaatsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlaats
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdres
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Postcode_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostcode_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostbusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostbus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Postcode_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostcode_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefoonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefoon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As BedrijvenRow
            Get
                Return CType(Me.Rows(index),BedrijvenRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddBedrijvenRow(ByVal row As BedrijvenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddBedrijvenRow(ByVal Bedrijfsnaam As String, ByVal Plaats As String, ByVal Adres As String, ByVal Postcode_1 As String, ByVal Postbus As String, ByVal Postcode_2 As String, ByVal Telefoon As String, ByVal Fax As String) As BedrijvenRow
            Dim rowBedrijvenRow As BedrijvenRow = CType(Me.NewRow,BedrijvenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Bedrijfsnaam, Plaats, Adres, Postcode_1, Postbus, Postcode_2, Telefoon, Fax}
            rowBedrijvenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowBedrijvenRow)
            Return rowBedrijvenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByBedrijvenID(ByVal BedrijvenID As Integer) As BedrijvenRow
            Return CType(Me.Rows.Find(New Object() {BedrijvenID}),BedrijvenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As BedrijvenDataTable = CType(MyBase.Clone,BedrijvenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New BedrijvenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBedrijvenID = MyBase.Columns("BedrijvenID")
            Me.columnBedrijfsnaam = MyBase.Columns("Bedrijfsnaam")
            Me.columnPlaats = MyBase.Columns("Plaats")
            Me.columnAdres = MyBase.Columns("Adres")
            Me.columnPostcode_1 = MyBase.Columns("Postcode 1")
            Me.columnPostbus = MyBase.Columns("Postbus")
            Me.columnPostcode_2 = MyBase.Columns("Postcode 2")
            Me.columnTelefoon = MyBase.Columns("Telefoon")
            Me.columnFax = MyBase.Columns("Fax")
        End Sub
        
    End Class
    
End Class
