Option Strict Off
Option Explicit On

Partial Public Class Testdocregdata2DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TekeningenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bladnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTekeningen.BladnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bladnummer' in table 'Tekeningen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningen.BladnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BedrijvenID() As Integer
            Get
                Return CType(Me(Me.tableTekeningen.BedrijvenIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTekeningen.BedrijvenIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Werknummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableTekeningen.WerknummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Werknummer' in table 'Tekeningen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningen.WerknummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBladnummerNull() As Boolean
            Return Me.IsNull(Me.tableTekeningen.BladnummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBladnummerNull()
            Me(Me.tableTekeningen.BladnummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWerknummerNull() As Boolean
            Return Me.IsNull(Me.tableTekeningen.WerknummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWerknummerNull()
            Me(Me.tableTekeningen.WerknummerColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TekeningenlijstRow
        Inherits Global.System.Data.DataRow
        
        Private tableTekeningenlijst As TekeningenlijstDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTekeningenlijst = CType(Me.Table,TekeningenlijstDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bedrijfsnaam() As String
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.BedrijfsnaamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bedrijfsnaam' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.BedrijfsnaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bladnr() As String
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.BladnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bladnr' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.BladnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Naam() As String
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.NaamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Naam' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.NaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum1' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum2' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum3() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum3Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum3' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum4() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum4Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum4' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum5() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum5Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum5' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum6() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum6Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum6' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum7() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum7Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum7' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum8() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum8Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum8' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum9() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum9Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum9' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Datum10() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.Datum10Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Datum10' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.Datum10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableTekeningenlijst.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'Tekeningenlijst' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTekeningenlijst.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBedrijfsnaamNull() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.BedrijfsnaamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBedrijfsnaamNull()
            Me(Me.tableTekeningenlijst.BedrijfsnaamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBladnrNull() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.BladnrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBladnrNull()
            Me(Me.tableTekeningenlijst.BladnrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNaamNull() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.NaamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNaamNull()
            Me(Me.tableTekeningenlijst.NaamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum1Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum1Null()
            Me(Me.tableTekeningenlijst.Datum1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum2Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum2Null()
            Me(Me.tableTekeningenlijst.Datum2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum3Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum3Null()
            Me(Me.tableTekeningenlijst.Datum3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum4Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum4Null()
            Me(Me.tableTekeningenlijst.Datum4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum5Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum5Null()
            Me(Me.tableTekeningenlijst.Datum5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum6Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum6Null()
            Me(Me.tableTekeningenlijst.Datum6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum7Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum7Null()
            Me(Me.tableTekeningenlijst.Datum7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum8Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum8Null()
            Me(Me.tableTekeningenlijst.Datum8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum9Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum9Null()
            Me(Me.tableTekeningenlijst.Datum9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDatum10Null() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.Datum10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDatum10Null()
            Me(Me.tableTekeningenlijst.Datum10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableTekeningenlijst.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableTekeningenlijst.StatusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Verzonden_TekeningenRow
        Inherits Global.System.Data.DataRow
        
        Private tableVerzonden_Tekeningen As Verzonden_TekeningenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVerzonden_Tekeningen = CType(Me.Table,Verzonden_TekeningenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verzonden_ID() As Integer
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen.Verzonden_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Verzonden_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VerzendDatum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.VerzendDatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VerzendDatum' in table 'Verzonden_Tekeningen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.VerzendDatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verzonden_Naar() As String
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Verzonden_NaarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Verzonden_Naar' in table 'Verzonden_Tekeningen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Verzonden_NaarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekening_Bladnummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Tekening_BladnummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tekening_Bladnummer' in table 'Verzonden_Tekeningen' is DB" & _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Tekening_BladnummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekening_Naam() As String
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Tekening_NaamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tekening_Naam' in table 'Verzonden_Tekeningen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Tekening_NaamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekening_Datum() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Tekening_DatumColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tekening_Datum' in table 'Verzonden_Tekeningen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Tekening_DatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tekening_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Tekening_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tekening_Status' in table 'Verzonden_Tekeningen' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Tekening_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestandsnaam_verzendbrief() As String
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Bestandsnaam_verzendbriefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bestandsnaam_verzendbrief' in table 'Verzonden_Tekeningen' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Bestandsnaam_verzendbriefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Retour_gevraagd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Retour_gevraagdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retour_gevraagd' in table 'Verzonden_Tekeningen' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Retour_gevraagdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Retour_gekomen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen.Retour_gekomenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retour_gekomen' in table 'Verzonden_Tekeningen' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen.Retour_gekomenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerzendDatumNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen.VerzendDatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerzendDatumNull()
            Me(Me.tableVerzonden_Tekeningen.VerzendDatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVerzonden_NaarNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen.Verzonden_NaarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVerzonden_NaarNull()
            Me(Me.tableVerzonden_Tekeningen.Verzonden_NaarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekening_BladnummerNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen.Tekening_BladnummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekening_BladnummerNull()
            Me(Me.tableVerzonden_Tekeningen.Tekening_BladnummerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekening_NaamNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen.Tekening_NaamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekening_NaamNull()
            Me(Me.tableVerzonden_Tekeningen.Tekening_NaamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekening_DatumNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen.Tekening_DatumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekening_DatumNull()
            Me(Me.tableVerzonden_Tekeningen.Tekening_DatumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTekening_StatusNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen.Tekening_StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTekening_StatusNull()
            Me(Me.tableVerzonden_Tekeningen.Tekening_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBestandsnaam_verzendbriefNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen.Bestandsnaam_verzendbriefColumn)
        End Function
        
    End Class
    
End Class
