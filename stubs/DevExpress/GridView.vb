' Stand-in for DevExpress WinForms (XtraGrid GridView), written for this project: only the members its files call.
' The data work is in Views.Base.ColumnView; here are the grid's options (most only style) and its enums.

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        [Default]
        CellFocus
        None
        RowFocus
        RowFullFocus
    End Enum

    Public Enum EditFormBindingMode
        [Default]
        Cached
        Direct
    End Enum

    Public Enum EditFormModifiedAction
        [Default]
        Save
        Cancel
        [Nothing]
        SaveWithPrompt
        ApplyAndKeepFocusedRow
        UseCommitEvent
    End Enum

    Public Enum GridEditingMode
        [Default]
        Inplace
        EditForm
        EditFormInplace
        EditFormInplaceHideCurrentRow
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Enum GroupFooterShowMode
        Hidden
        VisibleIfExpanded
        VisibleAlways
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Class GridOptionsBehavior
        Inherits ColumnViewOptionsBehavior
        ''' <summary>
        ''' Nothing in this stub reads this. Editing is always in place here, while DevExpress opens
        ''' an edit form in the EditForm modes.
        ''' </summary>
        Public Property EditingMode As GridEditingMode
        Public Property KeepGroupExpandedOnSorting As Boolean = True
    End Class

    Public Class GridOptionsView
        Inherits ColumnViewOptionsView
        Public Property AnimationType As GridAnimationType
        Public Property AutoCalcPreviewLineCount As Boolean
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property GroupFooterShowMode As GroupFooterShowMode
        ''' <summary>
        ''' Top and Bottom both put the new item row after the data rows here (UiIndex gives it
        ''' index _rows.Count). DevExpress draws it above the data for Top.
        ''' </summary>
        Public Property NewItemRowPosition As NewItemRowPosition
        ''' <summary>
        ''' No auto filter row is ever drawn or applied here. In DevExpress, setting this shows a
        ''' filter row above the data.
        ''' </summary>
        Public Property ShowAutoFilterRow As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowHorizontalLines As DefaultBoolean
        Public Property ShowIndicator As Boolean = True
        Public Property ShowPreviewRowLines As DefaultBoolean
        Public Property ShowVerticalLines As DefaultBoolean
        Public Property WaitAnimationOptions As XtraEditors.WaitAnimationOptions
    End Class

    Public Class GridOptionsSelection
        Public Property CheckBoxSelectorColumnWidth As Integer
        Public Property EnableAppearanceFocusedCell As Boolean = True
        Public Property EnableAppearanceFocusedRow As Boolean = True
        Public Property EnableAppearanceHideSelection As Boolean = True
        Public Property InvertSelection As Boolean
        Public Property MultiSelect As Boolean
        ''' <summary>
        ''' CellSelect is handled like RowSelect here, so whole rows are selected. DevExpress
        ''' selects single cells in that mode.
        ''' </summary>
        Public Property MultiSelectMode As GridMultiSelectMode
        Public Property ResetSelectionClickOutsideCheckboxSelector As Boolean
        Public Property ShowCheckBoxSelectorInColumnHeader As DefaultBoolean
        Public Property ShowCheckBoxSelectorInGroupRow As DefaultBoolean
        Public Property ShowCheckBoxSelectorInPrintExport As DefaultBoolean
        Public Property UseIndicatorForSelection As Boolean = True
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowFilter As Boolean = True
        Public Property AllowGroup As Boolean = True
        Public Property AllowSort As Boolean = True
        Public Property CustomizationFormSearchBoxVisible As Boolean
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
    End Class

    Public Class GridOptionsEditForm
        Public Property ActionOnModifiedRowChange As EditFormModifiedAction
        Public Property BindingMode As EditFormBindingMode
        Public Property EditFormColumnCount As Integer = 3
        Public Property ShowOnDoubleClick As DefaultBoolean
        Public Property ShowOnEnterKey As DefaultBoolean
        Public Property ShowOnF2Key As DefaultBoolean
        Public Property ShowUpdateCancelPanel As DefaultBoolean
    End Class

    Public Class GridOptionsHint
        Public Property ShowFooterHints As Boolean = True
    End Class

    Public Class GridOptionsLayout
        Public ReadOnly Property Columns As New GridOptionsLayoutColumns
    End Class

    Public Class GridOptionsLayoutColumns
        ''' <summary>
        ''' Neither flag is read here. RestoreLayoutFromXml only updates grid columns that it finds
        ''' by name or field name, whereas in DevExpress these flags decide which columns are kept,
        ''' added or dropped on restore.
        ''' </summary>
        Public Property AddNewColumns As Boolean = True
        Public Property RemoveOldColumns As Boolean = True
    End Class

    Public Class GridOptionsMenu
        Public Property DialogFormBorderEffect As XtraEditors.FormBorderEffect
        Public Property EnableColumnMenu As Boolean = True
        Public Property EnableFooterMenu As Boolean = True
        Public Property EnableGroupPanelMenu As Boolean = True
        Public Property ShowAddNewSummaryItem As DefaultBoolean
        Public Property ShowAutoFilterRowItem As Boolean = True
        Public Property ShowDateTimeGroupIntervalItems As Boolean = True
        Public Property ShowGroupSortSummaryItems As Boolean = True
        Public Property ShowGroupSummaryEditorItem As Boolean
        Public Property ShowSplitItem As Boolean = True
    End Class

    Public Class GridOptionsNavigation
        Public Property AutoFocusNewRow As Boolean
        Public Property AutoMoveRowFocus As Boolean = True
        Public Property UseOfficePageNavigation As Boolean = True
        Public Property UseTabKey As Boolean = True
    End Class

    Public Class GridOptionsPrint
        Public Property PrintFooter As Boolean = True
        Public Property PrintGroupFooter As Boolean = True
    End Class

    ''' <summary>Looks only: one appearance object per painted element.</summary>
    Public Class GridViewAppearances
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property Empty As New AppearanceObject
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property FocusedCell As New AppearanceObject
        Public ReadOnly Property FocusedRow As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property HideSelectionRow As New AppearanceObject
        Public ReadOnly Property HorzLine As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property RowSeparator As New AppearanceObject
        Public ReadOnly Property SelectedRow As New AppearanceObject
        Public ReadOnly Property VertLine As New AppearanceObject
    End Class

    Public Class GridView
        Inherits ColumnView
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsView As New GridOptionsView
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail
        Public ReadOnly Property OptionsEditForm As New GridOptionsEditForm
        Public ReadOnly Property OptionsHint As New GridOptionsHint
        Public ReadOnly Property OptionsLayout As New GridOptionsLayout
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsNavigation As New GridOptionsNavigation
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property GroupSummary As New GridGroupSummaryItemCollection
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property GroupPanelText As String
        Public Property NewItemRowText As String
        Public Property FixedLineWidth As Integer = 2

        Public Sub New()
            _behavior = OptionsBehavior
        End Sub

        Protected Friend Overrides ReadOnly Property ShowsNewItemRow As Boolean
            Get
                Return OptionsView.NewItemRowPosition <> NewItemRowPosition.None OrElse MyBase.ShowsNewItemRow
            End Get
        End Property

        Protected Friend Overrides ReadOnly Property IsMultiSelect As Boolean
            Get
                Return OptionsSelection.MultiSelect
            End Get
        End Property

        Protected Friend Overrides ReadOnly Property IsCheckBoxSelect As Boolean
            Get
                Return OptionsSelection.MultiSelectMode = GridMultiSelectMode.CheckBoxRowSelect
            End Get
        End Property
    End Class
End Namespace
