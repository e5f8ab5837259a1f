' Stand-in for DevExpress WinForms (XtraGrid columns), written for this project: only the members its files call.

Namespace DevExpress.XtraGrid.Columns

    Public Enum FixedStyle
        None
        Left
        Right
    End Enum

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AllowIncrementalSearch As Boolean = True
        Public Property ShowInCustomizationForm As Boolean = True
        Public Property ShowInExpressionEditor As Boolean = True
    End Class

    Public Class OptionsColumnEditForm
        Public Property StartNewRow As Boolean
    End Class

    Public Class OptionsColumnFilter
        Public Property AllowAutoFilter As Boolean = True
        Public Property AllowFilter As Boolean = True
        Public Property ShowBlanksFilterItems As Utils.DefaultBoolean
    End Class

    Public Class GridColumn
        Inherits Component
        Private _visible As Boolean
        Friend _vi As Integer = -1 ' order key among visible columns
        Friend _auto As Boolean
        Friend _view As ColumnView
        Public Property FieldName As String = ""
        Public Property Name As String = ""
        Public Property Caption As String = ""
        Public Property Width As Integer = 75
        Public Property Tag As Object
        Public Property ColumnEdit As XtraEditors.Repository.RepositoryItem
        Public ReadOnly Property DisplayFormat As New Utils.FormatInfo
        Public ReadOnly Property GroupFormat As New Utils.FormatInfo
        Public Property FilterMode As ColumnFilterMode
        Public Property Fixed As FixedStyle
        Public Property UnboundType As Data.UnboundColumnType
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property OptionsEditForm As New OptionsColumnEditForm
        Public ReadOnly Property OptionsFilter As New OptionsColumnFilter
        Public ReadOnly Property AppearanceCell As New Utils.AppearanceObject
        Public ReadOnly Property AppearanceHeader As New Utils.AppearanceObject
        ''' <summary>
        ''' Summary items are only stored here; no totals are computed or drawn. DevExpress shows
        ''' them in the view footer when ShowFooter is on.
        ''' </summary>
        Public ReadOnly Property Summary As New GridColumnSummaryItemCollection

        ''' <summary>Type of the bound DataTable column (Object when unbound).</summary>
        Public ReadOnly Property ColumnType As Type
            Get
                Dim t = If(_view Is Nothing, Nothing, _view.DataTable)
                If t IsNot Nothing AndAlso t.Columns.Contains(FieldName) Then Return t.Columns(FieldName).DataType
                Return GetType(Object)
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                If value AndAlso _view IsNot Nothing AndAlso Not _view._initializing Then _vi = Integer.MaxValue
                If _view IsNot Nothing Then _view.ColumnsChanged()
            End Set
        End Property

        ''' <summary>Position among the visible columns (-1 when hidden); setting it moves the column there.</summary>
        Public Property VisibleIndex As Integer
            Get
                If Not _visible Then Return -1
                If _view Is Nothing Then Return _vi
                Return _view.VisibleColumns.IndexOf(Me)
            End Get
            Set(value As Integer)
                If value < 0 Then Visible = False : Return
                If _view Is Nothing OrElse _view._initializing Then _visible = True : _vi = value : Return
                Dim list = _view.VisibleColumns
                list.Remove(Me)
                list.Insert(Math.Min(value, list.Count), Me)
                For i = 0 To list.Count - 1
                    list(i)._vi = i
                Next
                _visible = True
                _view.ColumnsChanged()
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return FieldName
        End Function
    End Class

    Public Class GridColumnCollection
        Inherits CollectionBase
        Private ReadOnly _view As ColumnView

        Friend Sub New(view As ColumnView)
            _view = view
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As GridColumn
            Get
                Return CType(List(index), GridColumn)
            End Get
        End Property

        ''' <summary>Column by field name (or by Name); Nothing when there is none.</summary>
        Default Public ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                For Each c As GridColumn In List
                    If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                For Each c As GridColumn In List
                    If c.Name = fieldName Then Return c
                Next
                Return Nothing
            End Get
        End Property

        Public Function Add(column As GridColumn) As GridColumn
            List.Add(column)
            Return column
        End Function

        Public Sub Remove(column As GridColumn)
            List.Remove(column)
        End Sub

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                List.Add(c)
            Next
        End Sub

        Protected Overrides Sub OnInsertComplete(index As Integer, value As Object)
            CType(value, GridColumn)._view = _view
            _view.ColumnsChanged()
        End Sub

        Protected Overrides Sub OnRemoveComplete(index As Integer, value As Object)
            CType(value, GridColumn)._view = Nothing
            _view.ColumnsChanged()
        End Sub
    End Class
End Namespace
