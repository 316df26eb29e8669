Option Strict Off
Option Explicit On

Partial Public Class Docregdata2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class BedrijvenDataTable
        Inherits Global.System.Data.TypedTableBase(Of BedrijvenRow)
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBedrijvenID = New Global.System.Data.DataColumn("BedrijvenID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedrijvenID)
            Me.columnBedrijfsnaam = New Global.System.Data.DataColumn("Bedrijfsnaam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedrijfsnaam)
            Me.columnPlaats = New Global.System.Data.DataColumn("Plaats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaats)
            Me.columnAdres = New Global.System.Data.DataColumn("Adres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdres)
            Me.columnPostcode_1 = New Global.System.Data.DataColumn("Postcode 1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostcode_1)
            Me.columnPostbus = New Global.System.Data.DataColumn("Postbus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostbus)
            Me.columnPostcode_2 = New Global.System.Data.DataColumn("Postcode 2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostcode_2)
            Me.columnTelefoon = New Global.System.Data.DataColumn("Telefoon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefoon)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnBedrijvenID}, true))
            Me.columnBedrijvenID.AutoIncrement = true
            Me.columnBedrijvenID.AutoIncrementSeed = -1
            Me.columnBedrijvenID.AutoIncrementStep = -1
            Me.columnBedrijvenID.AllowDBNull = false
            Me.columnBedrijvenID.ReadOnly = true
            Me.columnBedrijvenID.Unique = true
            Me.columnBedrijfsnaam.AllowDBNull = false
            Me.columnBedrijfsnaam.MaxLength = 50
            Me.columnPlaats.MaxLength = 50
            Me.columnAdres.MaxLength = 50
            Me.columnPostcode_1.MaxLength = 50
            Me.columnPostbus.MaxLength = 50
            Me.columnPostcode_2.MaxLength = 50
            Me.columnTelefoon.MaxLength = 15
            Me.columnFax.MaxLength = 15
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewBedrijvenRow() As BedrijvenRow
            Return CType(Me.NewRow,BedrijvenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New BedrijvenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(BedrijvenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent BedrijvenRowChanged(Me, New BedrijvenRowChangeEvent(CType(e.Row,BedrijvenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent BedrijvenRowChanging(Me, New BedrijvenRowChangeEvent(CType(e.Row,BedrijvenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent BedrijvenRowDeleted(Me, New BedrijvenRowChangeEvent(CType(e.Row,BedrijvenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent BedrijvenRowDeleting(Me, New BedrijvenRowChangeEvent(CType(e.Row,BedrijvenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveBedrijvenRow(ByVal row As BedrijvenRow)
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
            attribute2.FixedValue = "BedrijvenDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ContactenDataTable
        Inherits Global.System.Data.TypedTableBase(Of ContactenRow)
        
        Private columnContactenID As Global.System.Data.DataColumn
        
        Private columnContactpersoon As Global.System.Data.DataColumn
        
        Private columnBedrijvenID As Global.System.Data.DataColumn
        
        Private columnMobiele_telefoon As Global.System.Data.DataColumn
        
        Private _columnE_mail As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Contacten"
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
        Public ReadOnly Property ContactenIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactenID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactpersoonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactpersoon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BedrijvenIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBedrijvenID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mobiele_telefoonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMobiele_telefoon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _E_mailColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnE_mail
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ContactenRow
            Get
                Return CType(Me.Rows(index),ContactenRow)
            End Get
        End Property
        
        Public Event ContactenRowChanging As ContactenRowChangeEventHandler
        
        Public Event ContactenRowChanged As ContactenRowChangeEventHandler
        
        Public Event ContactenRowDeleting As ContactenRowChangeEventHandler
        
        Public Event ContactenRowDeleted As ContactenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddContactenRow(ByVal row As ContactenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddContactenRow(ByVal Contactpersoon As String, ByVal parentBedrijvenRowByFK_Contacten_Bedrijven As BedrijvenRow, ByVal Mobiele_telefoon As String, ByVal _E_mail As String) As ContactenRow
            Dim rowContactenRow As ContactenRow = CType(Me.NewRow,ContactenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Contactpersoon, Nothing, Mobiele_telefoon, _E_mail}
            If (Not (parentBedrijvenRowByFK_Contacten_Bedrijven) Is Nothing) Then
                columnValuesArray(2) = parentBedrijvenRowByFK_Contacten_Bedrijven(0)
            End If
            rowContactenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowContactenRow)
            Return rowContactenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByContactenID(ByVal ContactenID As Integer) As ContactenRow
            Return CType(Me.Rows.Find(New Object() {ContactenID}),ContactenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ContactenDataTable = CType(MyBase.Clone,ContactenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ContactenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnContactenID = MyBase.Columns("ContactenID")
            Me.columnContactpersoon = MyBase.Columns("Contactpersoon")
            Me.columnBedrijvenID = MyBase.Columns("BedrijvenID")
            Me.columnMobiele_telefoon = MyBase.Columns("Mobiele telefoon")
            Me._columnE_mail = MyBase.Columns("E-mail")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnContactenID = New Global.System.Data.DataColumn("ContactenID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactenID)
            Me.columnContactpersoon = New Global.System.Data.DataColumn("Contactpersoon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContactpersoon)
            Me.columnBedrijvenID = New Global.System.Data.DataColumn("BedrijvenID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedrijvenID)
            Me.columnMobiele_telefoon = New Global.System.Data.DataColumn("Mobiele telefoon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobiele_telefoon)
            Me._columnE_mail = New Global.System.Data.DataColumn("E-mail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnE_mail.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnE_mail")
            Me._columnE_mail.ExtendedProperties.Add("Generator_UserColumnName", "E-mail")
            MyBase.Columns.Add(Me._columnE_mail)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnContactenID}, true))
            Me.columnContactenID.AutoIncrement = true
            Me.columnContactenID.AutoIncrementSeed = -1
            Me.columnContactenID.AutoIncrementStep = -1
            Me.columnContactenID.AllowDBNull = false
            Me.columnContactenID.ReadOnly = true
            Me.columnContactenID.Unique = true
            Me.columnContactpersoon.MaxLength = 50
            Me.columnBedrijvenID.AllowDBNull = false
            Me.columnMobiele_telefoon.MaxLength = 15
            Me._columnE_mail.MaxLength = Integer.MaxValue
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewContactenRow() As ContactenRow
            Return CType(Me.NewRow,ContactenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ContactenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ContactenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ContactenRowChanged(Me, New ContactenRowChangeEvent(CType(e.Row,ContactenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ContactenRowChanging(Me, New ContactenRowChangeEvent(CType(e.Row,ContactenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ContactenRowDeleted(Me, New ContactenRowChangeEvent(CType(e.Row,ContactenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ContactenRowDeleting(Me, New ContactenRowChangeEvent(CType(e.Row,ContactenRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveContactenRow(ByVal row As ContactenRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
