Namespace Docregdata2DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")>  _
    Public Class Verzonden_Tekeningen2TableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Verzonden_Tekeningen2"
            tableMapping.ColumnMappings.Add("Verzonden_ID", "Verzonden_ID")
            tableMapping.ColumnMappings.Add("TekeningID", "TekeningID")
            tableMapping.ColumnMappings.Add("DatumID", "DatumID")
            tableMapping.ColumnMappings.Add("StatusID", "StatusID")
            tableMapping.ColumnMappings.Add("Verzonden_naar", "Verzonden_naar")
            tableMapping.ColumnMappings.Add("Verzenddatum", "Verzenddatum")
            tableMapping.ColumnMappings.Add("Werknummer", "Werknummer")
            tableMapping.ColumnMappings.Add("Retour_gevraagd", "Retour_gevraagd")
            tableMapping.ColumnMappings.Add("Retour_binnen", "Retour_binnen")
            tableMapping.ColumnMappings.Add("Bestandsnaam_verzendbrief", "Bestandsnaam_verzendbrief")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[Verzonden_Tekeningen2] WHERE (([Verzonden_ID] = @Original_Verz"& _ 
                "onden_ID) AND ([TekeningID] = @Original_TekeningID) AND ([DatumID] = @Original_D"& _ 
                "atumID) AND ([StatusID] = @Original_StatusID) AND ([Verzonden_naar] = @Original_"& _ 
                "Verzonden_naar) AND ([Verzenddatum] = @Original_Verzenddatum) AND ([Werknummer]"& _ 
                " = @Original_Werknummer) AND ((@IsNull_Retour_gevraagd = 1 AND [Retour_gevraagd]"& _ 
                " IS NULL) OR ([Retour_gevraagd] = @Original_Retour_gevraagd)) AND ((@IsNull_Reto"& _ 
                "ur_binnen = 1 AND [Retour_binnen] IS NULL) OR ([Retour_binnen] = @Original_Retou"& _ 
                "r_binnen)) AND ([Bestandsnaam_verzendbrief] = @Original_Bestandsnaam_verzendbrie"& _ 
                "f))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Verzonden_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzonden_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TekeningID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TekeningID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DatumID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DatumID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StatusID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Verzonden_naar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzonden_naar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Verzenddatum", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzenddatum", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Werknummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Werknummer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Retour_gevraagd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_gevraagd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Retour_gevraagd", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_gevraagd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Retour_binnen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_binnen", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Retour_binnen", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_binnen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bestandsnaam_verzendbrief", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bestandsnaam_verzendbrief", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[Verzonden_Tekeningen2] ([TekeningID], [DatumID], [StatusID], ["& _ 
                "Verzonden_naar], [Verzenddatum], [Werknummer], [Retour_gevraagd], [Retour_binnen"& _ 
                "], [Bestandsnaam_verzendbrief]) VALUES (@TekeningID, @DatumID, @StatusID, @Verzon"& _ 
                "den_naar, @Verzenddatum, @Werknummer, @Retour_gevraagd, @Retour_binnen, @Bestands"& _ 
                "naam_verzendbrief);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Verzonden_ID, TekeningID, Datu"& _ 
                "mID, StatusID, Verzonden_naar, Verzenddatum, Werknummer, Retour_gevraagd, Retour_"& _ 
                "binnen, Bestandsnaam_verzendbrief FROM Verzonden_Tekeningen2 WHERE (Verzonden_ID "& _ 
                "= SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TekeningID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TekeningID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DatumID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DatumID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Verzonden_naar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzonden_naar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Verzenddatum", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzenddatum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Werknummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Werknummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Retour_gevraagd", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_gevraagd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Retour_binnen", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_binnen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bestandsnaam_verzendbrief", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bestandsnaam_verzendbrief", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[Verzonden_Tekeningen2] SET [TekeningID] = @TekeningID, [DatumID] = @"& _ 
                "DatumID, [StatusID] = @StatusID, [Verzonden_naar] = @Verzonden_naar, [Verzenddatu"& _ 
                "m] = @Verzenddatum, [Werknummer] = @Werknummer, [Retour_gevraagd] = @Retour_gevr"& _ 
                "aagd, [Retour_binnen] = @Retour_binnen, [Bestandsnaam_verzendbrief] = @Bestandsna"& _ 
                "am_verzendbrief WHERE (([Verzonden_ID] = @Original_Verzonden_ID) AND ([TekeningI"& _ 
                "D] = @Original_TekeningID) AND ([DatumID] = @Original_DatumID) AND ([StatusID] = "& _ 
                "@Original_StatusID) AND ([Verzonden_naar] = @Original_Verzonden_naar) AND ([Verze"& _ 
                "nddatum] = @Original_Verzenddatum) AND ([Werknummer] = @Original_Werknummer) AND"& _ 
                " ((@IsNull_Retour_gevraagd = 1 AND [Retour_gevraagd] IS NULL) OR ([Retour_gevraa"& _ 
                "gd] = @Original_Retour_gevraagd)) AND ((@IsNull_Retour_binnen = 1 AND [Retour_bi"& _ 
                "nnen] IS NULL) OR ([Retour_binnen] = @Original_Retour_binnen)) AND ([Bestandsnaa"& _ 
                "m_verzendbrief] = @Original_Bestandsnaam_verzendbrief));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELEC"& _ 
                "T Verzonden_ID, TekeningID, DatumID, StatusID, Verzonden_naar, Verzenddatum, Wer"& _ 
                "knummer, Retour_gevraagd, Retour_binnen, Bestandsnaam_verzendbrief FROM Verzonde"& _ 
                "n_Tekeningen2 WHERE (Verzonden_ID = @Verzonden_ID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TekeningID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TekeningID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DatumID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DatumID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StatusID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Verzonden_naar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzonden_naar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Verzenddatum", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzenddatum", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Werknummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Werknummer", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Retour_gevraagd", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_gevraagd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Retour_binnen", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_binnen", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Bestandsnaam_verzendbrief", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bestandsnaam_verzendbrief", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Verzonden_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzonden_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TekeningID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TekeningID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DatumID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DatumID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StatusID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StatusID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Verzonden_naar", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzonden_naar", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Verzenddatum", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzenddatum", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Werknummer", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Werknummer", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Retour_gevraagd", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_gevraagd", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Retour_gevraagd", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_gevraagd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Retour_binnen", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_binnen", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Retour_binnen", Global.System.Data.SqlDbType.SmallDateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Retour_binnen", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Bestandsnaam_verzendbrief", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Bestandsnaam_verzendbrief", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Verzonden_ID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "Verzonden_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = Global.TESTaddChildrow.My.MySettings.Default.Docregdata2ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT Verzonden_ID, TekeningID, DatumID, StatusID, Verzonden_naar, Verzenddatum,"& _ 
                " Werknummer, Retour_gevraagd, Retour_binnen, Bestandsnaam_verzendbrief FROM dbo."& _ 
                "Verzonden_Tekeningen2"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Docregdata2DataSet.Verzonden_Tekeningen2DataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Docregdata2DataSet.Verzonden_Tekeningen2DataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As Docregdata2DataSet.Verzonden_Tekeningen2DataTable = New Docregdata2DataSet.Verzonden_Tekeningen2DataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Docregdata2DataSet.Verzonden_Tekeningen2DataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Docregdata2DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Verzonden_Tekeningen2")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_Verzonden_ID As Integer, ByVal Original_TekeningID As Integer, ByVal Original_DatumID As Integer, ByVal Original_StatusID As Integer, ByVal Original_Verzonden_naar As Integer, ByVal Original_Verzenddatum As Date, ByVal Original_Werknummer As String, ByVal Original_Retour_gevraagd As Global.System.Nullable(Of Date), ByVal Original_Retour_binnen As Global.System.Nullable(Of Date), ByVal Original_Bestandsnaam_verzendbrief As String) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_Verzonden_ID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_TekeningID,Integer)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_DatumID,Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_StatusID,Integer)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Verzonden_naar,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Verzenddatum,Date)
            If (Original_Werknummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Werknummer")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Werknummer,String)
            End If
            If (Original_Retour_gevraagd.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Retour_gevraagd.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_Retour_binnen.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Retour_binnen.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_Bestandsnaam_verzendbrief Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bestandsnaam_verzendbrief")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Bestandsnaam_verzendbrief,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal TekeningID As Integer, ByVal DatumID As Integer, ByVal StatusID As Integer, ByVal Verzonden_naar As Integer, ByVal Verzenddatum As Date, ByVal Werknummer As String, ByVal Retour_gevraagd As Global.System.Nullable(Of Date), ByVal Retour_binnen As Global.System.Nullable(Of Date), ByVal Bestandsnaam_verzendbrief As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(TekeningID,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(DatumID,Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(StatusID,Integer)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(Verzonden_naar,Integer)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Verzenddatum,Date)
            If (Werknummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Werknummer")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Werknummer,String)
            End If
            If (Retour_gevraagd.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Retour_gevraagd.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Retour_binnen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Retour_binnen.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Bestandsnaam_verzendbrief Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bestandsnaam_verzendbrief")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(Bestandsnaam_verzendbrief,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal TekeningID As Integer,  _
                    ByVal DatumID As Integer,  _
                    ByVal StatusID As Integer,  _
                    ByVal Verzonden_naar As Integer,  _
                    ByVal Verzenddatum As Date,  _
                    ByVal Werknummer As String,  _
                    ByVal Retour_gevraagd As Global.System.Nullable(Of Date),  _
                    ByVal Retour_binnen As Global.System.Nullable(Of Date),  _
                    ByVal Bestandsnaam_verzendbrief As String,  _
                    ByVal Original_Verzonden_ID As Integer,  _
                    ByVal Original_TekeningID As Integer,  _
                    ByVal Original_DatumID As Integer,  _
                    ByVal Original_StatusID As Integer,  _
                    ByVal Original_Verzonden_naar As Integer,  _
                    ByVal Original_Verzenddatum As Date,  _
                    ByVal Original_Werknummer As String,  _
                    ByVal Original_Retour_gevraagd As Global.System.Nullable(Of Date),  _
                    ByVal Original_Retour_binnen As Global.System.Nullable(Of Date),  _
                    ByVal Original_Bestandsnaam_verzendbrief As String,  _
                    ByVal Verzonden_ID As Integer) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(TekeningID,Integer)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(DatumID,Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(StatusID,Integer)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Verzonden_naar,Integer)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Verzenddatum,Date)
            If (Werknummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Werknummer")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Werknummer,String)
            End If
            If (Retour_gevraagd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Retour_gevraagd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Retour_binnen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Retour_binnen.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (Bestandsnaam_verzendbrief Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Bestandsnaam_verzendbrief")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Bestandsnaam_verzendbrief,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_Verzonden_ID,Integer)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_TekeningID,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_DatumID,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_StatusID,Integer)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_Verzonden_naar,Integer)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Verzenddatum,Date)
            If (Original_Werknummer Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Werknummer")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Werknummer,String)
            End If
            If (Original_Retour_gevraagd.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Retour_gevraagd.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_Retour_binnen.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Retour_binnen.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_Bestandsnaam_verzendbrief Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Bestandsnaam_verzendbrief")
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(Original_Bestandsnaam_verzendbrief,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Verzonden_ID,Integer)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal TekeningID As Integer,  _
                    ByVal DatumID As Integer,  _
                    ByVal StatusID As Integer,  _
                    ByVal Verzonden_naar As Integer,  _
                    ByVal Verzenddatum As Date,  _
                    ByVal Werknummer As String,  _
                    ByVal Retour_gevraagd As Global.System.Nullable(Of Date),  _
                    ByVal Retour_binnen As Global.System.Nullable(Of Date),  _
                    ByVal Bestandsnaam_verzendbrief As String,  _
                    ByVal Original_Verzonden_ID As Integer,  _
                    ByVal Original_TekeningID As Integer,  _
                    ByVal Original_DatumID As Integer,  _
                    ByVal Original_StatusID As Integer,  _
                    ByVal Original_Verzonden_naar As Integer,  _
                    ByVal Original_Verzenddatum As Date,  _
                    ByVal Original_Werknummer As String,  _
                    ByVal Original_Retour_gevraagd As Global.System.Nullable(Of Date),  _
                    ByVal Original_Retour_binnen As Global.System.Nullable(Of Date),  _
                    ByVal Original_Bestandsnaam_verzendbrief As String) As Integer
            Return Me.Update(TekeningID, DatumID, StatusID, Verzonden_naar, Verzenddatum, Werknummer, Retour_gevraagd, Retour_binnen, Bestandsnaam_verzendbrief, Original_Verzonden_ID, Original_TekeningID, Original_DatumID, Original_StatusID, Original_Verzonden_naar, Original_Verzenddatum, Original_Werknummer, Original_Retour_gevraagd, Original_Retour_binnen, Original_Bestandsnaam_verzendbrief, Original_Verzonden_ID)
        End Function
    End Class
    
End Namespace
