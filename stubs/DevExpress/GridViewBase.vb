' Stand-in for DevExpress WinForms (XtraGrid base views), written for this project: only the members its files call.
' ColumnView keeps the bound DataTable's rows and does the real work: reading and writing cells, focus, selection,
' the new item row, in-place editors, find text, layout files and exports. Row handles are indexes into the shown rows.

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Enum GridAnimationType
        [Default]
        AnimateAllContent
        AnimateFocusedItem
        NeverAnimate
    End Enum

    ''' <summary>
    ''' There is no Value member here. DevExpress's arguments also carry the new cell value.
    ''' </summary>
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn

        Friend Sub New(rowHandle As Integer, column As GridColumn)
            Me.RowHandle = rowHandle : Me.Column = column
        End Sub
    End Class

    ''' <summary>
    ''' Carries no data here. DevExpress's arguments give the previous and the new focused row
    ''' handles.
    ''' </summary>
    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' Empty here, so handlers get neither the row nor a Valid flag, and MoveFocus always goes on
    ''' after raising the event. In DevExpress, setting Valid to False keeps focus on the row and
    ''' leaves it unposted.
    ''' </summary>
    Public Class ValidateRowEventArgs
        Inherits EventArgs
    End Class

    Public Class ColumnViewOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowAddRows As Utils.DefaultBoolean
        Public Property AllowDeleteRows As Utils.DefaultBoolean
        Public Property KeepFocusedRowOnUpdate As Boolean = True
    End Class

    Public Class ColumnViewOptionsFind
        Public Property AllowFindPanel As Boolean = True
        Public Property AlwaysVisible As Boolean
        Public Property ClearFindOnClose As Boolean = True
        Public Property FindMode As FindMode
        Public Property FindNullPrompt As String
        Public Property HighlightFindResults As Boolean = True
        Public Property SearchInPreview As Boolean
        Public Property ShowClearButton As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowFindButton As Boolean = True
    End Class

    Public Class ColumnViewOptionsFilter
        Public Property AllowColumnMRUFilterList As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
        Public Property AllowMultiSelectInCheckedFilterPopup As Boolean = True
        Public Property FilterEditorUseMenuForOperandsAndOperators As Boolean = True
        Public Property ShowAllTableValuesInCheckedFilterPopup As Boolean = True
        Public Property ShowAllTableValuesInFilterPopup As Boolean
        Public Property UseNewCustomFilterDialog As Utils.DefaultBoolean
    End Class

    Public Class ColumnViewOptionsView
        Public Property ShowFilterPanelMode As ShowFilterPanelMode
    End Class

    Public MustInherit Class BaseView
        Inherits Component
        Implements ISupportInitialize
        Friend _initializing As Boolean
        Private _grid As GridControl
        Public Property Name As String
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Public Property ViewCaption As String
        Public Property PaintStyleName As String
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler

        Public Property GridControl As GridControl
            Get
                Return _grid
            End Get
            Set(value As GridControl)
                If value Is _grid Then Return
                _grid = value
                If value IsNot Nothing Then Attach(value)
            End Set
        End Property

        Friend MustOverride Sub Attach(grid As GridControl)
        Friend MustOverride Sub Bind(dataSource As Object)

        Protected Friend Sub RaiseDoubleClick()
            RaiseEvent DoubleClick(Me, EventArgs.Empty)
        End Sub

        Protected Friend Sub RaiseKeyDown(e As KeyEventArgs)
            RaiseEvent KeyDown(Me, e)
        End Sub

        Public Sub Focus()
            If _grid IsNot Nothing Then _grid.Grid.Focus()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub

        Public Overridable Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
        End Sub
    End Class

    Public Class ColumnView
        Inherits BaseView
        Private Const NewItemRowHandle As Integer = GridControl.NewItemRowHandle
        Private Const InvalidRowHandle As Integer = GridControl.InvalidRowHandle
        Private _table As DataTable
        Private ReadOnly _rows As New List(Of DataRow)
        Private _newRow As DataRow
        Private _focused As Integer = InvalidRowHandle
        Private _focusedCol As GridColumn
        Private _dirty As Boolean
        Private _gen As Integer
        Private ReadOnly _selected As New HashSet(Of DataRow)
        Private _find As String = ""
        Private _findShown As Boolean
        Private _editor As BaseEdit
        Private _editCol As GridColumn
        Private _editOld As String
        Private _custForm As XtraForm
        Private _uiBusy, _inMouse, _uiPending As Boolean
        Protected _behavior As ColumnViewOptionsBehavior
        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property OptionsFind As New ColumnViewOptionsFind
        Public ReadOnly Property OptionsFilter As New ColumnViewOptionsFilter
        Public Property ActiveFilterEnabled As Boolean = True
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event FocusedRowChanged As EventHandler(Of FocusedRowChangedEventArgs)
        Public Event ValidateRow As EventHandler(Of ValidateRowEventArgs)
        Public Event RowCountChanged As EventHandler

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Friend ReadOnly Property DataTable As DataTable
            Get
                Return _table
            End Get
        End Property

        Private ReadOnly Property Box As GridBox
            Get
                Return If(GridControl Is Nothing, Nothing, GridControl.Grid)
            End Get
        End Property

        ' ---- overridables for the concrete views ----
        Protected Friend Overridable ReadOnly Property ShowsNewItemRow As Boolean
            Get
                Return _newRow IsNot Nothing
            End Get
        End Property

        Protected Friend Overridable ReadOnly Property IsMultiSelect As Boolean
            Get
                Return False
            End Get
        End Property

        Protected Friend Overridable ReadOnly Property IsCheckBoxSelect As Boolean
            Get
                Return False
            End Get
        End Property

        ' ---- data ----
        Friend Overrides Sub Bind(dataSource As Object)
            HideEditor()
            Dim dv = TryCast(dataSource, DataView)
            _table = If(dv IsNot Nothing, dv.Table, TryCast(dataSource, DataTable))
            _newRow = Nothing : _dirty = False : _gen += 1
            _selected.Clear()
            If _table IsNot Nothing AndAlso (Columns.Count = 0 OrElse Columns.Cast(Of GridColumn).All(Function(c) c._auto)) Then PopulateColumns()
            LoadRows()
            If _focusedCol Is Nothing OrElse _focusedCol._view IsNot Me OrElse Not _focusedCol.Visible Then _focusedCol = VisibleColumns.FirstOrDefault()
            _focused = Normalize(0)
            RefreshUI()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs())
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub

        Private Sub PopulateColumns()
            Dim old = Columns.Cast(Of GridColumn).ToList()
            For Each c In old
                If Not _table.Columns.Contains(c.FieldName) Then Columns.Remove(c)
            Next
            _initializing = True
            For Each dc As DataColumn In _table.Columns
                If Columns(dc.ColumnName) Is Nothing Then
                    Columns.Add(New GridColumn With {.FieldName = dc.ColumnName, .Name = "col" & dc.ColumnName, .Caption = dc.ColumnName, ._auto = True, .VisibleIndex = dc.Ordinal})
                End If
            Next
            EndInit()
        End Sub

        Private Sub LoadRows()
            _rows.Clear()
            If _table Is Nothing Then Return
            Dim words = _find.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Dim cols = VisibleColumns
            For Each r As DataRow In _table.Rows
                If r.RowState = DataRowState.Deleted OrElse r.RowState = DataRowState.Detached Then Continue For
                If words.All(Function(w) cols.Any(Function(c) DisplayText(r, c).IndexOf(w, StringComparison.CurrentCultureIgnoreCase) >= 0)) Then _rows.Add(r)
            Next
        End Sub

        Private Function RowOf(rowHandle As Integer) As DataRow
            If rowHandle = NewItemRowHandle Then Return _newRow
            If rowHandle >= 0 AndAlso rowHandle < _rows.Count Then Return _rows(rowHandle)
            Return Nothing
        End Function

        Private Function HandleOf(row As DataRow) As Integer
            If row Is Nothing Then Return InvalidRowHandle
            If row Is _newRow Then Return NewItemRowHandle
            Return _rows.IndexOf(row)
        End Function

        Private Function Normalize(rowHandle As Integer) As Integer
            If rowHandle = NewItemRowHandle AndAlso ShowsNewItemRow Then Return rowHandle
            If _rows.Count = 0 Then Return If(ShowsNewItemRow, NewItemRowHandle, InvalidRowHandle)
            If rowHandle < 0 Then Return If(rowHandle = NewItemRowHandle, _rows.Count - 1, 0)
            Return Math.Min(rowHandle, _rows.Count - 1)
        End Function

        ''' <summary>Rows shown, the new item row included.</summary>
        Public ReadOnly Property RowCount As Integer
            Get
                Return _rows.Count + If(ShowsNewItemRow, 1, 0)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return _rows.Count
            End Get
        End Property

        Public Function IsNewItemRow(rowHandle As Integer) As Boolean
            Return rowHandle = NewItemRowHandle
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim r = RowOf(rowHandle)
            If r Is Nothing OrElse fieldName Is Nothing OrElse Not _table.Columns.Contains(fieldName) Then Return Nothing
            Return r(fieldName)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return If(column Is Nothing, Nothing, GetRowCellValue(rowHandle, column.FieldName))
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(_focused, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(_focused, column)
        End Function

        Private Function GetRowCellDisplayText(rowHandle As Integer, fieldName As String) As String
            Dim r = RowOf(rowHandle)
            If r Is Nothing OrElse Not _table.Columns.Contains(fieldName) Then Return ""
            Return DisplayText(r, If(Columns(fieldName), New GridColumn With {.FieldName = fieldName}))
        End Function

        Public Function GetFocusedRowCellDisplayText(fieldName As String) As String
            Return GetRowCellDisplayText(_focused, fieldName)
        End Function

        Public Function GetFocusedRowCellDisplayText(column As GridColumn) As String
            Return GetRowCellDisplayText(_focused, column.FieldName)
        End Function

        ''' <summary>The cell's text as shown: the column's DisplayFormat when set, dates as short dates.</summary>
        Private Function DisplayText(r As DataRow, c As GridColumn) As String
            If Not _table.Columns.Contains(c.FieldName) Then Return ""
            Dim v = r(c.FieldName)
            If v Is DBNull.Value OrElse v Is Nothing Then Return ""
            Dim fs = c.DisplayFormat.FormatString
            Try
                If Not String.IsNullOrEmpty(fs) AndAlso c.DisplayFormat.FormatType <> Utils.FormatType.None Then
                    Return If(fs.Contains("{"), String.Format(fs, v), String.Format("{0:" & fs & "}", v))
                End If
            Catch ex As FormatException
            End Try
            If TypeOf v Is Date Then Return CDate(v).ToString("d")
            Return v.ToString()
        End Function

        Public Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            If rowHandle = NewItemRowHandle AndAlso _newRow Is Nothing AndAlso _table IsNot Nothing AndAlso ShowsNewItemRow Then _newRow = _table.NewRow()
            Dim r = RowOf(rowHandle)
            If r Is Nothing OrElse fieldName Is Nothing OrElse Not _table.Columns.Contains(fieldName) Then Return
            Dim dc = _table.Columns(fieldName)
            If value Is Nothing OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso dc.DataType IsNot GetType(String)) Then
                value = DBNull.Value
            ElseIf TypeOf value Is String AndAlso dc.DataType IsNot GetType(String) Then
                value = Convert.ChangeType(value, dc.DataType)
            End If
            r(dc) = value
            If rowHandle = _focused Then _dirty = True
            UpdateRowUI(rowHandle)
            Dim col = Columns(fieldName)
            If col IsNot Nothing Then RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, col))
        End Sub

        Public Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(_focused, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(_focused, column.FieldName, value)
        End Sub

        ' ---- focus ----
        ''' <summary>Takes effect at once; leaving an edited row (or the new item row) raises ValidateRow first.</summary>
        Public Property FocusedRowHandle As Integer
            Get
                Return _focused
            End Get
            Set(value As Integer)
                MoveFocus(value)
            End Set
        End Property

        Private Sub MoveFocus(rowHandle As Integer)
            If rowHandle = _focused Then Return
            CloseEditor()
            Dim gen = _gen
            Dim target = RowOf(rowHandle)
            If _focused = NewItemRowHandle AndAlso Not _dirty AndAlso _newRow IsNot Nothing Then _newRow = Nothing : RefreshUI() ' an untouched new row is dropped
            If _dirty AndAlso RowOf(_focused) IsNot Nothing Then
                _dirty = False
                RaiseEvent ValidateRow(Me, New ValidateRowEventArgs())
                If gen <> _gen Then Return
                If _focused = NewItemRowHandle AndAlso _newRow IsNot Nothing Then
                    _table.Rows.Add(_newRow)
                    _rows.Add(_newRow)
                    _newRow = Nothing
                    RefreshUI()
                    RaiseEvent RowCountChanged(Me, EventArgs.Empty)
                    If gen <> _gen Then Return
                End If
                If target IsNot Nothing AndAlso _rows.Contains(target) Then rowHandle = _rows.IndexOf(target)
            End If
            rowHandle = Normalize(rowHandle)
            If rowHandle = _focused Then Return
            SetFocusedCore(rowHandle)
        End Sub

        Private Sub SetFocusedCore(rowHandle As Integer)
            _focused = rowHandle : _dirty = False
            If IsMultiSelect AndAlso Not IsCheckBoxSelect Then
                _selected.Clear()
                If RowOf(rowHandle) IsNot Nothing Then _selected.Add(RowOf(rowHandle))
            End If
            SyncFocusUI()
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs())
        End Sub

        Public Property FocusedColumn As GridColumn
            Get
                Return _focusedCol
            End Get
            Set(value As GridColumn)
                If value Is _focusedCol Then Return
                CloseEditor()
                _focusedCol = value
                SyncFocusUI()
            End Set
        End Property

        ''' <summary>Visible columns in display order.</summary>
        Public ReadOnly Property VisibleColumns As List(Of GridColumn)
            Get
                Return Columns.Cast(Of GridColumn).Where(Function(c) c.Visible).Select(Function(c, i) New With {c, i}).
                    OrderBy(Function(x) x.c._vi).ThenBy(Function(x) x.i).Select(Function(x) x.c).ToList()
            End Get
        End Property

        Friend Sub ColumnsChanged()
            If _initializing Then Return
            Dim i = 0
            For Each c In VisibleColumns
                c._vi = i : i += 1
            Next
            RefreshUI()
        End Sub

        Public Overrides Sub EndInit()
            MyBase.EndInit()
            ColumnsChanged()
        End Sub

        ' ---- rows ----
        ''' <summary>Focuses the new item row and starts a new row there.</summary>
        Public Sub AddNewRow()
            If _table Is Nothing Then Return
            If ShowsNewItemRow Then MoveFocus(NewItemRowHandle)
            If _newRow Is Nothing Then _newRow = _table.NewRow()
            If _focused <> NewItemRowHandle Then SetFocusedCore(NewItemRowHandle)
            RefreshUI()
        End Sub

        Public Sub DeleteRow(rowHandle As Integer)
            HideEditor()
            If rowHandle = NewItemRowHandle Then
                _newRow = Nothing : _dirty = False
                RefreshUI()
                If Not ShowsNewItemRow AndAlso _focused = NewItemRowHandle Then SetFocusedCore(Normalize(0))
                Return
            End If
            Dim r = RowOf(rowHandle)
            If r Is Nothing Then Return
            RemoveRows({r})
        End Sub

        Public Sub DeleteSelectedRows()
            HideEditor()
            RemoveRows(GetSelectedRows().Select(Function(h) RowOf(h)).Where(Function(r) r IsNot Nothing).ToList())
        End Sub

        Private Sub RemoveRows(rows As IEnumerable(Of DataRow))
            Dim list = rows.ToList()
            If list.Count = 0 Then Return
            Dim prev = _focused, keep = RowOf(_focused)
            For Each r In list
                _selected.Remove(r)
                _rows.Remove(r)
                ' DataTable.Rows.Remove takes the row out of the table at once, so no Deleted row
                ' is left for a data adapter to send. DevExpress deletes through the bound
                ' DataView, which calls DataRow.Delete; an unchanged row then stays in the table
                ' as Deleted until AcceptChanges.
                _table.Rows.Remove(r)
            Next
            If list.Contains(keep) Then _dirty = False
            _focused = If(keep IsNot Nothing AndAlso Not list.Contains(keep), HandleOf(keep), Normalize(prev))
            RefreshUI()
            If _focused <> prev OrElse list.Contains(keep) Then RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs())
            RaiseEvent RowCountChanged(Me, EventArgs.Empty)
        End Sub

        ' ---- selection ----
        Public Function GetSelectedRows() As Integer()
            If Not IsMultiSelect Then Return If(_focused = InvalidRowHandle, New Integer() {}, New Integer() {_focused})
            Return Enumerable.Range(0, _rows.Count).Where(Function(i) _selected.Contains(_rows(i))).ToArray()
        End Function

        Public Sub SelectAll()
            If Not IsMultiSelect Then Return
            _selected.UnionWith(_rows)
            RefreshSelectionUI()
        End Sub

        Public Sub SelectRow(rowHandle As Integer)
            Dim r = RowOf(rowHandle)
            If r IsNot Nothing AndAlso r IsNot _newRow AndAlso IsMultiSelect Then _selected.Add(r)
            RefreshSelectionUI()
        End Sub

        Public Sub UnselectRow(rowHandle As Integer)
            Dim r = RowOf(rowHandle)
            If r IsNot Nothing Then _selected.Remove(r)
            RefreshSelectionUI()
        End Sub

        Public Sub ClearSelection()
            _selected.Clear()
            RefreshSelectionUI()
        End Sub

        ' ---- find panel ----
        Public Sub ShowFindPanel()
            _findShown = True
            If GridControl Is Nothing Then Return
            GridControl.FindBox.Visible = True
            GridControl.FindBox.Focus()
        End Sub

        Public Sub HideFindPanel()
            _findShown = False
            If GridControl IsNot Nothing Then GridControl.FindBox.Visible = False
        End Sub

        Public ReadOnly Property IsFindPanelVisible As Boolean
            Get
                Return _findShown
            End Get
        End Property

        ''' <summary>Shows only the rows whose visible cells contain every word of the text.</summary>
        Public Property FindFilterText As String
            Get
                Return _find
            End Get
            Set(value As String)
                value = If(value, "")
                If GridControl IsNot Nothing AndAlso GridControl.FindBox.Text <> value Then GridControl.FindBox.Text = value
                If value = _find Then Return
                _find = value
                HideEditor()
                Dim keep = RowOf(_focused)
                LoadRows()
                _selected.IntersectWith(_rows)
                Dim h = If(keep IsNot Nothing AndAlso (keep Is _newRow OrElse _rows.Contains(keep)), HandleOf(keep), Normalize(0))
                _focused = InvalidRowHandle
                RefreshUI()
                SetFocusedCore(h)
                RaiseEvent RowCountChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' Empty here, since this stub keeps no column filters. In DevExpress the call removes
        ''' every column's filter condition; the find panel text is left as it is in both.
        ''' </summary>
        Public Sub ClearColumnsFilter()
        End Sub

        ' ---- in-place editing ----
        Public ReadOnly Property ActiveEditor As BaseEdit
            Get
                Return _editor
            End Get
        End Property

        Public Property EditingValue As Object
            Get
                Return If(_editor Is Nothing, Nothing, _editor.EditValue)
            End Get
            Set(value As Object)
                If _editor IsNot Nothing Then _editor.EditValue = value
            End Set
        End Property

        Private Function CanEdit(c As GridColumn) As Boolean
            If c Is Nothing OrElse Not _behavior.Editable OrElse Not c.OptionsColumn.AllowEdit Then Return False
            If _table Is Nothing OrElse Not _table.Columns.Contains(c.FieldName) Then Return False
            Return RowOf(_focused) IsNot Nothing OrElse (_focused = NewItemRowHandle AndAlso ShowsNewItemRow)
        End Function

        ''' <summary>Opens the focused column's editor (its ColumnEdit item's kind) over the focused cell, as a click or a typed key does.</summary>
        Public Sub ShowEditor()
            ShowEditor(Nothing)
        End Sub

        Private Sub ShowEditor(firstChar As String)
            Dim c = _focusedCol
            If _editor IsNot Nothing OrElse Not CanEdit(c) OrElse Box Is Nothing Then Return
            Dim ci = Box.Columns.Cast(Of DataGridViewColumn).Where(Function(x) x.Tag Is c).Select(Function(x) x.Index).DefaultIfEmpty(-1).First()
            Dim ri = UiIndex(_focused)
            If ci < 0 OrElse ri < 0 Then Return
            Dim ed = TryCast(If(c.ColumnEdit, New RepositoryItemTextEdit).CreateEditor(), BaseEdit)
            If ed Is Nothing Then Return
            Dim v = GetRowCellValue(_focused, c.FieldName)
            ' the cell's value goes in without raising the item's EditValueChanged, as in the real grid
            Dim ev = GetType(RepositoryItem).GetField("EditValueChangedEvent", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim handlers = ev.GetValue(ed.Properties)
            ev.SetValue(ed.Properties, Nothing)
            Try
                ed.EditValue = If(v Is DBNull.Value, Nothing, v)
            Finally
                ev.SetValue(ed.Properties, handlers)
            End Try
            _editOld = If(ed.EditValue, "").ToString()
            If firstChar IsNot Nothing Then ed.EditValue = firstChar
            _editor = ed : _editCol = c
            ' leaving posts the value; button editors keep it open for their popups and dialogs
            If Not TypeOf ed Is ButtonEdit Then AddHandler ed.Leave, Sub(s, e) If _editor Is ed Then CloseEditor()
            ed.Bounds = Box.GetCellDisplayRectangle(ci, ri, False)
            Box.Controls.Add(ed)
            ed.Focus()
            Dim tb = TryCast(ed.Controls(0), TextBox)
            If tb IsNot Nothing Then tb.Select(tb.TextLength, 0)
        End Sub

        ''' <summary>Posts the editor's value to the cell (raising CellValueChanged when it differs) and closes it.</summary>
        Public Sub CloseEditor()
            Dim ed = _editor
            If ed Is Nothing Then Return
            Dim c = _editCol
            HideEditor()
            If c.OptionsColumn.ReadOnly OrElse _behavior.ReadOnly Then Return
            Dim v = ed.EditValue
            If If(v, "").ToString() = _editOld Then Return
            ' A value that the column's type cannot take is dropped silently, and the editor stays
            ' closed. DevExpress instead keeps the editor open, shows an error and raises
            ' InvalidValueException.
            Try
                SetRowCellValue(_focused, c.FieldName, v)
            Catch ex As Exception
            End Try
        End Sub

        Private Sub HideEditor()
            Dim ed = _editor
            If ed Is Nothing Then Return
            _editor = Nothing : _editCol = Nothing
            Dim hadFocus = ed.ContainsFocus
            ed.Visible = False
            If ed.Parent IsNot Nothing Then ed.Parent.Controls.Remove(ed)
            If hadFocus AndAlso Box IsNot Nothing Then Box.Focus()
        End Sub

        ' ---- layout ----
        ''' <summary>Writes the columns' visibility, order and width.</summary>
        Public Sub SaveLayoutToXml(path As String)
            ' Only Name, FieldName, Visible, VisibleIndex and Width are written. DevExpress's
            ' layout XML also stores sorting, grouping, filters and view options, and this stub
            ' does not read that format.
            Dim dir = IO.Path.GetDirectoryName(IO.Path.GetFullPath(path))
            Directory.CreateDirectory(dir)
            Call New XElement("Layout", Columns.Cast(Of GridColumn).Select(Function(c) New XElement("Column",
                New XAttribute("Name", If(c.Name, "")), New XAttribute("FieldName", c.FieldName), New XAttribute("Visible", c.Visible),
                New XAttribute("VisibleIndex", c.VisibleIndex), New XAttribute("Width", c.Width)))).Save(path)
        End Sub

        Public Sub RestoreLayoutFromXml(path As String)
            Dim doc = XElement.Load(path)
            _initializing = True
            Try
                For Each x In doc.Elements("Column")
                    Dim c = Columns.Cast(Of GridColumn).FirstOrDefault(Function(k) k.Name <> "" AndAlso k.Name = CStr(x.@Name))
                    If c Is Nothing Then c = Columns(CStr(x.@FieldName))
                    If c Is Nothing Then Continue For
                    c.Width = CInt(x.@Width)
                    c._vi = CInt(x.@VisibleIndex)
                    c.Visible = CBool(x.@Visible)
                Next
            Finally
                EndInit()
            End Try
        End Sub

        ' ---- customization ----
        Public Sub ShowCustomization()
            If _custForm IsNot Nothing Then _custForm.Activate() : Return
            Dim f As New XtraForm With {.Text = "Customization", .Size = New Size(220, 300), .FormBorderStyle = FormBorderStyle.SizableToolWindow, .ShowInTaskbar = False}
            Dim lb As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}
            ' Every column allowed in the form is listed with a check box for its visibility. The
            ' DevExpress form lists only hidden columns, and a column is shown by dragging it to
            ' the header.
            For Each c As GridColumn In Columns
                If c.OptionsColumn.ShowInCustomizationForm Then lb.Items.Add(New CustomizationItem(c), c.Visible)
            Next
            AddHandler lb.ItemCheck, Sub(s, e) CType(lb.Items(e.Index), CustomizationItem).Column.Visible = (e.NewValue = CheckState.Checked)
            f.Controls.Add(lb)
            AddHandler f.FormClosed, Sub(s, e) _custForm = Nothing
            _custForm = f
            f.Show(If(GridControl Is Nothing, Nothing, GridControl.FindForm()))
        End Sub

        Public ReadOnly Property CustomizationForm As XtraForm
            Get
                Return _custForm
            End Get
        End Property

        Private Class CustomizationItem
            Public ReadOnly Column As GridColumn

            Public Sub New(c As GridColumn)
                Column = c
            End Sub

            Public Overrides Function ToString() As String
                Return If(String.IsNullOrEmpty(Column.Caption), Column.FieldName, Column.Caption)
            End Function
        End Class

        ' ---- export ----
        ''' <summary>Captions of the visible columns, then the display texts of the data rows.</summary>
        Friend Function ExportTable() As List(Of String())
            Dim cols = VisibleColumns
            Dim t As New List(Of String()) From {cols.Select(Function(c) If(String.IsNullOrEmpty(c.Caption), c.FieldName, c.Caption)).ToArray()}
            For Each r In _rows
                t.Add(cols.Select(Function(c) DisplayText(r, c)).ToArray())
            Next
            Return t
        End Function

        Friend Function ExportValue(row As Integer, col As Integer) As Object
            Dim c = VisibleColumns(col)
            If Not _table.Columns.Contains(c.FieldName) Then Return Nothing
            Return _rows(row)(c.FieldName)
        End Function

        Public Sub ExportToHtml(path As String)
            GridExport.Html(Me, path)
        End Sub

        Public Sub ExportToPdf(path As String)
            GridExport.Pdf(Me, path)
        End Sub

        Public Sub ExportToXlsx(path As String)
            GridExport.Xlsx(Me, path, "Sheet")
        End Sub

        Public Sub ExportToXlsx(path As String, options As XtraPrinting.XlsxExportOptions)
            GridExport.Xlsx(Me, path, If(options.SheetName, "Sheet"))
        End Sub

        ' ---- display (DataGridView inside the GridControl) ----
        Friend Overrides Sub Attach(grid As GridControl)
            If grid.MainView IsNot Nothing AndAlso grid.MainView IsNot Me Then Return
            Dim b = grid.Grid
            b.View = Me
            b.ReadOnly = True : b.AllowUserToAddRows = False : b.AllowUserToDeleteRows = False : b.AllowUserToResizeRows = False
            b.RowHeadersVisible = False : b.SelectionMode = DataGridViewSelectionMode.FullRowSelect : b.MultiSelect = False
            b.EditMode = DataGridViewEditMode.EditProgrammatically : b.BackgroundColor = SystemColors.Window
            AddHandler b.CellMouseDown, AddressOf Box_CellMouseDown
            AddHandler b.CellClick, AddressOf Box_CellClick
            AddHandler b.DoubleClick, Sub(s, e) RaiseDoubleClick()
            AddHandler b.KeyPress, AddressOf Box_KeyPress
            AddHandler b.Scroll, Sub(s, e) CloseEditor()
            AddHandler grid.FindBox.TextChanged, Sub(s, e) FindFilterText = grid.FindBox.Text
            RefreshUI()
        End Sub

        Private Function UiIndex(rowHandle As Integer) As Integer
            If rowHandle = NewItemRowHandle Then Return If(ShowsNewItemRow, _rows.Count, -1)
            Return If(rowHandle >= 0 AndAlso rowHandle < _rows.Count, rowHandle, -1)
        End Function

        Private Function HandleOfUi(index As Integer) As Integer
            Return If(index >= _rows.Count, NewItemRowHandle, index)
        End Function

        Private Sub RefreshUI()
            Dim b = Box
            If b Is Nothing OrElse b.View IsNot Me OrElse _initializing Then Return
            If _inMouse Then ' inside the grid's own mouse handling: rebuild right after it
                If Not _uiPending AndAlso b.IsHandleCreated Then
                    _uiPending = True
                    b.BeginInvoke(New MethodInvoker(AddressOf PendingRefresh))
                End If
                Return
            End If
            _uiBusy = True
            Try
                b.Rows.Clear()
                b.Columns.Clear()
                If IsCheckBoxSelect AndAlso IsMultiSelect Then b.Columns.Add(New DataGridViewCheckBoxColumn With {.Width = 25, .Tag = "sel"})
                For Each c In VisibleColumns
                    ' Headers are not sortable and no sort order is kept, so clicking a header
                    ' does nothing. In DevExpress, with AllowSort on, a header click sorts the
                    ' rows.
                    b.Columns.Add(New DataGridViewTextBoxColumn With {.HeaderText = If(String.IsNullOrEmpty(c.Caption), c.FieldName, c.Caption),
                                  .Width = c.Width, .Tag = c, .SortMode = DataGridViewColumnSortMode.NotSortable})
                Next
                If b.Columns.Count = 0 Then Return
                For i = 0 To RowCount - 1
                    b.Rows.Add(RowCells(HandleOfUi(i)))
                Next
            Finally
                _uiBusy = False
            End Try
            SyncFocusUI()
        End Sub

        Private Sub PendingRefresh()
            _uiPending = False
            RefreshUI()
        End Sub

        Private Function RowCells(rowHandle As Integer) As Object()
            Dim r = RowOf(rowHandle)
            Dim cells As New List(Of Object)
            If IsCheckBoxSelect AndAlso IsMultiSelect Then cells.Add(r IsNot Nothing AndAlso _selected.Contains(r))
            For Each c In VisibleColumns
                cells.Add(If(r Is Nothing, "", DisplayText(r, c)))
            Next
            Return cells.ToArray()
        End Function

        Private Sub UpdateRowUI(rowHandle As Integer)
            Dim b = Box, i = UiIndex(rowHandle)
            If b Is Nothing OrElse b.View IsNot Me OrElse i < 0 OrElse i >= b.Rows.Count Then Return
            Dim cells = RowCells(rowHandle)
            For k = 0 To Math.Min(cells.Length, b.ColumnCount) - 1
                b.Rows(i).Cells(k).Value = cells(k)
            Next
        End Sub

        Private Sub RefreshSelectionUI()
            If Box Is Nothing OrElse Not (IsCheckBoxSelect AndAlso IsMultiSelect) Then Return
            For i = 0 To Math.Min(_rows.Count, Box.Rows.Count) - 1
                UpdateRowUI(i)
            Next
        End Sub

        Private Sub SyncFocusUI()
            Dim b = Box, i = UiIndex(_focused)
            If b Is Nothing OrElse b.View IsNot Me OrElse _uiBusy Then Return
            _uiBusy = True
            Try
                b.ClearSelection()
                If i >= 0 AndAlso i < b.Rows.Count Then
                    b.Rows(i).Selected = True
                    If Not b.Rows(i).Displayed Then b.FirstDisplayedScrollingRowIndex = i
                End If
            Catch ex As Exception
            Finally
                _uiBusy = False
            End Try
        End Sub

        Private Function ColumnOfUi(index As Integer) As GridColumn
            If index < 0 OrElse index >= Box.Columns.Count Then Return Nothing
            Return TryCast(Box.Columns(index).Tag, GridColumn)
        End Function

        Private Sub Box_CellMouseDown(sender As Object, e As DataGridViewCellMouseEventArgs)
            If e.RowIndex < 0 OrElse _uiBusy OrElse e.Button <> MouseButtons.Left Then Return
            _inMouse = True
            Try
                MouseDownCore(e)
            Finally
                _inMouse = False
            End Try
        End Sub

        Private Sub MouseDownCore(e As DataGridViewCellMouseEventArgs)
            Dim h = HandleOfUi(e.RowIndex)
            Dim c = ColumnOfUi(e.ColumnIndex)
            If c Is Nothing AndAlso e.ColumnIndex >= 0 Then
                Dim r = RowOf(h)
                If r IsNot Nothing AndAlso r IsNot _newRow Then
                    If Not _selected.Remove(r) Then _selected.Add(r)
                    UpdateRowUI(h)
                End If
                Return
            End If
            If h = NewItemRowHandle AndAlso _newRow Is Nothing Then AddNewRow() Else MoveFocus(h)
            If c IsNot Nothing Then FocusedColumn = c
        End Sub

        Private Sub Box_CellClick(sender As Object, e As DataGridViewCellEventArgs)
            If e.RowIndex < 0 OrElse _uiBusy OrElse _uiPending Then Return
            Dim c = ColumnOfUi(e.ColumnIndex)
            If c Is Nothing OrElse c IsNot _focusedCol OrElse UiIndex(_focused) <> e.RowIndex Then Return
            If TypeOf c.ColumnEdit Is RepositoryItemHyperLinkEdit Then
                c.ColumnEdit.RaiseClick(Box, EventArgs.Empty)
            Else
                ShowEditor(Nothing)
            End If
        End Sub

        Private Sub Box_KeyPress(sender As Object, e As KeyPressEventArgs)
            If _editor Is Nothing AndAlso Not Char.IsControl(e.KeyChar) Then
                If _focused = NewItemRowHandle AndAlso _newRow Is Nothing Then AddNewRow()
                ShowEditor(e.KeyChar.ToString())
                e.Handled = True
            End If
        End Sub

        ''' <summary>Keys reach the view (and an open editor's item) before the grid moves.</summary>
        Friend Function ProcessKey(keyData As Keys) As Boolean
            Dim key = keyData And Keys.KeyCode
            Dim e As New KeyEventArgs(keyData)
            If _editor IsNot Nothing Then
                If key <> Keys.Enter AndAlso key <> Keys.Escape AndAlso key <> Keys.Tab AndAlso key <> Keys.Up AndAlso key <> Keys.Down Then Return False
                Dim ed = _editor
                If _editCol.ColumnEdit IsNot Nothing Then _editCol.ColumnEdit.RaiseKeyDown(ed, e)
                If e.Handled OrElse _editor IsNot ed Then Return True
                If key = Keys.Escape Then HideEditor() Else CloseEditor()
                If key = Keys.Up OrElse key = Keys.Down OrElse key = Keys.Tab Then Navigate(key)
                Return True
            End If
            RaiseKeyDown(e)
            If e.Handled Then Return True
            Select Case key
                Case Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Tab, Keys.Home, Keys.End
                    Navigate(key)
                Case Keys.Enter, Keys.F2
                    If _focused = NewItemRowHandle AndAlso _newRow Is Nothing Then AddNewRow()
                    ShowEditor(Nothing)
                Case Else
                    Return False
            End Select
            Return True
        End Function

        Private Sub Navigate(key As Keys)
            Dim cols = VisibleColumns
            Dim ci = cols.IndexOf(_focusedCol)
            Dim i = UiIndex(_focused)
            Select Case key
                Case Keys.Up : If i > 0 Then MoveFocus(HandleOfUi(i - 1))
                Case Keys.Down : If i >= 0 AndAlso i < RowCount - 1 Then MoveFocus(HandleOfUi(i + 1)) Else If _dirty AndAlso _focused = NewItemRowHandle Then MoveFocus(0) ' posts an edited new item row
                Case Keys.Home : If _rows.Count > 0 Then MoveFocus(0)
                Case Keys.End : If _rows.Count > 0 Then MoveFocus(_rows.Count - 1)
                Case Keys.Left : If ci > 0 Then FocusedColumn = cols(ci - 1)
                Case Keys.Right, Keys.Tab : If ci < cols.Count - 1 Then FocusedColumn = cols(ci + 1)
            End Select
        End Sub
    End Class
End Namespace
