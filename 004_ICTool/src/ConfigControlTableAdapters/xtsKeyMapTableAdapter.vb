' Moves rows of the dbo.xtsKeyMap SQL Server table between the database and the xtsKeyMapDataTable
' of the ConfigControl typed DataSet. One SqlConnection is shared by every command. It is built
' from application settings on first use unless a caller assigns one. It feeds a SqlDataAdapter,
' also built on first use, that holds the INSERT, UPDATE and DELETE commands, and a one-entry
' command array that holds the SELECT used for loading. Fill and GetData read the whole table
' through that SELECT. The Update overloads that take tables, DataSets or rows let the adapter
' choose a command for each row, while Insert, Delete and the value-taking Update overloads set
' command parameters by position and run the command directly. Updates and deletes only touch a
' row whose key and UpdateTS timestamp still equal the values first read.
Namespace ConfigControlTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class xtsKeyMapTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Built on first access to the Adapter property by InitAdapter, and the same instance is
        ''' reused after that. It carries the table mapping and the three write commands. Its
        ''' SelectCommand is never set at build time, so Fill and GetData assign it before each
        ''' load.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Shared by every command this class creates. It is made from settings on first read of
        ''' Connection, or replaced through the Connection setter, which then repoints every command
        ''' already built.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the read queries. InitCommandCollection gives it exactly one entry, the full-table
        ''' SELECT, which Fill and GetData install as the adapter's SelectCommand.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' Backing value for ClearBeforeFill. Only Fill consults it; GetData always starts from a
        ''' new, empty table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Fill empties the target table by default, so loading twice leaves one copy of each
            ' row instead of piling them up. A caller that wants to keep rows already in the table
            ' must set this to False after construction.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter and its parameter objects are built once and kept. Later calls only
                ' change parameter values, never the parameter list, which is why the methods
                ' below can address parameters by index.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' The first read creates the connection but does not open it. Each method that
                ' runs a command opens and closes it as needed.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is assigned before Adapter is touched. If the adapter does not exist
                ' yet, reading Adapter runs InitAdapter, which reads Me.Connection. Because the
                ' field already holds this value, InitAdapter wires the commands to it instead of
                ' creating a second connection from settings.
                Me._connection = value
                ' Each write command is repointed only if it is not Nothing. After InitAdapter all
                ' three exist, so these checks only guard against a command that has been set to
                ' Nothing.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' The commands in the collection are repointed as well, so the SELECT used by Fill
                ' runs on the same connection as the writes. Reading CommandCollection here builds
                ' it first if needed, and then it already uses the new connection.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built once on first access. Fill and GetData read index 0 of this array, so the
                ' array must hold at least one command.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitAdapter()
            ' Runs at most once, from the Adapter getter. Each command reads Me.Connection, so a
            ' connection is created from settings here if none was assigned yet.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' A data adapter names the first result set it loads "Table". This mapping sends it to
            ' the DataSet table named xtsKeyMap, and each column keeps its own name. The names in
            ' the SELECT lists and in the DataSet's columns must therefore match these entries.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "xtsKeyMap"
            tableMapping.ColumnMappings.Add("TDKeyMapKey", "TDKeyMapKey")
            tableMapping.ColumnMappings.Add("sfRecordKey", "sfRecordKey")
            tableMapping.ColumnMappings.Add("sfRecordCode", "sfRecordCode")
            tableMapping.ColumnMappings.Add("AlienSet", "AlienSet")
            tableMapping.ColumnMappings.Add("AlienPKey", "AlienPKey")
            tableMapping.ColumnMappings.Add("AlienKey", "AlienKey")
            tableMapping.ColumnMappings.Add("AlienCompoundParts", "AlienCompoundParts")
            tableMapping.ColumnMappings.Add("AlienLink", "AlienLink")
            tableMapping.ColumnMappings.Add("BlockIn", "BlockIn")
            tableMapping.ColumnMappings.Add("BlockOut", "BlockOut")
            tableMapping.ColumnMappings.Add("RevisionsIn", "RevisionsIn")
            tableMapping.ColumnMappings.Add("RevisionsOut", "RevisionsOut")
            tableMapping.ColumnMappings.Add("Created", "Created")
            tableMapping.ColumnMappings.Add("LastUpdated", "LastUpdated")
            tableMapping.ColumnMappings.Add("LastInboundAsOf", "LastInboundAsOf")
            tableMapping.ColumnMappings.Add("LastOutboundAsOf", "LastOutboundAsOf")
            tableMapping.ColumnMappings.Add("LastLocalTS", "LastLocalTS")
            tableMapping.ColumnMappings.Add("LastAlienTS", "LastAlienTS")
            ' UpdateTS is mapped so that loaded rows carry the timestamp that the DELETE and
            ' UPDATE compare against, even though no command ever writes it.
            tableMapping.ColumnMappings.Add("UpdateTS", "UpdateTS")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The DELETE matches on both the original key and the original UpdateTS. UpdateTS is a
            ' SQL Server timestamp (rowversion) column that the server changes on every update of
            ' the row. If the row has been changed or removed since it was read, nothing matches
            ' and zero rows are affected. When the adapter runs this command, that zero raises
            ' DBConcurrencyException.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [dbo].[xtsKeyMap] WHERE (([TDKeyMapKey] = @Original_TDKeyMapKey) AND "& _ 
                "([UpdateTS] = @Original_UpdateTS))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Both parameters read DataRowVersion.Original, the values the row held when loaded or
            ' last accepted, not any edits made since. A size of 0 lets the provider take the size
            ' from the value.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TDKeyMapKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TDKeyMapKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UpdateTS", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpdateTS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The INSERT lists every column except UpdateTS, which the server fills in itself. The
            ' SELECT after the CR LF reads the new row back by its key. When the adapter runs this
            ' command, the DataRow therefore receives the server-assigned UpdateTS, so a later
            ' update or delete of that row can match it.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [dbo].[xtsKeyMap] ([TDKeyMapKey], [sfRecordKey], [sfRecordCode], [Ali"& _ 
                "enSet], [AlienPKey], [AlienKey], [AlienCompoundParts], [AlienLink], [BlockIn], ["& _ 
                "BlockOut], [RevisionsIn], [RevisionsOut], [Created], [LastUpdated], [LastInbound"& _ 
                "AsOf], [LastOutboundAsOf], [LastLocalTS], [LastAlienTS]) VALUES (@TDKeyMapKey, @"& _ 
                "sfRecordKey, @sfRecordCode, @AlienSet, @AlienPKey, @AlienKey, @AlienCompoundParts"& _ 
                ", @AlienLink, @BlockIn, @BlockOut, @RevisionsIn, @RevisionsOut, @Created, @LastUp"& _ 
                "dated, @LastInboundAsOf, @LastOutboundAsOf, @LastLocalTS, @LastAlienTS);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT TDKeyMapKey, sfRecordKey, sfRecordCo"& _ 
                "de, AlienSet, AlienPKey, AlienKey, AlienCompoundParts, AlienLink, BlockIn, Block"& _ 
                "Out, RevisionsIn, RevisionsOut, Created, LastUpdated, LastInboundAsOf, LastOutbo"& _ 
                "undAsOf, LastLocalTS, LastAlienTS, UpdateTS FROM xtsKeyMap WHERE (TDKeyMapKey = @"& _ 
                "TDKeyMapKey)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Parameters are added in the same order as the placeholders. The Insert method below
            ' sets them by index 0 to 17, so adding, removing or reordering one here must be
            ' matched there. Each reads the Current version of its source column when the adapter
            ' inserts a DataRow.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TDKeyMapKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TDKeyMapKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sfRecordKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sfRecordKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sfRecordCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sfRecordCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienSet", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienSet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienPKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienPKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienCompoundParts", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienCompoundParts", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienLink", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BlockIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BlockIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BlockOut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BlockOut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionsIn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionsIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionsOut", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionsOut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Created", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Created", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastInboundAsOf", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastInboundAsOf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastOutboundAsOf", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastOutboundAsOf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' LastLocalTS and LastAlienTS are ordinary BigInt values supplied by the caller. The
            ' concurrency check does not use them, only UpdateTS.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastLocalTS", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastLocalTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastAlienTS", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAlienTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The UPDATE writes every column except UpdateTS from Current values, the key
            ' included. It only does so where the key and UpdateTS still equal their Original
            ' values. The trailing SELECT looks the row up by @TDKeyMapKey, the new key, so it
            ' still finds the row when the key itself changed, and it brings back the UpdateTS the
            ' server just assigned.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [dbo].[xtsKeyMap] SET [TDKeyMapKey] = @TDKeyMapKey, [sfRecordKey] = @sfRec"& _ 
                "ordKey, [sfRecordCode] = @sfRecordCode, [AlienSet] = @AlienSet, [AlienPKey] = @A"& _ 
                "lienPKey, [AlienKey] = @AlienKey, [AlienCompoundParts] = @AlienCompoundParts, [Al"& _ 
                "ienLink] = @AlienLink, [BlockIn] = @BlockIn, [BlockOut] = @BlockOut, [RevisionsI"& _ 
                "n] = @RevisionsIn, [RevisionsOut] = @RevisionsOut, [Created] = @Created, [LastUp"& _ 
                "dated] = @LastUpdated, [LastInboundAsOf] = @LastInboundAsOf, [LastOutboundAsOf] "& _ 
                "= @LastOutboundAsOf, [LastLocalTS] = @LastLocalTS, [LastAlienTS] = @LastAlienTS "& _ 
                "WHERE (([TDKeyMapKey] = @Original_TDKeyMapKey) AND ([UpdateTS] = @Original_Update"& _ 
                "TS));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT TDKeyMapKey, sfRecordKey, sfRecordCode, AlienSet, AlienPKey,"& _ 
                " AlienKey, AlienCompoundParts, AlienLink, BlockIn, BlockOut, RevisionsIn, Revisio"& _ 
                "nsOut, Created, LastUpdated, LastInboundAsOf, LastOutboundAsOf, LastLocalTS, Last"& _ 
                "AlienTS, UpdateTS FROM xtsKeyMap WHERE (TDKeyMapKey = @TDKeyMapKey)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 17 mirror the INSERT parameters, and 18 and 19 hold the original key
            ' and timestamp. The value-taking Update method relies on exactly these positions.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TDKeyMapKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TDKeyMapKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sfRecordKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sfRecordKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@sfRecordCode", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "sfRecordCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienSet", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienSet", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienPKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienPKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienKey", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienKey", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienCompoundParts", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienCompoundParts", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlienLink", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlienLink", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BlockIn", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BlockIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BlockOut", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BlockOut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionsIn", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionsIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RevisionsOut", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RevisionsOut", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Created", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Created", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastUpdated", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastUpdated", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastInboundAsOf", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastInboundAsOf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastOutboundAsOf", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastOutboundAsOf", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastLocalTS", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastLocalTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastAlienTS", Global.System.Data.SqlDbType.BigInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "LastAlienTS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' One column feeds two parameters. @TDKeyMapKey reads the Current version and
            ' @Original_TDKeyMapKey reads the Original. For a row whose key was edited from A to
            ' B, the WHERE looks for A and the SET writes B.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TDKeyMapKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TDKeyMapKey", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_UpdateTS", Global.System.Data.SqlDbType.Timestamp, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "UpdateTS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection string comes from the application's settings. The connection is only
            ' created here, not opened.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ICTool.My.MySettings.Default.sfDocSysConnectionString1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' New SqlCommand(0) {} declares an array whose upper bound is 0, which means one
            ' element. Another query would need a larger bound and its own index in the methods
            ' that use it.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' Has no WHERE clause, so Fill and GetData always load every row of the table. It
            ' lists the same columns as the read-back SELECTs, UpdateTS included.
            Me._commandCollection(0).CommandText = "SELECT TDKeyMapKey, sfRecordKey, sfRecordCode, AlienSet, AlienPKey, AlienKey, Ali"& _ 
                "enCompoundParts, AlienLink, BlockIn, BlockOut, RevisionsIn, RevisionsOut, Create"& _ 
                "d, LastUpdated, LastInboundAsOf, LastOutboundAsOf, LastLocalTS, LastAlienTS, Upd"& _ 
                "ateTS FROM dbo.xtsKeyMap"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As ConfigControl.xtsKeyMapDataTable) As Integer
            ' The SELECT is assigned on every call because InitAdapter leaves SelectCommand unset.
            ' The adapter opens a closed connection for the load and closes it again afterwards.
            ' The result is the number of rows added or refreshed, for example 0 when the table in
            ' the database is empty.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' When ClearBeforeFill is False, the table keeps its rows and the loaded rows are
            ' added to it. If the table has a primary key, loaded rows are instead merged into
            ' existing rows with the same key.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As ConfigControl.xtsKeyMapDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table is created, so ClearBeforeFill plays no part. The row count from Fill is
            ' discarded and the caller receives only the table.
            Dim dataTable As ConfigControl.xtsKeyMapDataTable = New ConfigControl.xtsKeyMapDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As ConfigControl.xtsKeyMapDataTable) As Integer
            ' The adapter walks the table and runs the INSERT, UPDATE or DELETE command according
            ' to each row's RowState, skipping unchanged rows. It returns how many rows were
            ' saved. A row whose command affects no database row, such as one with a stale
            ' UpdateTS, raises DBConcurrencyException.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As ConfigControl) As Integer
            ' Saves the pending changes of the DataSet's xtsKeyMap table, row by row, in the same
            ' way as the table overload.
            Return Me.Adapter.Update(dataSet, "xtsKeyMap")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in a one-element array so it takes the same path as the
            ' array overload. Only that row is saved, whatever other changes its table holds.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' The rows are saved in array order, so for rows that depend on one another the
            ' caller's ordering decides which command runs first.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_TDKeyMapKey As Global.System.Guid, ByVal Original_UpdateTS() As Byte) As Integer
            ' Sets the two WHERE parameters, runs the DELETE directly and returns the rows
            ' affected. The result is 1 when a row with this key and timestamp still exists, and 0
            ' when it is gone or has changed since the timestamp was read. Unlike the adapter
            ' path, a 0 here raises no exception, so callers must check the result.
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_TDKeyMapKey,System.Guid)
            ' A missing timestamp is rejected with ArgumentNullException before the connection is
            ' touched.
            If (Original_UpdateTS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UpdateTS")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_UpdateTS,Byte())
            End If
            ' The starting state is recorded so the Finally block can restore it. If the caller
            ' had already opened the connection, it stays open. If it was Closed, this method
            ' opens it and closes it again, even when the command throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a set of flags, so the test masks the Open bit instead of testing
            ' for equality. A connection that is open and also executing or fetching counts as
            ' open and is not opened again.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that started Closed is closed here. A connection the caller
                ' opened is left open for further commands.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal TDKeyMapKey As Global.System.Guid, ByVal sfRecordKey As Global.System.Nullable(Of Global.System.Guid), ByVal sfRecordCode As String, ByVal AlienSet As String, ByVal AlienPKey As String, ByVal AlienKey As String, ByVal AlienCompoundParts As String, ByVal AlienLink As String, ByVal BlockIn As Boolean, ByVal BlockOut As Boolean, ByVal RevisionsIn As Integer, ByVal RevisionsOut As Integer, ByVal Created As Date, ByVal LastUpdated As Date, ByVal LastInboundAsOf As Global.System.Nullable(Of Date), ByVal LastOutboundAsOf As Global.System.Nullable(Of Date), ByVal LastLocalTS As Global.System.Nullable(Of Long), ByVal LastAlienTS As Global.System.Nullable(Of Long)) As Integer
            ' Sets the 18 INSERT parameters by position, in the order InitAdapter created them,
            ' and runs the command directly. ExecuteNonQuery discards the read-back SELECT's rows
            ' and returns the INSERT's count of affected rows, normally 1. A database error
            ' reaches the caller as SqlException, after the Finally block has restored the
            ' connection state.
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(TDKeyMapKey,System.Guid)
            ' An empty Nullable writes DBNull.Value instead of Nothing. A parameter whose Value is
            ' Nothing counts as not supplied and makes the command fail, while DBNull sends SQL
            ' NULL.
            If (sfRecordKey.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(sfRecordKey.Value,System.Guid)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            ' For strings the test is only Is Nothing. An empty string is sent as an empty string,
            ' not as NULL.
            If (sfRecordCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(sfRecordCode,String)
            End If
            If (AlienSet Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(AlienSet,String)
            End If
            If (AlienPKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(AlienPKey,String)
            End If
            If (AlienKey Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(AlienKey,String)
            End If
            If (AlienCompoundParts Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(AlienCompoundParts,String)
            End If
            If (AlienLink Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(AlienLink,String)
            End If
            ' These arguments are non-nullable Boolean, Integer and Date values, so this method
            ' always writes a value to these columns and never NULL.
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(BlockIn,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(BlockOut,Boolean)
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(RevisionsIn,Integer)
            Me.Adapter.InsertCommand.Parameters(11).Value = CType(RevisionsOut,Integer)
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Created,Date)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(LastUpdated,Date)
            If (LastInboundAsOf.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(LastInboundAsOf.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (LastOutboundAsOf.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(LastOutboundAsOf.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (LastLocalTS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(LastLocalTS.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (LastAlienTS.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(LastAlienTS.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            ' Uses the same open-and-restore pattern as Delete. All three write commands share one
            ' connection, so a connection the caller opened once serves every method here.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal TDKeyMapKey As Global.System.Guid, ByVal sfRecordKey As Global.System.Nullable(Of Global.System.Guid), ByVal sfRecordCode As String, ByVal AlienSet As String, ByVal AlienPKey As String, ByVal AlienKey As String, ByVal AlienCompoundParts As String, ByVal AlienLink As String, ByVal BlockIn As Boolean, ByVal BlockOut As Boolean, ByVal RevisionsIn As Integer, ByVal RevisionsOut As Integer, ByVal Created As Date, ByVal LastUpdated As Date, ByVal LastInboundAsOf As Global.System.Nullable(Of Date), ByVal LastOutboundAsOf As Global.System.Nullable(Of Date), ByVal LastLocalTS As Global.System.Nullable(Of Long), ByVal LastAlienTS As Global.System.Nullable(Of Long), ByVal Original_TDKeyMapKey As Global.System.Guid, ByVal Original_UpdateTS() As Byte) As Integer
            ' Sets all 20 parameters by position: 0 to 17 are the new values, including a possibly
            ' new key, and 18 and 19 are the original key and timestamp that select the row.
            ' Passing TDKeyMapKey = B with Original_TDKeyMapKey = A moves the row from key A to
            ' key B, provided its timestamp still matches. The result is 1 on a match and 0
            ' otherwise, and 0 raises no exception.
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(TDKeyMapKey,System.Guid)
            ' Nulls are handled exactly as in Insert: an empty Nullable or a Nothing string
            ' becomes DBNull, and an empty string stays an empty string.
            If (sfRecordKey.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(sfRecordKey.Value,System.Guid)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (sfRecordCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(sfRecordCode,String)
            End If
            If (AlienSet Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(AlienSet,String)
            End If
            If (AlienPKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(AlienPKey,String)
            End If
            If (AlienKey Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(AlienKey,String)
            End If
            If (AlienCompoundParts Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(AlienCompoundParts,String)
            End If
            If (AlienLink Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(AlienLink,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(BlockIn,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(BlockOut,Boolean)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(RevisionsIn,Integer)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RevisionsOut,Integer)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Created,Date)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(LastUpdated,Date)
            If (LastInboundAsOf.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(LastInboundAsOf.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (LastOutboundAsOf.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(LastOutboundAsOf.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (LastLocalTS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(LastLocalTS.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (LastAlienTS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(LastAlienTS.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            ' The original key and timestamp go last, at 18 and 19, which matches the order of the
            ' WHERE parameters in InitAdapter.
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_TDKeyMapKey,System.Guid)
            ' Rejected before any database work, as in Delete. By this point the earlier
            ' parameters already hold the new values, but nothing has been sent.
            If (Original_UpdateTS Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_UpdateTS")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_UpdateTS,Byte())
            End If
            ' Runs on whatever connection UpdateCommand holds, which the Connection setter keeps
            ' the same as the other commands'.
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal sfRecordKey As Global.System.Nullable(Of Global.System.Guid), ByVal sfRecordCode As String, ByVal AlienSet As String, ByVal AlienPKey As String, ByVal AlienKey As String, ByVal AlienCompoundParts As String, ByVal AlienLink As String, ByVal BlockIn As Boolean, ByVal BlockOut As Boolean, ByVal RevisionsIn As Integer, ByVal RevisionsOut As Integer, ByVal Created As Date, ByVal LastUpdated As Date, ByVal LastInboundAsOf As Global.System.Nullable(Of Date), ByVal LastOutboundAsOf As Global.System.Nullable(Of Date), ByVal LastLocalTS As Global.System.Nullable(Of Long), ByVal LastAlienTS As Global.System.Nullable(Of Long), ByVal Original_TDKeyMapKey As Global.System.Guid, ByVal Original_UpdateTS() As Byte) As Integer
            ' This overload takes no new key. It passes Original_TDKeyMapKey both as the new key
            ' and as the match key, so the SET writes the key back unchanged and the read-back
            ' SELECT finds the same row. For example, for a row with key G, parameters 0 and 18
            ' both receive G. Null handling, the timestamp check and the return value are those of
            ' the full overload.
            Return Me.Update(Original_TDKeyMapKey, sfRecordKey, sfRecordCode, AlienSet, AlienPKey, AlienKey, AlienCompoundParts, AlienLink, BlockIn, BlockOut, RevisionsIn, RevisionsOut, Created, LastUpdated, LastInboundAsOf, LastOutboundAsOf, LastLocalTS, LastAlienTS, Original_TDKeyMapKey, Original_UpdateTS)
        End Function
    End Class
    
End Namespace
