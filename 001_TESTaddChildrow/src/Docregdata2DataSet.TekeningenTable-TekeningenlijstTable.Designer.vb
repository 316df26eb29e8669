Option Strict Off
Option Explicit On

Partial Public Class Docregdata2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TekeningenDataTable
        Inherits Global.System.Data.TypedTableBase(Of TekeningenRow)
        
        Public Event TekeningenRowDeleted As TekeningenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTekeningenRow(ByVal row As TekeningenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTekeningenRow(ByVal Naam As String, ByVal Bladnummer As String, ByVal parentBedrijvenRowByFK_Tekeningen_Bedrijven As BedrijvenRow, ByVal Werknummer As String, ByVal Tekenkastnr As Integer) As TekeningenRow
            Dim rowTekeningenRow As TekeningenRow = CType(Me.NewRow,TekeningenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Naam, Bladnummer, Nothing, Werknummer, Tekenkastnr}
            If (Not (parentBedrijvenRowByFK_Tekeningen_Bedrijven) Is Nothing) Then
                columnValuesArray(3) = parentBedrijvenRowByFK_Tekeningen_Bedrijven(0)
            End If
            rowTekeningenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTekeningenRow)
            Return rowTekeningenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByTekeningID(ByVal TekeningID As Integer) As TekeningenRow
            Return CType(Me.Rows.Find(New Object() {TekeningID}),TekeningenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TekeningenDataTable = CType(MyBase.Clone,TekeningenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TekeningenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTekeningID = MyBase.Columns("TekeningID")
            Me.columnNaam = MyBase.Columns("Naam")
            Me.columnBladnummer = MyBase.Columns("Bladnummer")
            Me.columnBedrijvenID = MyBase.Columns("BedrijvenID")
            Me.columnWerknummer = MyBase.Columns("Werknummer")
            Me.columnTekenkastnr = MyBase.Columns("Tekenkastnr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTekeningID = New Global.System.Data.DataColumn("TekeningID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekeningID)
            Me.columnNaam = New Global.System.Data.DataColumn("Naam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaam)
            Me.columnBladnummer = New Global.System.Data.DataColumn("Bladnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBladnummer)
            Me.columnBedrijvenID = New Global.System.Data.DataColumn("BedrijvenID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedrijvenID)
            Me.columnWerknummer = New Global.System.Data.DataColumn("Werknummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknummer)
            Me.columnTekenkastnr = New Global.System.Data.DataColumn("Tekenkastnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekenkastnr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnTekeningID}, true))
            Me.columnTekeningID.AutoIncrement = true
            Me.columnTekeningID.AutoIncrementSeed = -1
            Me.columnTekeningID.AutoIncrementStep = -1
            Me.columnTekeningID.AllowDBNull = false
            Me.columnTekeningID.ReadOnly = true
            Me.columnTekeningID.Unique = true
            Me.columnNaam.AllowDBNull = false
            Me.columnNaam.MaxLength = 50
            Me.columnBladnummer.AllowDBNull = false
            Me.columnBladnummer.MaxLength = 50
            Me.columnBedrijvenID.AllowDBNull = false
            Me.columnWerknummer.AllowDBNull = false
            Me.columnWerknummer.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTekeningenRow() As TekeningenRow
            Return CType(Me.NewRow,TekeningenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TekeningenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TekeningenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TekeningenRowChangedEvent) Is Nothing) Then
                RaiseEvent TekeningenRowChanged(Me, New TekeningenRowChangeEvent(CType(e.Row,TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TekeningenRowChangingEvent) Is Nothing) Then
                RaiseEvent TekeningenRowChanging(Me, New TekeningenRowChangeEvent(CType(e.Row,TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TekeningenRowDeletedEvent) Is Nothing) Then
                RaiseEvent TekeningenRowDeleted(Me, New TekeningenRowChangeEvent(CType(e.Row,TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TekeningenRowDeletingEvent) Is Nothing) Then
                RaiseEvent TekeningenRowDeleting(Me, New TekeningenRowChangeEvent(CType(e.Row,TekeningenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTekeningenRow(ByVal row As TekeningenRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Docregdata2DataSet = New Docregdata2DataSet()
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
            attribute2.FixedValue = "TekeningenDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TekeningenlijstDataTable
        Inherits Global.System.Data.TypedTableBase(Of TekeningenlijstRow)
        
        Private columnBedrijfsnaam As Global.System.Data.DataColumn
        
        Private columnBladnr As Global.System.Data.DataColumn
        
        Private columnNaam As Global.System.Data.DataColumn
        
        Private columnDatum1 As Global.System.Data.DataColumn
        
        Private columnDatum2 As Global.System.Data.DataColumn
        
        Private columnDatum3 As Global.System.Data.DataColumn
        
        Private columnDatum4 As Global.System.Data.DataColumn
        
        Private columnDatum5 As Global.System.Data.DataColumn
        
        Private columnDatum6 As Global.System.Data.DataColumn
        
        Private columnDatum7 As Global.System.Data.DataColumn
        
        Private columnDatum8 As Global.System.Data.DataColumn
        
        Private columnDatum9 As Global.System.Data.DataColumn
        
        Private columnDatum10 As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnTekenkastnr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tekeningenlijst"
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
        Public ReadOnly Property BedrijfsnaamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBedrijfsnaam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BladnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBladnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NaamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNaam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Datum10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatum10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TekenkastnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekenkastnr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TekeningenlijstRow
            Get
                Return CType(Me.Rows(index),TekeningenlijstRow)
            End Get
        End Property
        
        Public Event TekeningenlijstRowChanging As TekeningenlijstRowChangeEventHandler
        
        Public Event TekeningenlijstRowChanged As TekeningenlijstRowChangeEventHandler
        
        Public Event TekeningenlijstRowDeleting As TekeningenlijstRowChangeEventHandler
        
        Public Event TekeningenlijstRowDeleted As TekeningenlijstRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTekeningenlijstRow(ByVal row As TekeningenlijstRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTekeningenlijstRow(ByVal Bedrijfsnaam As String, ByVal Bladnr As String, ByVal Naam As String, ByVal Datum1 As String, ByVal Datum2 As String, ByVal Datum3 As String, ByVal Datum4 As String, ByVal Datum5 As String, ByVal Datum6 As String, ByVal Datum7 As String, ByVal Datum8 As String, ByVal Datum9 As String, ByVal Datum10 As String, ByVal Status As String, ByVal Tekenkastnr As Integer) As TekeningenlijstRow
            Dim rowTekeningenlijstRow As TekeningenlijstRow = CType(Me.NewRow,TekeningenlijstRow)
            Dim columnValuesArray() As Object = New Object() {Bedrijfsnaam, Bladnr, Naam, Datum1, Datum2, Datum3, Datum4, Datum5, Datum6, Datum7, Datum8, Datum9, Datum10, Status, Tekenkastnr}
            rowTekeningenlijstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTekeningenlijstRow)
            Return rowTekeningenlijstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TekeningenlijstDataTable = CType(MyBase.Clone,TekeningenlijstDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TekeningenlijstDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnBedrijfsnaam = MyBase.Columns("Bedrijfsnaam")
            Me.columnBladnr = MyBase.Columns("Bladnr")
            Me.columnNaam = MyBase.Columns("Naam")
            Me.columnDatum1 = MyBase.Columns("Datum1")
            Me.columnDatum2 = MyBase.Columns("Datum2")
            Me.columnDatum3 = MyBase.Columns("Datum3")
            Me.columnDatum4 = MyBase.Columns("Datum4")
            Me.columnDatum5 = MyBase.Columns("Datum5")
            Me.columnDatum6 = MyBase.Columns("Datum6")
            Me.columnDatum7 = MyBase.Columns("Datum7")
            Me.columnDatum8 = MyBase.Columns("Datum8")
            Me.columnDatum9 = MyBase.Columns("Datum9")
            Me.columnDatum10 = MyBase.Columns("Datum10")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnTekenkastnr = MyBase.Columns("Tekenkastnr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBedrijfsnaam = New Global.System.Data.DataColumn("Bedrijfsnaam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedrijfsnaam)
            Me.columnBladnr = New Global.System.Data.DataColumn("Bladnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBladnr)
            Me.columnNaam = New Global.System.Data.DataColumn("Naam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaam)
            Me.columnDatum1 = New Global.System.Data.DataColumn("Datum1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum1)
            Me.columnDatum2 = New Global.System.Data.DataColumn("Datum2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum2)
            Me.columnDatum3 = New Global.System.Data.DataColumn("Datum3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum3)
            Me.columnDatum4 = New Global.System.Data.DataColumn("Datum4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum4)
            Me.columnDatum5 = New Global.System.Data.DataColumn("Datum5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum5)
            Me.columnDatum6 = New Global.System.Data.DataColumn("Datum6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum6)
            Me.columnDatum7 = New Global.System.Data.DataColumn("Datum7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum7)
            Me.columnDatum8 = New Global.System.Data.DataColumn("Datum8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum8)
            Me.columnDatum9 = New Global.System.Data.DataColumn("Datum9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum9)
            Me.columnDatum10 = New Global.System.Data.DataColumn("Datum10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum10)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnTekenkastnr = New Global.System.Data.DataColumn("Tekenkastnr", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekenkastnr)
            Me.columnBedrijfsnaam.MaxLength = 50
            Me.columnBladnr.MaxLength = 20
            Me.columnNaam.MaxLength = 50
            Me.columnDatum1.MaxLength = 15
            Me.columnDatum2.MaxLength = 15
            Me.columnDatum3.MaxLength = 15
            Me.columnDatum4.MaxLength = 15
            Me.columnDatum5.MaxLength = 15
            Me.columnDatum6.MaxLength = 15
            Me.columnDatum7.MaxLength = 15
            Me.columnDatum8.MaxLength = 15
            Me.columnDatum9.MaxLength = 15
            Me.columnDatum10.MaxLength = 15
            Me.columnStatus.MaxLength = 25
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTekeningenlijstRow() As TekeningenlijstRow
            Return CType(Me.NewRow,TekeningenlijstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TekeningenlijstRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TekeningenlijstRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TekeningenlijstRowChangedEvent) Is Nothing) Then
                RaiseEvent TekeningenlijstRowChanged(Me, New TekeningenlijstRowChangeEvent(CType(e.Row,TekeningenlijstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TekeningenlijstRowChangingEvent) Is Nothing) Then
                RaiseEvent TekeningenlijstRowChanging(Me, New TekeningenlijstRowChangeEvent(CType(e.Row,TekeningenlijstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TekeningenlijstRowDeletedEvent) Is Nothing) Then
                RaiseEvent TekeningenlijstRowDeleted(Me, New TekeningenlijstRowChangeEvent(CType(e.Row,TekeningenlijstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TekeningenlijstRowDeletingEvent) Is Nothing) Then
                RaiseEvent TekeningenlijstRowDeleting(Me, New TekeningenlijstRowChangeEvent(CType(e.Row,TekeningenlijstRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTekeningenlijstRow(ByVal row As TekeningenlijstRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
