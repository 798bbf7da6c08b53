' Builds and edits an Excel XML Spreadsheet 2003 workbook held in an XmlDocument, and renders it
' to a stream or byte array. A subclass loads the workbook into docXML and then calls SetupNewDoc,
' which creates the "ss" namespace manager that every later XPath call depends on. Cell, row and
' column access always runs sheet → Table → Row → Cell, and missing rows, cells and columns are
' created along the way. TableIntoSheet lays out a DataTable's columns as a header row and its
' rows beneath, registering a workbook named range for each placed column. Those names are then
' read back through NamedRangeCache to resolve column numbers and R1C1 formulas.
Imports System.Data
Imports System.Xml
Imports System.IO
Imports System.Collections.Specialized
Imports UtilityToolkit

''' <summary>
''' Base for workbook renderers; the document it edits must contain a Styles element and at least
''' one Worksheet with a Table before most members are used.
''' </summary>
Public MustInherit Class RenderXLWBBase

#Region "Protected Members"
    ''' <summary>
    ''' Starts empty; a subclass must load a workbook into it before SetupNewDoc runs, because
    ''' AssureStyles throws when no Styles element is found.
    ''' </summary>
    Protected docXML As XmlDocument
    ''' <summary>
    ''' Nothing until SetupNewDoc runs, so every XPath helper below needs SetupNewDoc to have been
    ''' called first.
    ''' </summary>
    Protected nsMgr As XmlNamespaceManager
#End Region

    Public Sub New()
        MyBase.New()
        docXML = New XmlDocument
    End Sub

    ''' <summary>
    ''' Must run after docXML is loaded and before any other member, because the namespace manager
    ''' is bound to this document's NameTable and AssureStyles immediately queries through it.
    ''' </summary>
    Protected Sub SetupNewDoc()
        nsMgr = New XmlNamespaceManager(docXML.NameTable)
        nsMgr.AddNamespace("ss", "urn:schemas-microsoft-com:office:spreadsheet")
        AssureStyles()
    End Sub
    ''' <summary>
    ''' Loads the embedded workbook template from the assembly of the runtime type's immediate base
    ''' type. That is this class's own assembly when the subclass derives directly from it.
    ''' </summary>
    Protected Sub LoadDefaultDoc(ByVal xDoc As XmlDocument)

        'Now get the skeleton doc from resources
        xDoc.Load(Me.GetType.BaseType.Assembly.GetManifestResourceStream("Bradenex.Configuration.ExcelWB.xml"))

    End Sub
    ''' <summary>
    ''' Makes sure every non-zero XLWBStyles value has a matching ss:Style in the document, copying
    ''' any missing one from the embedded template.
    ''' </summary>
    Private Sub AssureStyles()
        Dim xst As XmlElement = TryCast(docXML.SelectSingleNode("//ss:Styles", nsMgr), XmlElement)
        If xst Is Nothing Then Throw New ApplicationException("Style collection root missing")
        Dim xNode As XmlElement
        Dim curStyle As String
        Dim fallback As XmlDocument = Nothing
        For Each xStyle As XLWBStyles In [Enum].GetValues(GetType(XLWBStyles))
            If xStyle = 0 Then Continue For
            ' Style IDs are "s" plus the enum member name, so XLWBStyles.Date is looked up as
            ' "sDate"; ApplyStyle writes the same form.
            curStyle = "s" & xStyle.ToString
            xNode = TryCast(xst.SelectSingleNode("//ss:Style[@ss:ID='" & curStyle & "']", nsMgr), XmlElement)
            If xNode Is Nothing Then
                ' The template is loaded at most once per call, and only when the first missing
                ' style is met.
                If fallback Is Nothing Then
                    fallback = New XmlDocument
                    LoadDefaultDoc(fallback)
                End If
                xNode = TryCast(fallback.SelectSingleNode("//ss:Style[@ss:ID='" & curStyle & "']", nsMgr), XmlElement)
                If xNode Is Nothing Then Throw New ApplicationException("Required style missing from default template")
                ' Nodes from another document must be imported into docXML before they can be
                ' appended to it.
                xNode = DirectCast(docXML.ImportNode(xNode, True), XmlElement)
                xst.AppendChild(xNode)
            End If
        Next
    End Sub

