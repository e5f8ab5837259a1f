' Stand-in for DevExpress WinForms (XtraGrid LayoutView), written for this project: only the members its files call.
' Cards are looks: the rows are shown like a grid's; data, selection and DoubleClick come from Views.Base.ColumnView.

Namespace DevExpress.XtraGrid.Views.Layout

    Public Class LayoutViewOptionsView
        Inherits ColumnViewOptionsView
        Public Property ShowCardCaption As Boolean = True
        Public Property ShowCardExpandButton As Boolean = True
        Public Property ShowHeaderPanel As Boolean = True
        Public Property ShowViewCaption As Boolean
    End Class

    Public Class LayoutView
        Inherits ColumnView
        Public ReadOnly Property OptionsBehavior As New ColumnViewOptionsBehavior
        Public ReadOnly Property OptionsView As New LayoutViewOptionsView
        Public Property CardMinSize As Size
        Public Property TemplateCard As LayoutViewCard

        Public Sub New()
            _behavior = OptionsBehavior
        End Sub
    End Class

    Public Class LayoutViewCard
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String
        Public Property GroupBordersVisible As Boolean = True
        Public Property HeaderButtonsLocation As Utils.GroupElementLocation

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
