Option Strict Off
Option Explicit On

Namespace ConfigControlTableAdapters

    '''<summary>
    '''Reads and saves dbo.xsfCloudStore (cloud storage drives) for frmCloudStorage, in the manner
    '''of xtsActionTableAdapter; the form sets the connection string.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),
     Global.System.ComponentModel.ToolboxItem(True),
     Global.System.ComponentModel.DataObjectAttribute(True)>
    Public Class xsfCloudStoreTableAdapter
        Inherits Global.System.ComponentModel.Component

        ''' <summary>
        ''' Every command, parameter list and column mapping below is built from this array in this
        ''' order, so a column added here reaches the SELECT, INSERT, UPDATE and mappings at once.
        ''' "Active" is the only name that AddParameters sends as Bit; all others go as VarChar.
        ''' </summary>
        Private Shared ReadOnly ValueColumns() As String = {"CldStoreType", "DriveName", "APIURL", "DriveSecret", "AccountSecret", "UserSecret", "DefaultPathPattern", "Active"}

        ''' <summary>
        ''' Created on first use through the Adapter property and never replaced afterwards.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        Private _clearBeforeFill As Boolean

        Public Sub New()
            MyBase.New()
            ' With True, each Fill empties the table first, so rows loaded earlier do not pile up.
            Me.ClearBeforeFill = True
        End Sub

        ''' <summary>
        ''' The SQL commands are built on first use, so an adapter that is never filled or updated
        ''' builds none.
        ''' </summary>
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then Me.InitAdapter()
                Return Me._adapter
            End Get
        End Property

        Public Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' If no connection was set, one is built from the application settings.
                If (Me._connection Is Nothing) Then Me.InitConnection()
                Return Me._connection
            End Get
            Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
                ' The field is assigned before Adapter is read. If the adapter is not built yet,
                ' reading it runs InitAdapter, which then builds its commands on this new
                ' connection, and the loop reassigns them harmlessly.
                Me._connection = value
                For Each cmd As Global.System.Data.SqlClient.SqlCommand In {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                    If cmd IsNot Nothing Then cmd.Connection = value
                Next
            End Set
        End Property

        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property

        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.ICTool.My.MySettings.Default.sfDocSysConnectionString1
        End Sub

        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' "Table" is the source name SqlDataAdapter.Fill gives the first result set, so this
            ' mapping makes Fill load into the xsfCloudStore DataTable.
            Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", "xsfCloudStore")
            tableMapping.ColumnMappings.Add("CldStoreKey", "CldStoreKey")
            For Each col As String In ValueColumns
                tableMapping.ColumnMappings.Add(col, col)
            Next
            Me._adapter.TableMappings.Add(tableMapping)

            ' Gives "[CldStoreKey], [CldStoreType], [DriveName], ... [Active]", shared by the
            ' SELECT and INSERT column lists.
            Dim allColumns As String = "[CldStoreKey], [" & String.Join("], [", ValueColumns) & "]"
            Me._adapter.SelectCommand = New Global.System.Data.SqlClient.SqlCommand("SELECT " & allColumns & " FROM dbo.xsfCloudStore", Me.Connection)

            ' The VALUES list comes out as "@CldStoreKey, @CldStoreType, ..., @Active". These
            ' names must match the ones AddParameters creates.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand("INSERT INTO [dbo].[xsfCloudStore] (" & allColumns & ") VALUES (@CldStoreKey, @" & String.Join(", @", ValueColumns) & ")", Me.Connection)
            AddParameters(Me._adapter.InsertCommand)

            Dim setList As New List(Of String)
            For Each col As String In ValueColumns
                setList.Add(String.Format("[{0}] = @{0}", col))
            Next
            ' The key column is also in the SET list, and the row is found by its original key, so
            ' a row whose key was edited is still updated.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand("UPDATE [dbo].[xsfCloudStore] SET [CldStoreKey] = @CldStoreKey, " & String.Join(", ", setList) & " WHERE ([CldStoreKey] = @Original_CldStoreKey)", Me.Connection)
            AddParameters(Me._adapter.UpdateCommand)
            ' Original version makes @Original_CldStoreKey take the key as it was loaded by Fill,
            ' not the edited value.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CldStoreKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, "CldStoreKey") With {.SourceVersion = Global.System.Data.DataRowVersion.Original})

            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand("DELETE FROM [dbo].[xsfCloudStore] WHERE ([CldStoreKey] = @Original_CldStoreKey)", Me.Connection)
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CldStoreKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, "CldStoreKey") With {.SourceVersion = Global.System.Data.DataRowVersion.Original})
        End Sub

        ''' <summary>
        ''' Each parameter is tied by SourceColumn to the row column of the same name and takes its
        ''' current value. Size 0 leaves the length to the value sent.
        ''' </summary>
        Private Shared Sub AddParameters(ByVal cmd As Global.System.Data.SqlClient.SqlCommand)
            cmd.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CldStoreKey", Global.System.Data.SqlDbType.UniqueIdentifier, 0, "CldStoreKey"))
            For Each col As String In ValueColumns
                Dim dbType As Global.System.Data.SqlDbType = If(col = "Active", Global.System.Data.SqlDbType.Bit, Global.System.Data.SqlDbType.VarChar)
                cmd.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@" & col, dbType, 0, col))
            Next
        End Sub

        Public Overloads Overridable Function Fill(ByVal dataTable As ConfigControl.xsfCloudStoreDataTable) As Integer
            If (Me.ClearBeforeFill = True) Then dataTable.Clear()
            ' Returns the number of rows Fill reports from the SELECT.
            Return Me.Adapter.Fill(dataTable)
        End Function

        Public Overloads Overridable Function Update(ByVal dataTable As ConfigControl.xsfCloudStoreDataTable) As Integer
            ' Runs the INSERT, UPDATE or DELETE command for each added, modified or deleted row
            ' and returns the number of rows it changed.
            Return Me.Adapter.Update(dataTable)
        End Function

    End Class

End Namespace
