' Stand-in for DevExpress WinForms (DevExpress.XtraEditors.Repository, .Controls, .Mask), written for this project.
' A RepositoryItem holds an editor's settings (editor.Properties) or an in-grid column's editor (GridColumn.ColumnEdit);
' editors raise its events too, so handlers on an item work for editors made by CreateEditor. Looks are ignored.

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        Simple
        Flat
        HotFlat
        UltraFlat
        Style3D
        Office2003
        NoBorder
    End Enum
    ''' <summary>
    ''' Only two of the button kinds DevExpress offers are here, so code that uses any other kind,
    ''' such as Close or Search, does not compile against this stub.
    ''' </summary>
    Public Enum ButtonPredefines
        Ellipsis
        Combo
    End Enum
    Public Enum TextEditStyles
        Standard
        HideTextEditor
        DisableTextEditor
    End Enum
    Public Enum CheckStyles
        Standard
        Style2
    End Enum
    Public Enum StyleIndeterminate
        Grayed
    End Enum

    Public Class EditorButton
        Public Property Kind As ButtonPredefines = ButtonPredefines.Ellipsis
        Public Sub New()
        End Sub
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Public Sub AddRange(buttons As EditorButton())
            For Each b In buttons : Add(b) : Next
        End Sub
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public ReadOnly Property Button As EditorButton
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
    End Class
    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Friend Event Changed As EventHandler
        Public Sub AddRange(values As Object())
            For Each v In values : Items.Add(v) : Next
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item) : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item) : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index) : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Mask
    ''' <summary>
    ''' Only three mask types are here; DevExpress also has kinds such as DateTime, Simple and
    ''' Regular.
    ''' </summary>
    Public Enum MaskType
        None
        Numeric
        RegEx
    End Enum
    Public Class MaskProperties
        Public Property EditMask As String = ""
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Enum CalendarView
        [Default]
        Classic
        Vista
    End Enum

    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Public Property Name As String = ""
        Public Property AutoHeight As Boolean = True
        Public Property NullText As String = ""
        Public Property AllowNullInput As DefaultBoolean = DefaultBoolean.Default
        Public Property BorderStyle As BorderStyles
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Private _readOnly As Boolean
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnChanged()
            End Set
        End Property

        ' Raised by the editor that uses this item (its own editor or one made by CreateEditor).
        Public Event EditValueChanged As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event Click As EventHandler
        Friend Event Changed As EventHandler
        Friend Sub RaiseEditValueChanged(sender As Object, e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Friend Sub RaiseKeyDown(sender As Object, e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Friend Sub RaiseClick(sender As Object, e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Protected Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' An editor control that uses this item as its Properties (for in-grid editing).
        Public Overridable Function CreateEditor() As Control
            Return New TextEdit()
        End Function

        ' Between BeginInit and EndInit (the designer's InitializeComponent) editors raise no change events.
        Private _init As Integer
        Friend ReadOnly Property IsLoading As Boolean
            Get
                Return _init > 0
            End Get
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init -= 1
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Public ReadOnly Property Mask As New Mask.MaskProperties
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Private _maxLength As Integer
        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value : OnChanged()
            End Set
        End Property
        Public Overrides Function CreateEditor() As Control
            Return New TextEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Overrides Function CreateEditor() As Control
            Return New MemoEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Private _style As TextEditStyles
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : OnChanged()
            End Set
        End Property
        Public Event ButtonClick As ButtonPressedEventHandler
        Friend Sub RaiseButtonClick(sender As Object, e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Overrides Function CreateEditor() As Control
            Return New ButtonEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Sub New()
            AddHandler Items.Changed, Sub() OnChanged()
        End Sub
        Public ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return Me
            End Get
        End Property
        Public Overrides Function CreateEditor() As Control
            Return New ComboBoxEdit(Me)
        End Function
    End Class

    ''' <summary>
    ''' This item has no CreateEditor of its own, so it inherits the one that gives a ButtonEdit,
    ''' where DevExpress gives a TimeEdit.
    ''' </summary>
    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public Property CalendarView As CalendarView
        Public Property CloseUpKey As KeyShortcut
        Public Property VistaDisplayMode As DefaultBoolean = DefaultBoolean.Default
        Public Overrides Function CreateEditor() As Control
            Return New DateEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        ''' <summary>
        ''' Gives a plain TextEdit with no spin buttons, where DevExpress gives a SpinEdit.
        ''' </summary>
        Public Overrides Function CreateEditor() As Control
            Return New TextEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Property ButtonsStyle As BorderStyles
        Public Property Image As Image
        Public Property ImageAlignment As HorzAlignment
        Public Property StartKey As KeyShortcut
        ''' <summary>
        ''' Gives a plain TextEdit, where DevExpress gives a HyperLinkEdit that opens its link.
        ''' </summary>
        Public Overrides Function CreateEditor() As Control
            Return New TextEdit(Me)
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = ""
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value : OnChanged()
            End Set
        End Property
        Public Property CheckStyle As CheckStyles
        Public Property NullStyle As StyleIndeterminate
        Public Property DisplayValueChecked As String = ""
        Public Property DisplayValueUnchecked As String = ""
        Public Property DisplayValueGrayed As String = ""
        Public Overrides Function CreateEditor() As Control
            Return New CheckEdit(Me)
        End Function
    End Class

End Namespace
