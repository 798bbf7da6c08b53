' Loads one document, selected by its GUID key, from SQL Server into the shared DataSet dsData
' through sfRepairDataLayer, shows any of its tables in an editable grid, and writes changes back.
' The form's Load handler must run first because it builds the data layer's connection string from
' configuration. The load button fills dsData and moves to the next tab. Arriving on tpDocData
' lists the tables, choosing one binds the grid, and the save menu sends the whole DataSet back.
' Grid and menu handlers all work on dsData.
Imports UtilityToolkit

Public Class frmDocDoctor
    Dim SQLSN As String
    Dim sqldbn As String
    Dim DAL As New sfRepairDataLayer

    Private Sub cboTable_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboTable.SelectedValueChanged
        txtMsgHistory.Text &= Now.ToLongTimeString & ": New Table - " & cboTable.Text & vbNewLine

        gvData.AutoGenerateColumns = True
        ' The grid shows the dsData table whose name matches the combo text, so the combo must
        ' hold table names taken from dsData.
        gvData.DataSource = dsData
        gvData.DataMember = cboTable.Text
        gvData.AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.None
        gvData.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
        gvData.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)
        ' Resets both menu checks to match the grid settings applied here, so each toggle starts
        ' from off after every table change.
        AutoSizeMenuItem.Checked = False
        AllowNewRowsToolStripMenuItem.Checked = False
        gvData.AllowUserToAddRows = False
    End Sub

    Private Sub cmdLoadDoc_Click(sender As Object, e As EventArgs) Handles cmdLoadDoc.Click
        Dim strDoc As String = txtDocKey.Text
        Dim DocKey As Guid
        Try
            ' The Guid constructor throws on a badly formed key; returning here leaves dsData
            ' untouched.
            DocKey = New Guid(strDoc)
        Catch ex As Exception
            lblInfo.Text = "Invalid document key"
            MsgBox("Specify the document key (guid) and try again")
            Return
        End Try

        DAL.GetDoc(dsData, DocKey, Guid.Empty)

        If dsData.Tables.Contains("DocMasterDetail") Then
            ' The load counts as a success only when exactly one master row came back; zero or
            ' several rows are reported as no document.
            If dsData.Tables("DocMasterDetail").Rows.Count = 1 Then
                lblInfo.Text = "Loaded document, tables - " & dsData.Tables.Count.ToString
                ' Changing the tab raises tcWork_Selected; if the new tab is tpDocData, the table
                ' list is rebuilt.
                tcWork.SelectedIndex += 1
            Else
                lblInfo.Text = "No document loaded"
            End If
        Else
            lblInfo.Text = "No document loaded"
        End If
    End Sub

    Private Sub frmDocDoctor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SQLSN = cfgLogic.GetCfgItemValue("SQLSERVER")
        sqldbn = cfgLogic.GetCfgItemValue("SQLDBN")
        ' Uses integrated Windows authentication, so no user name or password is stored.
        DAL.connectionString = "SERVER=" & SQLSN & ";Initial Catalog=" & sqldbn & ";Trusted_Connection=yes"

    End Sub

    Private Sub txtDocKey_LostFocus(sender As Object, e As EventArgs) Handles txtDocKey.LostFocus


        If Me.txtDocKey.Text.ToUpper.StartsWith("J") Then

            ' Remove type prefix
            Dim s As String = Me.txtDocKey.Text
            ' Chr(34) is the double quote; the single quote is used only when the text contains no
            ' double quote.
            Dim delim As String = Chr(34)
            If s.IndexOf(delim) < 0 Then delim = "'"

            s = UtilityToolkit.Strings.GetToken(Me.txtDocKey.Text, delim)
            s = Me.txtDocKey.Text
            ' The text and delimiter go to GetToken, and whatever it returns replaces the key
            ' text, so a later load parses only that part.
            Me.txtDocKey.Text = UtilityToolkit.Strings.GetToken(s, delim)

        End If

    End Sub

    Private Sub tpDocData_Arrive(ByVal e As TabControlEventArgs)
        ' Clearing first stops table names from piling up on each visit to the tab.
        Me.cboTable.Items.Clear()
        ' add all the tables
        For Each dt As DataTable In dsData.Tables
            cboTable.Items.Add(dt.TableName)
        Next

    End Sub

    Private Sub tcWork_Selected(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlEventArgs) Handles tcWork.Selected

        If e.TabPage Is tpDocData Then tpDocData_Arrive(e)

    End Sub

    Private Sub cmdSortTableList_Click(sender As Object, e As EventArgs) Handles cmdSortTableList.Click
        Dim tableNames() As String
        ' With no items the upper bound is -1, which gives an empty array, so sorting and
        ' re-adding do nothing.
        ReDim tableNames(cboTable.Items.Count - 1)

        cboTable.Items.CopyTo(tableNames, 0)
        Array.Sort(tableNames)
        cboTable.Items.Clear()
        cboTable.Items.AddRange(tableNames)
    End Sub

    Private Sub gvData_ColumnAdded(sender As Object, e As DataGridViewColumnEventArgs) Handles gvData.ColumnAdded
        ' The check is case-insensitive, so a column named RowUpdateTs becomes ROWUPDATETS,
        ' matches, and is hidden along with any byte-array column.
        If e.Column.ValueType Is GetType(Byte()) OrElse e.Column.DataPropertyName.ToUpper.IndexOf("UPDATETS") >= 0 Then e.Column.Visible = False
    End Sub

    Private Sub AutoSizeMenuItem_Click(sender As Object, e As EventArgs) Handles AutoSizeMenuItem.Click
        Dim mi As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        mi.Checked = Not mi.Checked
        With gvData
            .AutoSize = mi.Checked
            ' Users can drag column widths only while auto-sizing is off.
            .AllowUserToResizeColumns = Not .AutoSize

            If Not .AutoSize Then
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            Else
                .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCellsExceptHeader
            End If
        End With

    End Sub

    Private Sub AllowNewRowsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllowNewRowsToolStripMenuItem.Click
        Dim mi As ToolStripMenuItem = CType(sender, ToolStripMenuItem)

        mi.Checked = Not mi.Checked
        gvData.AllowUserToAddRows = mi.Checked
    End Sub

    Private Sub SaveDataMenuItem_Click(sender As Object, e As EventArgs) Handles SaveDataMenuItem.Click
        Try
            ' A False return means the data layer rejected the save, and its LastSqlResult text
            ' explains why.
            If Not DAL.SaveData(dsData) Then
                MsgBox(DAL.LastSqlResult)
                txtMsgHistory.Text &= Now.ToLongTimeString & ": Save FAILED - " & DAL.LastSqlResult & vbNewLine
            Else
                txtMsgHistory.Text &= Now.ToLongTimeString & ": Saved " & vbNewLine
            End If

        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try

    End Sub

    Private Sub gvData_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles gvData.DataError
        Dim msg As String = Now.ToLongTimeString & ": Grid Data Error: Col=" & e.ColumnIndex & ", Row=" & e.RowIndex & " err=" & e.Exception.ToString
        Trace.WriteLine(msg)
        txtMsgHistory.Text &= msg & vbNewLine
        ' Clearing this stops the grid's default error dialog; the error is only written to the
        ' trace and the history box.
        e.ThrowException = False
    End Sub

End Class