#Region "Protected CLS features"
    ''' <summary>
    ''' Caches each sheet element's Table child so repeated cell access does not re-run the XPath;
    ''' the lock serialises lookups and inserts.
    ''' </summary>
    Private TableSheetMap As New Dictionary(Of XmlElement, XmlElement)(4)
    Protected Function ResolveSheetTable(ByVal xSheet As XmlElement) As XmlElement
        SyncLock TableSheetMap
            If TableSheetMap.ContainsKey(xSheet) Then Return TableSheetMap(xSheet)
            Dim tbls As XmlElement = TryCast(xSheet.SelectSingleNode("ss:Table", nsMgr), XmlElement)
            ' A sheet without a Table cannot be addressed, so this is treated as a hard error
            ' rather than creating one.
            If tbls Is Nothing Then Throw New ApplicationException("Unable to find the table for this sheet")
            TableSheetMap.Add(xSheet, tbls)
            Return tbls
        End SyncLock
    End Function
    ''' <summary>
    ''' Row numbers are 1-based and count Row elements by position; any ss:Index attribute on a row
    ''' is not consulted.
    ''' </summary>
    Protected Function ResolveSheetRow(ByVal xTable As XmlElement, ByVal rowID As Integer) As XmlElement
        Dim xrows As XmlNodeList = xTable.SelectNodes("ss:Row", nsMgr)

        'Add required rows down to the requested one
        If xrows.Count < rowID Then
            Dim start As Integer = xrows.Count
            For i As Integer = start To rowID - 1
                xTable.AppendChild(docXML.CreateElement("", "Row", nsMgr.LookupNamespace("ss")))
            Next
            xrows = xTable.SelectNodes("ss:Row", nsMgr)
            SetRowsInTable(xTable, rowID)
        End If

        'Find the requested row
        Return TryCast(xrows(rowID - 1), XmlElement)
    End Function
    ''' <summary>
    ''' Default indexed property, so obj(sheet, col) reads or writes a column's hidden flag; reading
    ''' also creates the column if it is missing.
    ''' </summary>
    Default Public Property ColumnHidden(ByVal xsheet As XmlElement, ByVal colID As Integer) As Boolean
        Get
            Dim xCol As XmlElement = ResolveSheetColumn(ResolveSheetTable(xsheet), colID)
            ' A missing or non-numeric Hidden attribute counts as 0, i.e. visible.
            Return AggressiveGetAttribute(xCol, "Hidden", "ss", 0) = 1
        End Get
        Set(ByVal value As Boolean)
            Dim xCol As XmlElement = ResolveSheetColumn(ResolveSheetTable(xsheet), colID)
            ' A column whose Width is missing (GetColumnWidth gives -1) or under 20 gets width 49
            ' before the flag is written.
            If GetColumnWidth(xCol) < 20.0 Then SetColumnWidth(xCol, 49)
            xCol.SetAttribute("Hidden", nsMgr.LookupNamespace("ss"), If(value, "1", "0"))
        End Set
    End Property
    ''' <summary>
    ''' Hidden state is kept as a Visible child of the sheet's WorksheetOptions whose text is
    ''' "SheetHidden"; its absence means visible.
    ''' </summary>
    Public Property SheetHidden(ByVal xSheet As XmlElement) As Boolean
        Get
            Dim options As XmlElement = FindChildNodeByName(xSheet, "WorksheetOptions")
            If options Is Nothing Then Return False
            Dim xCell As XmlElement = FindChildNodeByName(options, "Visible")
            If xCell Is Nothing Then Return False
            Return (String.Compare(xCell.InnerText, "SheetHidden", True) = 0)
        End Get
        Set(ByVal Value As Boolean)
            ' The setter takes the sheet's last child as the options element, unlike the getter,
            ' which searches for WorksheetOptions by name.
            Dim options As XmlElement = DirectCast(xSheet.LastChild, XmlElement)
            If options Is Nothing Then Exit Property
            Dim xCell As XmlElement = FindChildNodeByName(options, "Visible")
            If xCell Is Nothing Then
                ' Only creates the Visible node when hiding; when it already exists and hiding is
                ' requested, it is left untouched.
                If Value Then
                    ' The new node uses the options element's own namespace and is put first among
                    ' its children.
                    xCell = DirectCast(options.InsertBefore(docXML.CreateElement("", "Visible", options.NamespaceURI), options.FirstChild), XmlElement)
                    xCell.InnerText = "SheetHidden"
                End If
            ElseIf Value = False Then
                options.RemoveChild(xCell)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Goes through GetCell, so even this read creates the row and cell if they do not exist yet.
    ''' </summary>
    Public Overridable ReadOnly Property CellHasValue(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colid As Integer) As Boolean
        Get
            Dim xCell As XmlElement = GetCell(xSheet, rowID, colid)
            ' Passing False means a cell without a Data child reports no value instead of gaining
            ' an empty Data node.
            Dim xData As XmlElement = ResolveCellDataNode(xCell, False)
            If xData Is Nothing Then Return False
            Return xData.InnerText.Length > 0
        End Get
    End Property
    ''' <summary>
    ''' Reads also create the row and cell through GetCell; a cell without Data reads as
    ''' String.Empty.
    ''' </summary>
    Public Overridable Property CellValue(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colid As Integer) As String
        Get
            Dim xCell As XmlElement = GetCell(xSheet, rowID, colid)
            Dim xData As XmlElement = ResolveCellDataNode(xCell, False)
            If xData Is Nothing Then Return String.Empty
            Return xData.InnerText
        End Get
        Set(ByVal value As String)
            Dim xCell As XmlElement = GetCell(xSheet, rowID, colid)
            ' A Data node is created only for a non-Nothing value. Setting Nothing removes an
            ' existing Data node and leaves the cell element in place.
            Dim xData As XmlElement = ResolveCellDataNode(xCell, value IsNot Nothing)
            If xData Is Nothing Then Exit Property
            If value Is Nothing Then
                xCell.RemoveChild(xData)
                Exit Property
            End If
            ' Only the text changes; the Data node's existing ss:Type is kept, unlike SetCell,
            ' which rewrites it.
            xData.InnerText = value
        End Set
    End Property
    ''' <summary>
    ''' Finds or creates the cell for a 1-based column within a row, following the format's rule
    ''' that a cell without ss:Index sits one past the previous cell.
    ''' </summary>
    Protected Function ResolveSheetCell(ByVal xRow As XmlElement, ByVal colID As Integer) As XmlElement
        Dim xCell As XmlElement
        Dim xCells As XmlNodeList

        ' An explicit ss:Index match is the fast path; otherwise the row is walked to compute each
        ' cell's implied position.
        xCell = TryCast(xRow.SelectSingleNode("ss:Cell[@ss:Index='" & colID.ToString & "']", nsMgr), XmlElement)
        If Not xCell Is Nothing Then Return xCell

        xCells = xRow.SelectNodes("ss:Cell", nsMgr)
        Dim keyCell As Integer = 0
        Dim keyRaw As Integer
        For Each xCell In xCells
            keyRaw = keyCell + 1
            ' The default passed in is the implied position, so keyCell equals keyRaw exactly when
            ' the cell has no usable Index of its own.
            keyCell = AggressiveGetAttribute(xCell, "Index", "ss", keyRaw)
            ' For an unindexed cell, a NamedCell child whose named range resolves to a column
            ' number overrides the implied position.
            If keyCell = keyRaw Then
                Dim rangeName As String = ResolveCellName(xCell)
                If rangeName.Length > 0 Then
                    Dim tstRange As Integer = GetSheetColumnForRange(rangeName)
                    If tstRange > 0 Then keyCell = tstRange
                End If
            End If
            If keyCell = colID Then Return xCell
            ' Cells are kept in column order. Example: cells at 1 and 4 with colID 3 – the walk
            ' reaches 4, which is past 3, so a new cell with Index 3 is inserted before it.
            If keyCell > colID Then
                Dim ncell As XmlElement = docXML.CreateElement("", "Cell", nsMgr.LookupNamespace("ss"))
                ncell.SetAttribute("Index", nsMgr.LookupNamespace("ss"), colID.ToString)
                xRow.InsertBefore(ncell, xCell)
                Return ncell
            End If
        Next

        ' The requested column is past every existing cell, so the new cell is appended and the
        ' table's ExpandedColumnCount is raised if needed.
        xCell = DirectCast(xRow.AppendChild(docXML.CreateElement("", "Cell", nsMgr.LookupNamespace("ss"))), XmlElement)
        xCell.SetAttribute("Index", nsMgr.LookupNamespace("ss"), colID.ToString)
        SetColumnsInTable(TryCast(xRow.ParentNode, XmlElement), colID)
        Return xCell
    End Function

    ''' <summary>
    ''' Finds or creates the Column element for a 1-based column. Spans are expanded into individual
    ''' columns so that each one can carry its own attributes.
    ''' </summary>
    Protected Function ResolveSheetColumn(ByVal xTable As XmlElement, ByVal colID As Integer) As XmlElement
        Dim xCol As XmlElement
        Dim xCols As XmlNodeList

        xCol = TryCast(xTable.SelectSingleNode("ss:Column[@ss:Index='" & colID.ToString & "']", nsMgr), XmlElement)
        If Not xCol Is Nothing Then Return xCol

        Dim priorCell As XmlElement = Nothing
        Dim priorKey As Integer = 0
        Dim spanSize As Integer
        Dim keyCell As Integer = 0
        xCols = xTable.SelectNodes("ss:Column", nsMgr)
        For Each xCol In xCols
            ' spanSize is still 0 on the first pass, so an unindexed first column is column 1.
            ' Example: an unindexed column after Index 2 with Span 3 counts as 2 + 3 + 1 = 6.
            keyCell = AggressiveGetAttribute(xCol, "Index", "ss", keyCell + spanSize + 1) 'Because failing to find an Index node implies that this column was simply being appended to the table (hence all will fill to this one)
            spanSize = AggressiveGetAttribute(xCol, "Span", "ss", 0)
            ' The requested column falls inside this column's span, so the span is replaced by
            ' explicit columns and the lookup restarts on the rewritten table.
            If spanSize > 0 AndAlso (keyCell + spanSize >= colID) Then
                FillColumns(xTable, xCol, keyCell, spanSize)
                Return ResolveSheetColumn(xTable, colID)
            ElseIf keyCell = colID Then
                ' Writing the Index makes the implied position explicit, so the next lookup hits
                ' the XPath fast path.
                xCol.SetAttribute("Index", nsMgr.LookupNamespace("ss"), colID.ToString)
                Return xCol
            ElseIf keyCell > colID Then
                ' The requested column precedes the first column element, so a copy of that
                ' element's attributes is inserted in front of it, without Span or Hidden.
                If priorCell Is Nothing Then
                    Dim ncol As XmlElement = DirectCast(xCol.CloneNode(False), XmlElement)
                    If ncol.HasAttribute("Span", nsMgr.LookupNamespace("ss")) Then ncol.RemoveAttribute("Span", nsMgr.LookupNamespace("ss"))
                    ncol.SetAttribute("Index", nsMgr.LookupNamespace("ss"), colID.ToString)
                    ncol.RemoveAttribute("Hidden", nsMgr.LookupNamespace("ss"))
                    xTable.InsertBefore(ncol, xCol)
                    Return ncol
                Else
                    ' Example: columns at 1 and 5 with colID 3 – stepping back to column 1 lets
                    ' FillColumns add columns 2 and 3 after it.
                    xCol = priorCell
                    keyCell = priorKey
                    Exit For
                End If
            End If
            priorCell = xCol
            priorKey = keyCell
        Next

        ' Fills from the reference column up to colID, and the last clone, which is the requested
        ' column, is returned. Example: refIndex 1 and colID 3 add columns 2 and 3.
        xCol = FillColumns(xTable, xCol, keyCell, colID - keyCell)
        ' Clones inherit the reference column's attributes, including Hidden, so the new column is
        ' forced visible.
        xCol.RemoveAttribute("Hidden", nsMgr.LookupNamespace("ss"))
        SetColumnsInTable(xTable, colID)
        Return xCol
    End Function
    ''' <summary>
    ''' Reads an integer attribute in the given prefix's namespace, trying the prefixed name as a
    ''' second form. It returns defaultValue when the attribute is absent or not numeric.
    ''' </summary>
    Private Function AggressiveGetAttribute(ByVal fromNode As XmlElement, ByVal attrName As String, ByVal ns As String, ByVal defaultValue As Integer) As Integer
        Dim ns2 As String = nsMgr.LookupNamespace(ns)
        Dim value As String
        If Not fromNode.HasAttribute(attrName, ns2) Then
            attrName = ns & ":" & attrName
            If Not fromNode.HasAttribute(attrName, ns2) Then Return defaultValue
        End If
        value = fromNode.GetAttribute(attrName, ns2)
        If value Is Nothing OrElse Not IsNumeric(value) Then
            Return defaultValue
        Else
            Return CType(value, Integer)
        End If
    End Function
    ''' <summary>
    ''' Example: refIndex 4 and columnsToAdd 2 insert clones with Index 5 and 6 after the reference,
    ''' in order, and return the one with Index 6.
    ''' </summary>
    Private Function FillColumns(ByVal xTable As XmlElement, ByVal refColumn As XmlElement, ByVal refIndex As Integer, ByVal columnsToAdd As Integer) As XmlElement
        'This actually manipulates the xml structure to make the current column the correct one at the correct index, just an empty one!

        'Ensure that the reference has the proper index without the span...
        If refColumn.HasAttribute("Span", nsMgr.LookupNamespace("ss")) Then refColumn.RemoveAttribute("Span", nsMgr.LookupNamespace("ss"))

        'Now we need to ensure that all columns from refIndex to refIndex + columnsToAdd exist in either the prior form or as new columns
        Dim tmpCol As XmlElement
        For newIndex As Integer = refIndex + 1 To refIndex + columnsToAdd
            ' A shallow clone copies only attributes such as Width and StyleID, so each new column
            ' looks like the reference.
            tmpCol = DirectCast(refColumn.CloneNode(False), XmlElement)
            tmpCol.SetAttribute("Index", nsMgr.LookupNamespace("ss"), newIndex.ToString)
            ' Each clone becomes the next reference, so clones land in ascending order after the
            ' original.
            refColumn = DirectCast(xTable.InsertAfter(tmpCol, refColumn), XmlElement)
        Next newIndex
        Return refColumn
    End Function

#End Region

    ''' <summary>
    ''' Deep-clones the last worksheet, including its cells, options and names, and appends it after
    ''' the others. Example: with 2 sheets the copy is named "Sheet3".
    ''' </summary>
    Public Function AddWorksheet() As XmlElement
        Dim nodes As XmlNodeList = docXML.SelectNodes("//ss:Worksheet", nsMgr)
        Dim baseSheet As XmlElement = TryCast(nodes(nodes.Count - 1), XmlElement)
        Dim newSheet As XmlElement = TryCast(baseSheet.CloneNode(True), XmlElement)
        SetWorksheetName(newSheet, String.Format("Sheet{0}", nodes.Count + 1))
        baseSheet.ParentNode.AppendChild(newSheet)
        Return newSheet
    End Function
    ''' <summary>
    ''' XmlElement.RemoveAll also strips the Table's attributes, so row and column counts are
    ''' cleared along with the content.
    ''' </summary>
    Public Sub ClearWorksheet(ByVal xSheet As XmlElement)
        Dim extTable As XmlElement = ResolveSheetTable(xSheet)
        extTable.RemoveAll()
        'Make sure we have one column element
        With DirectCast(extTable.AppendChild(docXML.CreateElement("", "Column", nsMgr.LookupNamespace("ss"))), XmlElement)
            .SetAttribute("AutoFitWidth", nsMgr.LookupNamespace("ss"), "1")
        End With
    End Sub
    Public Function GetWorksheet(ByVal sheetName As String) As XmlElement
        ' Matches on the ss:Name attribute across the whole document and returns Nothing when no
        ' sheet has that name.
        Return TryCast(docXML.SelectSingleNode("//ss:Worksheet[@ss:Name='" & sheetName & "']", nsMgr), XmlElement)
    End Function
    ''' <summary>
    ''' Before the formula is set, a cell without children gets a String Data placeholder of "ref",
    ''' so the cell has a Data element for the formula.
    ''' </summary>
    Public Sub SetCellFormula(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colID As Integer, ByVal rawExpression As String)
        Dim xCell As XmlElement = GetCell(xSheet, rowID, colID)
        If xCell.FirstChild Is Nothing Then SetCell(xCell, "ref", XLWBCellTypes.String)
        SetCellFormula(xCell, rawExpression)
    End Sub
    ''' <summary>
    ''' The formula is stored as the cell's ss:Formula attribute; cell contents are not changed.
    ''' </summary>
    Public Sub SetCellFormula(ByVal theCell As XmlElement, ByVal rawExpression As String)
        theCell.SetAttribute("Formula", nsMgr.LookupNamespace("ss"), rawExpression)
    End Sub
    Public Function GetCellFormula(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colID As Integer) As String
        Dim xCell As XmlElement = GetCell(xSheet, rowID, colID)
        Return GetCellFormula(xCell)
    End Function
    ''' <summary>
    ''' An absent attribute gives an empty string from XmlElement.GetAttribute, so callers never
    ''' receive Nothing.
    ''' </summary>
    Public Function GetCellFormula(ByVal theCell As XmlElement) As String
        Dim ret As String = theCell.GetAttribute("Formula", nsMgr.LookupNamespace("ss"))
        If ret Is Nothing Then ret = String.Empty
        Return ret

    End Function
    ''' <summary>
    ''' Each call appends a new Comment element, so repeated calls leave several comments on the
    ''' cell.
    ''' </summary>
    Public Sub SetCellComment(ByVal theCell As XmlElement, ByVal theAuthor As String, ByVal theComment As String)
        Dim newComment As XmlElement = TryCast(theCell.AppendChild(docXML.CreateElement("", "Comment", nsMgr.LookupNamespace("ss"))), XmlElement)
        newComment.SetAttribute("Author", nsMgr.LookupNamespace("ss"), theAuthor)
        Dim newData As XmlElement = TryCast(newComment.AppendChild(docXML.CreateElement("", "Data", nsMgr.LookupNamespace("ss"))), XmlElement)
        newData.InnerText = theComment
    End Sub
    ''' <summary>
    ''' Resolving row and cell creates anything missing, so a call may grow the table and its row
    ''' and column counts.
    ''' </summary>
    Public Function GetCell(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colID As Integer) As XmlElement
        Dim xTable As XmlElement = ResolveSheetTable(xSheet)
        Dim xRow As XmlElement = ResolveSheetRow(xTable, rowID)
        Return ResolveSheetCell(xRow, colID)
    End Function
    Public Function SetCell(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colID As Integer, ByVal cellValue As Decimal) As XmlElement
        ' Invariant culture keeps the decimal point as "." whatever the thread's culture.
        Return SetCell(xSheet, rowID, colID, cellValue.ToString(System.Globalization.CultureInfo.InvariantCulture), XLWBCellTypes.Number)
    End Function
    ''' <summary>
    ''' Passes the date as formatted text with the DateTime cell type; SetCell then applies the Date
    ''' style.
    ''' </summary>
    Public Function SetCell(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colID As Integer, ByVal cellValue As Date) As XmlElement
        Return SetCell(xSheet, rowID, colID, cellValue.ToString("yyyy-MM-ddTHH:mm:sss"), XLWBCellTypes.DateTime)
    End Function
    Public Function SetCell(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal colID As Integer, ByVal cellValue As String, ByVal cellType As XLWBCellTypes) As XmlElement
        Dim xCell As XmlElement = GetCell(xSheet, rowID, colID)
        SetCell(xCell, cellValue, cellType)
        Return xCell
    End Function

    ''' <summary>
    ''' Returns the cell's ss:Data child, appending an empty one only when createIfMissing is True;
    ''' otherwise it may return Nothing.
    ''' </summary>
    Protected Function ResolveCellDataNode(ByVal theCell As XmlElement, ByVal createIfMissing As Boolean) As XmlElement
        Dim xData As XmlElement = CType(theCell.SelectSingleNode("ss:Data", nsMgr), XmlElement)
        If xData Is Nothing Then
            If createIfMissing Then xData = TryCast(theCell.AppendChild(docXML.CreateElement("", "Data", nsMgr.LookupNamespace("ss"))), XmlElement)
        End If
        Return xData
    End Function

    Protected Function ResolveCellName(ByVal theCell As XmlElement) As String
        Dim xName As XmlElement = CType(theCell.SelectSingleNode("ss:NamedCell", nsMgr), XmlElement)
        If xName Is Nothing Then Return String.Empty
        ' Returns the first attribute's value of the NamedCell child, which is how
        ' ResolveSheetCell gets a range name.
        Return xName.Attributes(0).Value
    End Function
    Public Sub SetCell(ByVal theCell As XmlElement, ByVal cellValue As String, ByVal cellType As XLWBCellTypes)
        ' A Nothing value removes any existing Data node and leaves the rest of the cell, such as
        ' its style and formula, as it was.
        Dim xData As XmlElement = ResolveCellDataNode(theCell, cellValue IsNot Nothing)
        If cellValue Is Nothing Then
            If Not xData Is Nothing Then theCell.RemoveChild(xData)
            Return
        End If

        Select Case cellType
            Case XLWBCellTypes.DateTime
                ' Date cells also get the Date style. A value of "0", as written by
                ' CellFormatForDataColumn, is replaced by "1900-01-01".
                ApplyStyle(theCell, XLWBStyles.Date)
                If cellValue = "0" Then cellValue = "1900-01-01"

        End Select

        xData.InnerText = cellValue
        ' All Data attributes are cleared, so ss:Type is the only one left. It is the enum member
        ' name, e.g. "Number" or "String".
        xData.RemoveAllAttributes()
        xData.SetAttribute("Type", nsMgr.LookupNamespace("ss"), cellType.ToString)
    End Sub
    ''' <summary>
    ''' Cached Names element, found on first use by DefineNamedRange or NamedRangeRefersTo.
    ''' </summary>
    Private NameCollection As XmlElement
    Public Sub DefineNamedRange(ByVal rangeName As String, ByVal refersTo As String)
        If NameCollection Is Nothing Then
            NameCollection = TryCast(docXML.SelectSingleNode("//ss:Names", nsMgr), XmlElement)
            If NameCollection Is Nothing Then Throw New ApplicationException("Named Range root missing")
        End If
        ' Adds the NamedRange on first definition and otherwise overwrites its RefersTo, then
        ' updates the cache so later lookups see the new value.
        Dim thisname As XmlElement = TryCast(NameCollection.SelectSingleNode("//ss:NamedRange[@ss:Name='" & rangeName & "']", nsMgr), XmlElement)
        If thisname Is Nothing Then
            thisname = TryCast(NameCollection.AppendChild(docXML.CreateElement("", "NamedRange", nsMgr.LookupNamespace("ss"))), XmlElement)
            thisname.SetAttribute("Name", nsMgr.LookupNamespace("ss"), rangeName)
        End If
        thisname.SetAttribute("RefersTo", nsMgr.LookupNamespace("ss"), refersTo)
        SyncLock NamedRangeCache
            If Not NamedRangeCache.ContainsKey(rangeName) Then
                NamedRangeCache.Add(rangeName, refersTo)
            Else
                NamedRangeCache(rangeName) = refersTo
            End If
        End SyncLock
    End Sub
    ''' <summary>
    ''' Case-insensitive map from range name to RefersTo text. It shadows the XML so repeated column
    ''' lookups skip XPath.
    ''' </summary>
    Private NamedRangeCache As New StringDictionary
    Public Function NamedRangeRefersTo(ByVal rangeName As String) As String
        If NameCollection Is Nothing Then
            NameCollection = TryCast(docXML.SelectSingleNode("//ss:Names", nsMgr), XmlElement)
            If NameCollection Is Nothing Then Throw New ApplicationException("Named Range root missing")
        End If

        ' A name missing from the document is cached as an empty string, and stays that way until
        ' DefineNamedRange sets it.
        If Not NamedRangeCache.ContainsKey(rangeName) Then
            Dim theSource As XmlElement = TryCast(NameCollection.SelectSingleNode("//ss:NamedRange[@ss:Name='" & rangeName & "']", nsMgr), XmlElement)
            SyncLock NamedRangeCache
                If theSource Is Nothing Then
                    NamedRangeCache.Add(rangeName, String.Empty)
                Else
                    NamedRangeCache.Add(rangeName, theSource.GetAttribute("RefersTo", nsMgr.LookupNamespace("ss")))
                End If
            End SyncLock
        End If

        Return NamedRangeCache(rangeName)
    End Function
    ''' <summary>
    ''' Same as the full overload with includeChildren 0, so child relations are ignored.
    ''' </summary>
    Public Function TableIntoSheet(ByVal sourceTable As DataTable, ByVal targetSheet As XmlElement, ByVal namePrefix As String, ByVal rowFilter As String, ByVal rowSort As String) As Integer
        Return TableIntoSheet(sourceTable, targetSheet, namePrefix, rowFilter, rowSort, 0)
    End Function
    Public Function TableIntoSheet(ByVal sourceTable As DataTable, ByVal targetSheet As XmlElement, ByVal namePrefix As String, ByVal rowFilter As String, ByVal rowSort As String, ByVal includeChildren As Integer) As Integer
        ' Starting at 1 means columns without an explicit mapping begin at sheet column 2.
        Dim curCol As Integer = 1
        Dim ColumnMap As New Dictionary(Of DataColumn, Integer)
        PlaceDataColumnsAcrossSheet(sourceTable, targetSheet, namePrefix, includeChildren, curCol, ColumnMap)

        ' Row 1 holds the captions written by PlaceDataColumnsAcrossSheet and gets the bold header
        ' style.
        ApplyRowStyle(targetSheet, 1, XLWBStyles.BoldCenteredHeader)

        Dim curRow As Integer = 1
        ' Rows are selected and sorted with DataTable.Select; data starts at row 2 because the
        ' counter is advanced before each row is written.
        RowDataValuesIntoSheetCells(sourceTable.Select(rowFilter, rowSort), targetSheet, includeChildren, curRow, ColumnMap)
        ' Returns the number of top-level rows written; child rows share their parent's sheet row
        ' and do not advance the counter.
        Return curRow - 1
    End Function

    ''' <summary>
    ''' rowNum is shared by reference with the caller and advances once per row. Only columns
    ''' present in ColumnMap are written.
    ''' </summary>
    Protected Sub RowDataValuesIntoSheetCells(ByVal rows() As DataRow, ByVal targetSheet As XmlElement, ByVal includeChildren As Integer, ByRef rowNum As Integer, ByVal ColumnMap As Dictionary(Of DataColumn, Integer))
        If rows.Length = 0 Then Exit Sub

        Dim ssCol As Integer
        Dim sCellType As XLWBCellTypes
        Dim sNoData As Object
        Dim oValue As Object
        Dim xCell As XmlElement
        Dim evtArgs As XLWBTableCellEventArgs
        Dim orTable As DataTable = rows(0).Table

        For Each orRow As DataRow In rows
            rowNum += 1

            For Each dCol As DataColumn In orTable.Columns
                If ColumnMap.ContainsKey(dCol) Then
                    ssCol = ColumnMap(dCol)
                    ' The cell type comes from the DataColumn's type; Decimal and Integer give
                    ' Number, DateTime gives DateTime, anything else gives String.
                    sCellType = DataColumnToSheetCellType(dCol)
                    sNoData = String.Empty
                    oValue = orRow.Item(dCol)

                    'Added code to support date/datetime columns
                    If sCellType = XLWBCellTypes.DateTime AndAlso Not Convert.IsDBNull(oValue) Then
                        xCell = SetCell(targetSheet, rowNum, ssCol, CType(oValue, Date))
                    Else
                        Select Case sCellType
                            Case XLWBCellTypes.Number
                                ' For numeric columns the substitute handed to ColumnValueString
                                ' becomes Decimal 0 instead of an empty string, and Decimal values
                                ' are pre-formatted in invariant culture.
                                sNoData = New Decimal(0)
                                If TypeOf oValue Is Decimal Then oValue = CDec(oValue).ToString(System.Globalization.CultureInfo.InvariantCulture)
                            Case XLWBCellTypes.DateTime
                                sCellType = XLWBCellTypes.String
                        End Select

                        xCell = SetCell(targetSheet, rowNum, ssCol, DataAccessLayerBase.ColumnValueString(oValue, sNoData), sCellType)
                    End If


                    ' The event fires after every written cell, carrying the cell element, the
                    ' DataColumn and its sheet position, so handlers can restyle or annotate it.
                    evtArgs = New XLWBTableCellEventArgs(xCell, dCol)
                    evtArgs.SheetColumnID = ssCol
                    evtArgs.SheetRowID = rowNum
                    RaiseEvent DataValuePlacedIntoCell(Me, evtArgs)
                End If
            Next

            If (includeChildren > 0) Then
                If orTable.ChildRelations.Count > 0 Then
                    For Each dRel As DataRelation In orTable.ChildRelations
                        Dim orSubRows() As DataRow = orRow.GetChildRows(dRel)
                        ' Only relations where the row has exactly one child are written. Passing
                        ' the expression rowNum - 1 gives the recursive call a copy, so that child
                        ' row fills the parent's sheet row and the outer counter stays put.
                        If orSubRows.Length = 1 Then RowDataValuesIntoSheetCells(orSubRows, targetSheet, includeChildren - 1, rowNum - 1, ColumnMap)
                    Next
                End If
            End If
        Next
    End Sub

    Public Event MapDataColumnToSheetColumn(ByVal sender As Object, ByVal e As XLWBTableCellEventArgs)
    Public Event DataValuePlacedIntoCell(ByVal sender As Object, ByVal e As XLWBTableCellEventArgs)

    ''' <summary>
    ''' Writes each column's caption into row 1 and records its sheet column in MapInto.
    ''' targetColumnOffset, passed by reference, tracks the highest sheet column used so child
    ''' tables continue to the right.
    ''' </summary>
    Protected Sub PlaceDataColumnsAcrossSheet(ByVal forTable As DataTable, ByVal targetSheet As XmlElement, ByVal namePrefix As String, ByVal includeChildren As Integer, ByRef targetColumnOffset As Integer, ByVal MapInto As Dictionary(Of DataColumn, Integer))
        Dim ssCol As Integer
        Dim evtArgs As XLWBTableCellEventArgs
        Dim sheetName As String = GetWorksheetName(targetSheet)
        Dim curRowNumber As Integer = 1

        For Each dCol As DataColumn In forTable.Columns
            ' Binary columns are skipped entirely, so they get no header, mapping or named range.
            If dCol.DataType Is GetType(Byte()) Then Continue For
            evtArgs = New XLWBTableCellEventArgs(Nothing, dCol)
            RaiseEvent MapDataColumnToSheetColumn(Me, evtArgs)
            ' A handler can assign an explicit sheet column, cancel the column, or leave both
            ' alone to take the next free column.
            If evtArgs.SheetColumnID > 0 Then
                ssCol = evtArgs.SheetColumnID
                If ssCol > targetColumnOffset Then targetColumnOffset = ssCol
            ElseIf evtArgs.Cancel Then
                ssCol = -1
            Else
                targetColumnOffset += 1
                ssCol = targetColumnOffset
            End If

            If ssCol > 0 Then
                SetCell(targetSheet, curRowNumber, ssCol, dCol.Caption, XLWBCellTypes.String)
                MapInto.Add(dCol, ssCol)

                'Placed the global name assignment INSIDE of the found column requirement such that it does not error when no content is available
                DefineNamedRange(ColumnRangeName(namePrefix, forTable.TableName, dCol.ColumnName), String.Format("={0}!C{1}", sheetName, ssCol))

                ' When requested, the next sheet column also gets the caption and a named range
                ' whose column name carries a "_dv" suffix; it is not added to MapInto.
                If evtArgs.GenerateDVColumn Then
                    ssCol += 1
                    If ssCol > targetColumnOffset Then targetColumnOffset = ssCol
                    SetCell(targetSheet, curRowNumber, ssCol, dCol.Caption, XLWBCellTypes.String)
                    DefineNamedRange(ColumnRangeName(namePrefix, forTable.TableName, dCol.ColumnName & "_dv"), String.Format("={0}!C{1}", sheetName, ssCol))
                End If

            End If
        Next

        ' Child tables are laid out with one less level of depth, sharing the same offset and map
        ' as the parent table.
        If includeChildren > 0 AndAlso forTable.ChildRelations.Count > 0 Then
            For Each dRel As DataRelation In forTable.ChildRelations
                PlaceDataColumnsAcrossSheet(dRel.ChildTable, targetSheet, namePrefix, includeChildren - 1, targetColumnOffset, MapInto)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Returns the sheet column number stored in a column named range, or -1.
    ''' </summary>
    Public Function GetSheetColumnForRange(ByVal columnNameRange As String) As Integer
        Dim keyName As String = NamedRangeRefersTo(columnNameRange)
        ' keyName is passed to GetToken with "!"; the value is then expected as "C" followed by
        ' digits, as written by PlaceDataColumnsAcrossSheet, and anything else yields -1.
        UtilityToolkit.Strings.GetToken(keyName, "!")

        If keyName.StartsWith("C") Then
            keyName = keyName.Substring(1)
            If IsNumeric(keyName) Then Return CType(keyName, Integer)
        End If

        Return -1

    End Function
    Public Shared Function ColumnRangeName(ByVal namePrefix As String, ByVal dCol As DataColumn) As String
        Return ColumnRangeName(namePrefix, dCol.Table.TableName, dCol.ColumnName)
    End Function
    Public Shared Function ColumnRangeName(ByVal namePrefix As String, ByVal tableName As String, ByVal columnName As String) As String
        ' Spaces are removed from the prefix only. Example: prefix "My Sheet", table "Orders",
        ' column "Total" gives "MySheet_Orders_Total".
        Return String.Format("{2}_{0}_{1}", tableName, columnName, namePrefix.Replace(" ", String.Empty))
    End Function
    Public Function DataColumnAbsoluteSheetFormula(ByVal sourceTable As DataTable, ByVal rawSheetName As String, ByVal columnName As String) As String
        ' The sheet name serves as the range-name prefix, so this finds columns only when
        ' TableIntoSheet was called with that same prefix.
        Dim dColID As Integer = GetSheetColumnForRange(ColumnRangeName(rawSheetName, sourceTable.TableName, columnName))
        If dColID < 0 Then Return String.Empty 'Column is not available in the current data column, table or set from which it is sourced
        Return DataColumnAbsoluteSheetFormula(rawSheetName, dColID)
    End Function

    Public Function DataColumnAbsoluteSheetFormula(ByVal rawSheetName As String, ByVal refColumnID As Integer) As String
        ' Builds an R1C1 reference to the same row in a fixed column. Example: "Data" and 4 give
        ' "=Data!RC4".
        Return String.Format("={1}!RC{0}", refColumnID, rawSheetName)
    End Function
    ''' <summary>
    ''' Prepares a template cell for a DataColumn by writing "0" with the column's cell type, then
    ''' choosing a style and width from its data type.
    ''' </summary>
    Public Sub CellFormatForDataColumn(ByVal targetSheet As XmlElement, ByVal theCell As XmlElement, ByVal tableColumn As DataColumn, ByVal sheetColumnID As Integer, ByVal style As XLWBStyles)
        'Set the sheet type and style our cell and set column widths
        SetCell(theCell, "0", DataColumnToSheetCellType(tableColumn))

        Dim columnWidth As Integer = 0

        With tableColumn
            ' A Percent style takes precedence over the type checks. For Decimal, style 0 means
            ' none was given, so Currency is the default; DateTime always uses the Date style.
            If style = XLWBStyles.Percent Then
                columnWidth = 60
            ElseIf .DataType Is GetType(Decimal) Then
                If style = 0 Then style = XLWBStyles.Currency
                columnWidth = 70
            ElseIf .DataType Is GetType(System.DateTime) Then
                style = XLWBStyles.Date
                columnWidth = 80
            ' String, Double and Guid columns keep their style and leave the column width
            ' unchanged.
            ElseIf .DataType Is GetType(String) OrElse .DataType Is GetType(Double) OrElse .DataType Is GetType(Guid) Then
            ElseIf .DataType Is GetType(Short) Then
                columnWidth = 50
            ElseIf .DataType Is GetType(Boolean) Then
                columnWidth = 45
            Else
                ' Unlisted types get no width and only a trace message.
                System.Diagnostics.Trace.WriteLine(String.Format("{0}: {1} Grid column type - {2} ", Now.ToLongTimeString, System.Reflection.MethodBase.GetCurrentMethod.Name, .DataType.ToString))
            End If

            ' The style goes on the cell and the width on the sheet column; a width of 0 means no
            ' width is written.
            If style <> 0 Then ApplyStyle(theCell, style)

            If columnWidth > 0 Then SetColumnWidth(targetSheet, sheetColumnID, columnWidth)

        End With
    End Sub
    Public Function DataColumnToSheetCellType(ByVal forDataColumn As DataColumn) As XLWBCellTypes
        Dim cellType As XLWBCellTypes = XLWBCellTypes.String
        With forDataColumn
            If .DataType Is GetType(Decimal) Then
                cellType = XLWBCellTypes.Number
            ElseIf .DataType Is GetType(Integer) Then
                cellType = XLWBCellTypes.Number
            ElseIf .DataType Is GetType(System.DateTime) Then
                cellType = XLWBCellTypes.DateTime
            End If
        End With
        Return cellType
    End Function
    ''' <summary>
    ''' Appends deep copies of the row at the end of the table, not next to the source row, and
    ''' raises ExpandedRowCount by the number of copies.
    ''' </summary>
    Public Sub BlockCopyRow(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal copies As Integer)
        Dim extTable As XmlElement = ResolveSheetTable(xSheet)
        Dim xRow As XmlElement = ResolveSheetRow(extTable, rowID)

        'Ok we have the row to copy, so just copy it the requested number of times, placing each one at the end of the collection
        For kk As Integer = 1 To copies
            ' Each pass clones the previous clone, which has the same content as the original row.
            xRow = TryCast(xRow.CloneNode(True), XmlElement)
            extTable.AppendChild(xRow)
        Next kk
        IncreaseRowsinTable(extTable, copies)
    End Sub
    Public Sub ApplyStyle(ByVal thePlace As XmlElement, ByVal theStyle As XLWBStyles)
        ' Uses the same "s" plus member-name ID that AssureStyles guarantees exists in the
        ' document.
        ApplyStyle(thePlace, "s" & theStyle.ToString)
    End Sub
    Public Sub ApplyStyle(ByVal thePlace As XmlElement, ByVal styleName As String)
        thePlace.SetAttribute("StyleID", nsMgr.LookupNamespace("ss"), styleName)
    End Sub
    ''' <summary>
    ''' Resolving the row creates it if needed, then its StyleID is set.
    ''' </summary>
    Public Sub ApplyRowStyle(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal styleName As XLWBStyles)
        Dim extTable As XmlElement = ResolveSheetTable(xSheet)
        Dim xRow As XmlElement = ResolveSheetRow(extTable, rowID)
        ApplyStyle(xRow, styleName)
    End Sub
    ''' <summary>
    ''' Resolving the column may split spans or create the column before the style is set.
    ''' </summary>
    Public Sub ApplyColumnStyle(ByVal xSheet As XmlElement, ByVal colID As Integer, ByVal theStyle As XLWBStyles)
        Dim xCol As XmlElement = ResolveSheetColumn(ResolveSheetTable(xSheet), colID)
        ApplyStyle(xCol, theStyle)
    End Sub

    Public Sub SetWorksheetName(ByVal xSheet As XmlElement, ByVal newName As String)
        xSheet.SetAttribute("Name", nsMgr.LookupNamespace("ss"), newName)
    End Sub
    Public Function GetWorksheetName(ByVal xSheet As XmlElement) As String
        ' Reads by qualified name, which matches the "ss:Name" attribute written by
        ' SetWorksheetName and present in the template.
        Return xSheet.GetAttribute("ss:Name")
    End Function
    ''' <summary>
    ''' Marks exactly one worksheet as selected and writes its zero-based position to ActiveSheet.
    ''' Example: the third sheet gives ActiveSheet 2.
    ''' </summary>
    Public Sub SelectWorksheet(ByVal xSheet As XmlElement)
        Dim sheetNumber As Integer = 0
        Dim xSub As XmlElement
        Dim options As XmlElement
        Dim selItem As XmlElement

        Dim xList As XmlNodeList = docXML.SelectNodes("//ss:Worksheet", nsMgr)

        For Each wSh As XmlElement In xList
            options = FindChildNodeByName(wSh, "WorksheetOptions")
            ' Every sheet must have WorksheetOptions, or the whole call stops with an exception.
            If options Is Nothing Then Throw New ApplicationException("Unable to find the options for a sheet")
            selItem = FindChildNodeByName(options, "Selected")

            If wSh Is xSheet Then
                ' Selected and ActiveSheet are created in the Excel options namespace, not the
                ' spreadsheet one.
                If selItem Is Nothing Then options.AppendChild(docXML.CreateElement("", "Selected", "urn:schemas-microsoft-com:office:excel"))

                'Now make sure the active sheet node is in place, holding the number of the selected sheet
                xSub = FindChildNodeByName(docXML.DocumentElement, "ExcelWorkbook")
                If Not xSub Is Nothing Then
                    options = FindChildNodeByName(xSub, "ActiveSheet")
                    If options Is Nothing Then
                        options = docXML.CreateElement("", "ActiveSheet", "urn:schemas-microsoft-com:office:excel")
                        xSub.AppendChild(options)
                    End If
                    options.InnerText = sheetNumber.ToString
                End If
            Else
                ' The Selected flag is removed from every other sheet, so only one stays selected.
                If Not selItem Is Nothing Then options.RemoveChild(selItem)
            End If
            sheetNumber += 1
        Next
    End Sub
    ''' <summary>
    ''' Finds a child by name, first by XPath without a namespace manager and then by comparing each
    ''' child's qualified Name, which also matches prefixed children.
    ''' </summary>
    Protected Function FindChildNodeByName(ByVal ref As XmlElement, ByVal childName As String) As XmlElement
        'Ensure we are not on the selected node
        Dim xSub As XmlElement = CType(ref.SelectSingleNode(childName), XmlElement)
        If xSub Is Nothing Then
            'If this may possibly be unqualified then this search is needed for corrective action
            For Each xSub In ref.ChildNodes
                If xSub.Name = childName Then Return xSub
            Next
            Return Nothing
        Else
            Return xSub
        End If
    End Function
    Public Sub IncreaseRowsinTable(ByVal xTable As XmlElement, ByVal byRows As Integer)
        ' Reads the current count by qualified name and adds to it.
        byRows = CInt(xTable.GetAttribute("ss:ExpandedRowCount")) + byRows
        xTable.SetAttribute("ExpandedRowCount", nsMgr.LookupNamespace("ss"), byRows.ToString)
    End Sub
    ''' <summary>
    ''' Overwrites the count outright; ResolveSheetRow uses it after appending rows.
    ''' </summary>
    Public Sub SetRowsInTable(ByVal xTable As XmlElement, ByVal nRecords As Integer)
        xTable.SetAttribute("ExpandedRowCount", nsMgr.LookupNamespace("ss"), CStr(nRecords))
    End Sub
    ''' <summary>
    ''' Only ever raises ExpandedColumnCount; a smaller value leaves it unchanged, and a missing or
    ''' non-numeric one counts as 0.
    ''' </summary>
    Public Sub SetColumnsInTable(ByVal xTable As XmlElement, ByVal nColumns As Integer)
        Dim curValue As Integer = 0
        Dim value As String = xTable.GetAttribute("ExpandedColumnCount", nsMgr.LookupNamespace("ss"))
        If Not value Is Nothing AndAlso IsNumeric(value) Then
            curValue = CType(value, Integer)
        End If
        If nColumns > curValue Then xTable.SetAttribute("ExpandedColumnCount", nsMgr.LookupNamespace("ss"), CStr(nColumns))
    End Sub
    ''' <summary>
    ''' Returns the declared ExpandedColumnCount, not a count of columns or cells; 0 when missing or
    ''' non-numeric.
    ''' </summary>
    Public Function GetColumnsInSheet(ByVal xSheet As XmlElement) As Integer
        Dim curValue As Integer = 0
        Dim value As String = ResolveSheetTable(xSheet).GetAttribute("ExpandedColumnCount", nsMgr.LookupNamespace("ss"))
        If Not value Is Nothing AndAlso IsNumeric(value) Then
            curValue = CType(value, Integer)
        End If
        Return curValue
    End Function
    ''' <summary>
    ''' Returns the declared ExpandedRowCount; 0 when missing or non-numeric.
    ''' </summary>
    Public Function GetRowsInSheet(ByVal xSheet As XmlElement) As Integer
        Dim curValue As Integer = 0
        Dim value As String = ResolveSheetTable(xSheet).GetAttribute("ExpandedRowCount", nsMgr.LookupNamespace("ss"))
        If Not value Is Nothing AndAlso IsNumeric(value) Then
            curValue = CType(value, Integer)
        End If
        Return curValue
    End Function
    ''' <summary>
    ''' Resolving the column can create it or split a span before the width is written.
    ''' </summary>
    Public Sub SetColumnWidth(ByVal xSheet As XmlElement, ByVal nColID As Integer, ByVal width As Integer)
        Dim table As XmlElement = ResolveSheetTable(xSheet)
        SetColumnWidth(ResolveSheetColumn(table, nColID), width)
    End Sub
    Public Sub SetColumnWidth(ByVal xColumn As XmlElement, ByVal width As Integer)
        xColumn.SetAttribute("Width", nsMgr.LookupNamespace("ss"), CStr(width))
    End Sub
    ''' <summary>
    ''' height is written as the row's Height. AutoFitHeight 0 keeps that height fixed.
    ''' </summary>
    Public Sub SetRowHeight(ByVal xSheet As XmlElement, ByVal rowID As Integer, ByVal height As Integer)
        Dim table As XmlElement = ResolveSheetTable(xSheet)
        Dim xRow As XmlElement = ResolveSheetRow(table, rowID)
        xRow.SetAttribute("AutoFitHeight", nsMgr.LookupNamespace("ss"), "0")
        xRow.SetAttribute("Height", nsMgr.LookupNamespace("ss"), height.ToString)
    End Sub
    ''' <summary>
    ''' Returns -1 when Width is absent or not numeric, which ColumnHidden treats as narrower than
    ''' 20.
    ''' </summary>
    Public Function GetColumnWidth(ByVal xColumn As XmlElement) As Double
        Dim value As String = xColumn.GetAttribute("Width", nsMgr.LookupNamespace("ss"))
        If IsNumeric(value) Then
            Return CDbl(value)
        Else
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Hook for subclasses to finish the document just before it is saved; both render methods call
    ''' it.
    ''' </summary>
    Protected Overridable Sub PreRender()
    End Sub
    Public Sub Render(ByVal outStream As Stream)
        PreRender()
        docXML.Save(outStream)
    End Sub
    Public Function RenderToArray() As Byte()
        ' The buffer's starting capacity is estimated from the document before PreRender runs; the
        ' stream grows as needed.
        Dim outStream As New MemoryStream(docXML.OuterXml.Length * 4)
        PreRender()
        docXML.Save(outStream)
        Return outStream.ToArray
    End Function
End Class
