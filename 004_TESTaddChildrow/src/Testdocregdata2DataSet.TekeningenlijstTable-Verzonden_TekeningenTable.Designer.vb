Partial Public Class Testdocregdata2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TekeningenlijstDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public Overloads Function AddTekeningenlijstRow(ByVal Bedrijfsnaam As String, ByVal Bladnr As String, ByVal Naam As String, ByVal Datum1 As Date, ByVal Datum2 As Date, ByVal Datum3 As Date, ByVal Datum4 As Date, ByVal Datum5 As Date, ByVal Datum6 As Date, ByVal Datum7 As Date, ByVal Datum8 As Date, ByVal Datum9 As Date, ByVal Datum10 As Date, ByVal Status As String) As TekeningenlijstRow
            Dim rowTekeningenlijstRow As TekeningenlijstRow = CType(Me.NewRow,TekeningenlijstRow)
            Dim columnValuesArray() As Object = New Object() {Bedrijfsnaam, Bladnr, Naam, Datum1, Datum2, Datum3, Datum4, Datum5, Datum6, Datum7, Datum8, Datum9, Datum10, Status}
            rowTekeningenlijstRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTekeningenlijstRow)
            Return rowTekeningenlijstRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnBedrijfsnaam = New Global.System.Data.DataColumn("Bedrijfsnaam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBedrijfsnaam)
            Me.columnBladnr = New Global.System.Data.DataColumn("Bladnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBladnr)
            Me.columnNaam = New Global.System.Data.DataColumn("Naam", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNaam)
            Me.columnDatum1 = New Global.System.Data.DataColumn("Datum1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum1)
            Me.columnDatum2 = New Global.System.Data.DataColumn("Datum2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum2)
            Me.columnDatum3 = New Global.System.Data.DataColumn("Datum3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum3)
            Me.columnDatum4 = New Global.System.Data.DataColumn("Datum4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum4)
            Me.columnDatum5 = New Global.System.Data.DataColumn("Datum5", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum5)
            Me.columnDatum6 = New Global.System.Data.DataColumn("Datum6", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum6)
            Me.columnDatum7 = New Global.System.Data.DataColumn("Datum7", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum7)
            Me.columnDatum8 = New Global.System.Data.DataColumn("Datum8", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum8)
            Me.columnDatum9 = New Global.System.Data.DataColumn("Datum9", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum9)
            Me.columnDatum10 = New Global.System.Data.DataColumn("Datum10", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatum10)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnBedrijfsnaam.MaxLength = 50
            Me.columnBladnr.MaxLength = 50
            Me.columnNaam.MaxLength = 50
            Me.columnStatus.MaxLength = 50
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Testdocregdata2DataSet = New Testdocregdata2DataSet()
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
            attribute2.FixedValue = "TekeningenlijstDataTable"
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
    Partial Public Class Verzonden_TekeningenDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnVerzonden_ID As Global.System.Data.DataColumn
        
        Private columnVerzendDatum As Global.System.Data.DataColumn
        
        Private columnVerzonden_Naar As Global.System.Data.DataColumn
        
        Private columnTekening_Bladnummer As Global.System.Data.DataColumn
        
        Private columnTekening_Naam As Global.System.Data.DataColumn
        
        Private columnTekening_Datum As Global.System.Data.DataColumn
        
        Private columnTekening_Status As Global.System.Data.DataColumn
        
        Private columnBestandsnaam_verzendbrief As Global.System.Data.DataColumn
        
        Private columnRetour_gevraagd As Global.System.Data.DataColumn
        
        Private columnRetour_gekomen As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Verzonden_Tekeningen"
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
        Public ReadOnly Property VerzendDatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerzendDatum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Verzonden_NaarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerzonden_Naar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekening_BladnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekening_Bladnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekening_NaamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekening_Naam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekening_DatumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekening_Datum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tekening_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTekening_Status
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Bestandsnaam_verzendbriefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBestandsnaam_verzendbrief
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Retour_gevraagdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetour_gevraagd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Retour_gekomenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetour_gekomen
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Verzonden_TekeningenRow
            Get
                Return CType(Me.Rows(index),Verzonden_TekeningenRow)
            End Get
        End Property
        
        Public Event Verzonden_TekeningenRowChanging As Verzonden_TekeningenRowChangeEventHandler
        
        Public Event Verzonden_TekeningenRowChanged As Verzonden_TekeningenRowChangeEventHandler
        
        Public Event Verzonden_TekeningenRowDeleting As Verzonden_TekeningenRowChangeEventHandler
        
        Public Event Verzonden_TekeningenRowDeleted As Verzonden_TekeningenRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVerzonden_TekeningenRow(ByVal row As Verzonden_TekeningenRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVerzonden_TekeningenRow(ByVal VerzendDatum As Date, ByVal Verzonden_Naar As String, ByVal Tekening_Bladnummer As String, ByVal Tekening_Naam As String, ByVal Tekening_Datum As Date, ByVal Tekening_Status As String, ByVal Bestandsnaam_verzendbrief As String, ByVal Retour_gevraagd As Date, ByVal Retour_gekomen As Date) As Verzonden_TekeningenRow
            Dim rowVerzonden_TekeningenRow As Verzonden_TekeningenRow = CType(Me.NewRow,Verzonden_TekeningenRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, VerzendDatum, Verzonden_Naar, Tekening_Bladnummer, Tekening_Naam, Tekening_Datum, Tekening_Status, Bestandsnaam_verzendbrief, Retour_gevraagd, Retour_gekomen}
            rowVerzonden_TekeningenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVerzonden_TekeningenRow)
            Return rowVerzonden_TekeningenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVerzonden_ID(ByVal Verzonden_ID As Integer) As Verzonden_TekeningenRow
            Return CType(Me.Rows.Find(New Object() {Verzonden_ID}),Verzonden_TekeningenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Verzonden_TekeningenDataTable = CType(MyBase.Clone,Verzonden_TekeningenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Verzonden_TekeningenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVerzonden_ID = MyBase.Columns("Verzonden_ID")
            Me.columnVerzendDatum = MyBase.Columns("VerzendDatum")
            Me.columnVerzonden_Naar = MyBase.Columns("Verzonden_Naar")
            Me.columnTekening_Bladnummer = MyBase.Columns("Tekening_Bladnummer")
            Me.columnTekening_Naam = MyBase.Columns("Tekening_Naam")
            Me.columnTekening_Datum = MyBase.Columns("Tekening_Datum")
            Me.columnTekening_Status = MyBase.Columns("Tekening_Status")
            Me.columnBestandsnaam_verzendbrief = MyBase.Columns("Bestandsnaam_verzendbrief")
            Me.columnRetour_gevraagd = MyBase.Columns("Retour_gevraagd")
            Me.columnRetour_gekomen = MyBase.Columns("Retour_gekomen")
        End Sub
        
    End Class
    
End Class
