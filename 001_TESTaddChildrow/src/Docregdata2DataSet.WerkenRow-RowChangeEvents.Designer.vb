Option Strict Off
Option Explicit On

Partial Public Class Docregdata2DataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub BedrijvenRowChangeEventHandler(ByVal sender As Object, ByVal e As BedrijvenRowChangeEvent)
    
    Public Delegate Sub ContactenRowChangeEventHandler(ByVal sender As Object, ByVal e As ContactenRowChangeEvent)
    
    Public Delegate Sub DatumsRowChangeEventHandler(ByVal sender As Object, ByVal e As DatumsRowChangeEvent)
    
    Public Delegate Sub GebruikersRowChangeEventHandler(ByVal sender As Object, ByVal e As GebruikersRowChangeEvent)
    
    Public Delegate Sub StatusRowChangeEventHandler(ByVal sender As Object, ByVal e As StatusRowChangeEvent)
    
    Public Delegate Sub TekeningenRowChangeEventHandler(ByVal sender As Object, ByVal e As TekeningenRowChangeEvent)
    
    Public Delegate Sub TekeningenlijstRowChangeEventHandler(ByVal sender As Object, ByVal e As TekeningenlijstRowChangeEvent)
    
    Public Delegate Sub Verzonden_TekeningenRowChangeEventHandler(ByVal sender As Object, ByVal e As Verzonden_TekeningenRowChangeEvent)
    
    Public Delegate Sub WerkenRowChangeEventHandler(ByVal sender As Object, ByVal e As WerkenRowChangeEvent)
    
    Public Delegate Sub Verzonden_Tekeningen2RowChangeEventHandler(ByVal sender As Object, ByVal e As Verzonden_Tekeningen2RowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class WerkenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Architect() As String
            Get
                Try 
                    Return CType(Me(Me.tableWerken.ArchitectColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Architect' in table 'Werken' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWerken.ArchitectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Constructeur() As String
            Get
                Try 
                    Return CType(Me(Me.tableWerken.ConstructeurColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Constructeur' in table 'Werken' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableWerken.ConstructeurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlaatsNull() As Boolean
            Return Me.IsNull(Me.tableWerken.PlaatsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlaatsNull()
            Me(Me.tableWerken.PlaatsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArchitectNull() As Boolean
            Return Me.IsNull(Me.tableWerken.ArchitectColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArchitectNull()
            Me(Me.tableWerken.ArchitectColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConstructeurNull() As Boolean
            Return Me.IsNull(Me.tableWerken.ConstructeurColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConstructeurNull()
            Me(Me.tableWerken.ConstructeurColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Verzonden_Tekeningen2Row
        Inherits Global.System.Data.DataRow
        
        Private tableVerzonden_Tekeningen2 As Verzonden_Tekeningen2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVerzonden_Tekeningen2 = CType(Me.Table,Verzonden_Tekeningen2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verzonden_ID() As Integer
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.Verzonden_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.Verzonden_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TekeningID() As Integer
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.TekeningIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.TekeningIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DatumID() As Integer
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.DatumIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.DatumIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StatusID() As Integer
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.StatusIDColumn),Integer)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.StatusIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verzonden_naar() As Integer
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.Verzonden_naarColumn),Integer)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.Verzonden_naarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Verzenddatum() As Date
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.VerzenddatumColumn),Date)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.VerzenddatumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Werknummer() As String
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.WerknummerColumn),String)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.WerknummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Retour_gevraagd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen2.Retour_gevraagdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retour_gevraagd' in table 'Verzonden_Tekeningen2' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.Retour_gevraagdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Retour_binnen() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVerzonden_Tekeningen2.Retour_binnenColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retour_binnen' in table 'Verzonden_Tekeningen2' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.Retour_binnenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bestandsnaam_verzendbrief() As String
            Get
                Return CType(Me(Me.tableVerzonden_Tekeningen2.Bestandsnaam_verzendbriefColumn),String)
            End Get
            Set
                Me(Me.tableVerzonden_Tekeningen2.Bestandsnaam_verzendbriefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetour_gevraagdNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen2.Retour_gevraagdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetour_gevraagdNull()
            Me(Me.tableVerzonden_Tekeningen2.Retour_gevraagdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRetour_binnenNull() As Boolean
            Return Me.IsNull(Me.tableVerzonden_Tekeningen2.Retour_binnenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRetour_binnenNull()
            Me(Me.tableVerzonden_Tekeningen2.Retour_binnenColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class BedrijvenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As BedrijvenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As BedrijvenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As BedrijvenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContactenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ContactenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContactenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContactenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DatumsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DatumsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DatumsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DatumsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GebruikersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As GebruikersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As GebruikersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As GebruikersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class StatusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As StatusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As StatusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As StatusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TekeningenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TekeningenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TekeningenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TekeningenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TekeningenlijstRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TekeningenlijstRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TekeningenlijstRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TekeningenlijstRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Verzonden_TekeningenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Verzonden_TekeningenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Verzonden_TekeningenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Verzonden_TekeningenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class WerkenRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As WerkenRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As WerkenRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As WerkenRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Verzonden_Tekeningen2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Verzonden_Tekeningen2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Verzonden_Tekeningen2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Verzonden_Tekeningen2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
