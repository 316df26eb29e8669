Option Strict Off
Option Explicit On

Partial Public Class Docregdata2DataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class WerkenDataTable
        Inherits Global.System.Data.TypedTableBase(Of WerkenRow)
        
        Public Event WerkenRowChanging As WerkenRowChangeEventHandler
        
        Public Event WerkenRowChanged As WerkenRowChangeEventHandler
        
        Public Event WerkenRowDeleting As WerkenRowChangeEventHandler
        
        Public Event WerkenRowDeleted As WerkenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddWerkenRow(ByVal row As WerkenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddWerkenRow(ByVal Werknummer As String, ByVal Werkomschrijving As String, ByVal Plaats As String, ByVal Architect As String, ByVal Constructeur As String) As WerkenRow
            Dim rowWerkenRow As WerkenRow = CType(Me.NewRow,WerkenRow)
            Dim columnValuesArray() As Object = New Object() {Werknummer, Werkomschrijving, Plaats, Architect, Constructeur}
            rowWerkenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowWerkenRow)
            Return rowWerkenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As WerkenDataTable = CType(MyBase.Clone,WerkenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New WerkenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnWerknummer = MyBase.Columns("Werknummer")
            Me.columnWerkomschrijving = MyBase.Columns("Werkomschrijving")
            Me.columnPlaats = MyBase.Columns("Plaats")
            Me.columnArchitect = MyBase.Columns("Architect")
            Me.columnConstructeur = MyBase.Columns("Constructeur")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnWerknummer = New Global.System.Data.DataColumn("Werknummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknummer)
            Me.columnWerkomschrijving = New Global.System.Data.DataColumn("Werkomschrijving", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerkomschrijving)
            Me.columnPlaats = New Global.System.Data.DataColumn("Plaats", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlaats)
            Me.columnArchitect = New Global.System.Data.DataColumn("Architect", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArchitect)
            Me.columnConstructeur = New Global.System.Data.DataColumn("Constructeur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConstructeur)
            Me.columnWerknummer.AllowDBNull = false
            Me.columnWerknummer.MaxLength = 20
            Me.columnWerkomschrijving.AllowDBNull = false
            Me.columnWerkomschrijving.MaxLength = 50
            Me.columnPlaats.MaxLength = 50
            Me.columnArchitect.MaxLength = 50
            Me.columnConstructeur.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewWerkenRow() As WerkenRow
            Return CType(Me.NewRow,WerkenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New WerkenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(WerkenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.WerkenRowChangedEvent) Is Nothing) Then
                RaiseEvent WerkenRowChanged(Me, New WerkenRowChangeEvent(CType(e.Row,WerkenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.WerkenRowChangingEvent) Is Nothing) Then
                RaiseEvent WerkenRowChanging(Me, New WerkenRowChangeEvent(CType(e.Row,WerkenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.WerkenRowDeletedEvent) Is Nothing) Then
                RaiseEvent WerkenRowDeleted(Me, New WerkenRowChangeEvent(CType(e.Row,WerkenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.WerkenRowDeletingEvent) Is Nothing) Then
                RaiseEvent WerkenRowDeleting(Me, New WerkenRowChangeEvent(CType(e.Row,WerkenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveWerkenRow(ByVal row As WerkenRow)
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
            attribute2.FixedValue = "WerkenDataTable"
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
    Partial Public Class Verzonden_Tekeningen2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Verzonden_Tekeningen2Row)
        
        Private columnVerzonden_ID As Global.System.Data.DataColumn
        
        Private columnTekeningID As Global.System.Data.DataColumn
        
        Private columnDatumID As Global.System.Data.DataColumn
        
        Private columnStatusID As Global.System.Data.DataColumn
        
        Private columnVerzonden_naar As Global.System.Data.DataColumn
        
        Private columnVerzenddatum As Global.System.Data.DataColumn
        
        Private columnWerknummer As Global.System.Data.DataColumn
        
        Private columnRetour_gevraagd As Global.System.Data.DataColumn
        
        Private columnRetour_binnen As Global.System.Data.DataColumn
        
        Private columnBestandsnaam_verzendbrief As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Verzonden_Tekeningen2"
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
        Public ReadOnly Property Verzonden_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerzonden_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TekeningIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekeningID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatumIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatumID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatusID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Verzonden_naarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerzonden_naar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VerzenddatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerzenddatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WerknummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWerknummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Retour_gevraagdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetour_gevraagd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Retour_binnenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetour_binnen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bestandsnaam_verzendbriefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestandsnaam_verzendbrief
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Verzonden_Tekeningen2Row
            Get
                Return CType(Me.Rows(index),Verzonden_Tekeningen2Row)
            End Get
        End Property
        
        Public Event Verzonden_Tekeningen2RowChanging As Verzonden_Tekeningen2RowChangeEventHandler
        
        Public Event Verzonden_Tekeningen2RowChanged As Verzonden_Tekeningen2RowChangeEventHandler
        
        Public Event Verzonden_Tekeningen2RowDeleting As Verzonden_Tekeningen2RowChangeEventHandler
        
        Public Event Verzonden_Tekeningen2RowDeleted As Verzonden_Tekeningen2RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVerzonden_Tekeningen2Row(ByVal row As Verzonden_Tekeningen2Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVerzonden_Tekeningen2Row(ByVal TekeningID As Integer, ByVal DatumID As Integer, ByVal StatusID As Integer, ByVal Verzonden_naar As Integer, ByVal Verzenddatum As Date, ByVal Werknummer As String, ByVal Retour_gevraagd As Date, ByVal Retour_binnen As Date, ByVal Bestandsnaam_verzendbrief As String) As Verzonden_Tekeningen2Row
            Dim rowVerzonden_Tekeningen2Row As Verzonden_Tekeningen2Row = CType(Me.NewRow,Verzonden_Tekeningen2Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, TekeningID, DatumID, StatusID, Verzonden_naar, Verzenddatum, Werknummer, Retour_gevraagd, Retour_binnen, Bestandsnaam_verzendbrief}
            rowVerzonden_Tekeningen2Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowVerzonden_Tekeningen2Row)
            Return rowVerzonden_Tekeningen2Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVerzonden_ID(ByVal Verzonden_ID As Integer) As Verzonden_Tekeningen2Row
            Return CType(Me.Rows.Find(New Object() {Verzonden_ID}),Verzonden_Tekeningen2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Verzonden_Tekeningen2DataTable = CType(MyBase.Clone,Verzonden_Tekeningen2DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Verzonden_Tekeningen2DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVerzonden_ID = MyBase.Columns("Verzonden_ID")
            Me.columnTekeningID = MyBase.Columns("TekeningID")
            Me.columnDatumID = MyBase.Columns("DatumID")
            Me.columnStatusID = MyBase.Columns("StatusID")
            Me.columnVerzonden_naar = MyBase.Columns("Verzonden_naar")
            Me.columnVerzenddatum = MyBase.Columns("Verzenddatum")
            Me.columnWerknummer = MyBase.Columns("Werknummer")
            Me.columnRetour_gevraagd = MyBase.Columns("Retour_gevraagd")
            Me.columnRetour_binnen = MyBase.Columns("Retour_binnen")
            Me.columnBestandsnaam_verzendbrief = MyBase.Columns("Bestandsnaam_verzendbrief")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnVerzonden_ID = New Global.System.Data.DataColumn("Verzonden_ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerzonden_ID)
            Me.columnTekeningID = New Global.System.Data.DataColumn("TekeningID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTekeningID)
            Me.columnDatumID = New Global.System.Data.DataColumn("DatumID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumID)
            Me.columnStatusID = New Global.System.Data.DataColumn("StatusID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatusID)
            Me.columnVerzonden_naar = New Global.System.Data.DataColumn("Verzonden_naar", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerzonden_naar)
            Me.columnVerzenddatum = New Global.System.Data.DataColumn("Verzenddatum", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerzenddatum)
            Me.columnWerknummer = New Global.System.Data.DataColumn("Werknummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerknummer)
            Me.columnRetour_gevraagd = New Global.System.Data.DataColumn("Retour_gevraagd", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetour_gevraagd)
            Me.columnRetour_binnen = New Global.System.Data.DataColumn("Retour_binnen", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetour_binnen)
            Me.columnBestandsnaam_verzendbrief = New Global.System.Data.DataColumn("Bestandsnaam_verzendbrief", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBestandsnaam_verzendbrief)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnVerzonden_ID}, true))
            Me.columnVerzonden_ID.AutoIncrement = true
            Me.columnVerzonden_ID.AutoIncrementSeed = -1
            Me.columnVerzonden_ID.AutoIncrementStep = -1
            Me.columnVerzonden_ID.AllowDBNull = false
            Me.columnVerzonden_ID.ReadOnly = true
            Me.columnVerzonden_ID.Unique = true
            Me.columnTekeningID.AllowDBNull = false
            Me.columnDatumID.AllowDBNull = false
            Me.columnStatusID.AllowDBNull = false
            Me.columnVerzonden_naar.AllowDBNull = false
            Me.columnVerzenddatum.AllowDBNull = false
            Me.columnWerknummer.AllowDBNull = false
            Me.columnWerknummer.MaxLength = 15
            Me.columnBestandsnaam_verzendbrief.AllowDBNull = false
            Me.columnBestandsnaam_verzendbrief.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVerzonden_Tekeningen2Row() As Verzonden_Tekeningen2Row
            Return CType(Me.NewRow,Verzonden_Tekeningen2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Verzonden_Tekeningen2Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Verzonden_Tekeningen2Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Verzonden_Tekeningen2RowChangedEvent) Is Nothing) Then
                RaiseEvent Verzonden_Tekeningen2RowChanged(Me, New Verzonden_Tekeningen2RowChangeEvent(CType(e.Row,Verzonden_Tekeningen2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Verzonden_Tekeningen2RowChangingEvent) Is Nothing) Then
                RaiseEvent Verzonden_Tekeningen2RowChanging(Me, New Verzonden_Tekeningen2RowChangeEvent(CType(e.Row,Verzonden_Tekeningen2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Verzonden_Tekeningen2RowDeletedEvent) Is Nothing) Then
                RaiseEvent Verzonden_Tekeningen2RowDeleted(Me, New Verzonden_Tekeningen2RowChangeEvent(CType(e.Row,Verzonden_Tekeningen2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Verzonden_Tekeningen2RowDeletingEvent) Is Nothing) Then
                RaiseEvent Verzonden_Tekeningen2RowDeleting(Me, New Verzonden_Tekeningen2RowChangeEvent(CType(e.Row,Verzonden_Tekeningen2Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVerzonden_Tekeningen2Row(ByVal row As Verzonden_Tekeningen2Row)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
