' Stand-in for DevExpress WinForms (XtraGrid control and summaries), written for this project: only the members its files call.
' The control hosts a DataGridView that shows the rows of its main view; the view (Views.Base.ColumnView) keeps the data.

Namespace DevExpress.XtraGrid

    Public Enum ColumnFilterMode
        Value
        DisplayText
    End Enum

    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Public Const NewItemRowHandle As Integer = -2147483647
        Friend Const InvalidRowHandle As Integer = -2147483648
        Friend ReadOnly Grid As New GridBox With {.Dock = DockStyle.Fill}
        Friend ReadOnly FindBox As New TextBox With {.Dock = DockStyle.Top, .Visible = False}
        Private _view As BaseView
        Private _ds As Object
        Public ReadOnly Property ViewCollection As New ViewCollection(Me)
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property EmbeddedNavigator As New GridEmbeddedNavigator
        Public Property AllowRestoreSelectionAndFocusedRow As Utils.DefaultBoolean
        Public Property UseDisabledStatePainter As Boolean = True

        Public Sub New()
            Controls.Add(Grid)
            Controls.Add(FindBox)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
        End Sub

        Public Property MainView As BaseView
            Get
                Return _view
            End Get
            Set(value As BaseView)
                _view = value
                If value Is Nothing Then Return
                value.GridControl = Me
                If _ds IsNot Nothing Then value.Bind(_ds)
            End Set
        End Property

        ''' <summary>A DataTable (or DataView); the main view shows its rows at once.</summary>
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value
                If _view IsNot Nothing Then _view.Bind(value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ViewCollection
        Inherits List(Of BaseView)
        Private ReadOnly _grid As GridControl

        Friend Sub New(grid As GridControl)
            _grid = grid
        End Sub

        Public Overloads Sub AddRange(views As BaseView())
            For Each v In views
                v.GridControl = _grid
                Add(v)
            Next
        End Sub
    End Class

    Public Class GridEmbeddedNavigator
        Public ReadOnly Property Buttons As New NavigatorButtons
    End Class

    Public Class NavigatorButtons
        Public Property EnabledAutoRepeat As Boolean = True
    End Class

    ''' <summary>The DataGridView inside the control; keys go to the view first.</summary>
    Friend Class GridBox
        Inherits DataGridView
        Friend View As ColumnView

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            If View IsNot Nothing AndAlso View.ProcessKey(keyData) Then Return True
            Return MyBase.ProcessCmdKey(msg, keyData)
        End Function
    End Class

    ' Summaries are looks only: nothing reads them back.
    Public MustInherit Class GridSummaryItem
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        ''' <summary>
        ''' The arguments are dropped, so no total is computed or shown in a footer, unlike
        ''' DevExpress, which computes the summary from the column's values.
        ''' </summary>
        Public Sub New(type As Data.SummaryItemType, field As String, format As String)
        End Sub
    End Class

    Public Class GridGroupSummaryItem
        Inherits GridSummaryItem

        ''' <summary>
        ''' Likewise nothing is computed or shown per group here, while DevExpress shows the summary
        ''' in each group row.
        ''' </summary>
        Public Sub New(type As Data.SummaryItemType, field As String, column As Columns.GridColumn, format As String)
        End Sub
    End Class

    Public Class GridColumnSummaryItemCollection
        Inherits List(Of GridSummaryItem)
    End Class

    Public Class GridGroupSummaryItemCollection
        Inherits List(Of GridSummaryItem)
    End Class
End Namespace
