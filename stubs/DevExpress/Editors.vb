' Stand-in for DevExpress WinForms (DevExpress.XtraEditors), written for this project: forms, buttons, labels, panels
' and editors built on the WinForms controls. EditValue/Text, change events, items and check state are real;
' appearance, look-and-feel, borders, images and masks are accepted and ignored.

Namespace DevExpress.XtraEditors

    Public Enum ImageLocation
        [Default]
        TopCenter
        TopLeft
        MiddleCenter
        MiddleLeft
        MiddleRight
    End Enum
    Public Enum LabelAutoSizeMode
        [Default]
        None
        Horizontal
    End Enum
    Public Enum FindMode
        [Default]
        Always
        FindClick
    End Enum
    Public Enum FormBorderEffect
        [Default]
        Shadow
    End Enum
    Public Enum WaitAnimationOptions
        [Default]
        Panel
        Indicator
    End Enum

    Public Class XtraForm
        Inherits Form
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property FormBorderEffect As FormBorderEffect
    End Class

    Public Class XtraMessageBox
        ''' <summary>
        ''' Setting this changes nothing here, unlike DevExpress, where it lets XtraMessageBox text
        ''' carry HTML formatting tags.
        ''' </summary>
        Public Shared Property AllowHtmlText As Boolean
    End Class

    Public Class SimpleButtonImageOptions
        Public Property Image As Image
        Public Property Location As ImageLocation
    End Class

    Public Class SimpleButton
        Inherits Button
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public Property ButtonStyle As BorderStyles
        Public Property ImageLocation As ImageLocation
        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public Shadows Property BorderStyle As BorderStyles
        Public Property SuperTip As SuperToolTip
        Private _mode As LabelAutoSizeMode
        Public Sub New()
            AutoSize = True
        End Sub
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value : AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property
    End Class

    Public Class LookAndFeelSettings
        Public Property SkinName As String = ""
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings
        Public Shadows Property BorderStyle As BorderStyles
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' Shows its Text as a caption above the client area, like a group box.
    Public Class GroupControl
        Inherits PanelControl
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public Property GroupStyle As GroupStyle
        ''' <summary>
        ''' The caption is always drawn along the top edge, whatever this holds, while DevExpress
        ''' can place it on any side of the group.
        ''' </summary>
        Public Property CaptionLocation As Locations
        Private _showCaption As Boolean = True
        Public Sub New()
            Padding = New Padding(2, 20, 2, 2)
        End Sub
        Public Property ShowCaption As Boolean
            Get
                Return _showCaption
            End Get
            Set(value As Boolean)
                _showCaption = value : Padding = New Padding(2, If(value, 20, 2), 2, 2) : Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
            If _showCaption Then
                e.Graphics.FillRectangle(SystemBrushes.ControlLight, 1, 1, Width - 2, 18)
                TextRenderer.DrawText(e.Graphics, Text, Font, New Point(4, 3), ForeColor)
            End If
        End Sub
    End Class

    ' Base of the editors: a control hosting a real WinForms control (Inner) that fills it; the inner control's
    ' text, keys and clicks are the editor's own. Properties is the RepositoryItem whose events the editor raises too.
    Public MustInherit Class BaseEdit
        Inherits Control
        Protected ReadOnly Inner As Control
        Protected ReadOnly Item As RepositoryItem
        Public Event EditValueChanged As EventHandler

        Protected Sub New(inner As Control, item As RepositoryItem)
            Me.Inner = inner : Me.Item = item
            SetStyle(ControlStyles.Selectable, False)
            inner.Dock = DockStyle.Fill
            Controls.Add(inner)
            Size = New Size(100, 20)
            AddHandler inner.TextChanged, Sub(s, e) OnTextChanged(e)
            AddHandler inner.KeyDown, Sub(s, e) OnKeyDown(e)
            AddHandler inner.Click, Sub(s, e) OnClick(e)
            ' Mono keeps a multiline TextBox at one line's height until laid out again after its handle exists.
            AddHandler inner.HandleCreated, Sub() BeginInvoke(New MethodInvoker(Sub() If Not IsDisposed Then PerformLayout()))
            AddHandler item.Changed, Sub() ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return Item
            End Get
        End Property
        Public MustOverride Property EditValue As Object
        Protected MustOverride Sub ApplyProperties()

        Public Overrides Property Text As String
            Get
                Return Inner.Text
            End Get
            Set(value As String)
                Inner.Text = value
            End Set
        End Property

        Public Shadows Function Focus() As Boolean
            Return Inner.Focus()
        End Function

        Protected Overridable Sub OnEditValueChanged(e As EventArgs)
            RaiseEvent EditValueChanged(Me, e)
            Item.RaiseEditValueChanged(Me, e)
        End Sub
        Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            Item.RaiseKeyDown(Me, e)
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Item.RaiseClick(Me, e)
        End Sub
    End Class

    ' TextBox editor whose EditValue is kept in step with Text; EditValueChanged fires on every change, by code or user.
    Public Class TextEdit
        Inherits BaseEdit
        Private _value As Object
        Private _setting As Boolean

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub
        Friend Sub New(item As RepositoryItemTextEdit)
            Me.New(New TextBox, item)
        End Sub
        Friend Sub New(box As TextBox, item As RepositoryItemTextEdit)
            MyBase.New(box, item)
            ApplyProperties()
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return Item
            End Get
        End Property
        Protected ReadOnly Property Box As TextBox
            Get
                Return Inner
            End Get
        End Property

        Protected Overrides Sub ApplyProperties()
            Box.ReadOnly = Properties.ReadOnly
            ' A MaxLength of 0 or less caps input at 32767 characters here, whereas in DevExpress
            ' 0 means no limit.
            Box.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
        End Sub

        Protected Overridable Function FormatValue(value As Object) As String
            Return If(value Is Nothing OrElse IsDBNull(value), "", value.ToString)
        End Function
        Protected Overridable Function ParseText(text As String) As Object
            Return text
        End Function

        Public Overrides Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _setting = True
                Try
                    Text = FormatValue(value)
                Finally
                    _setting = False
                End Try
                SetValue(value)
            End Set
        End Property

        Private Sub SetValue(value As Object)
            If Object.Equals(value, _value) Then Return
            _value = value
            If Not Item.IsLoading Then OnEditValueChanged(EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not _setting Then SetValue(ParseText(Text))
        End Sub
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            Me.New(New RepositoryItemMemoEdit)
        End Sub
        Friend Sub New(item As RepositoryItemMemoEdit)
            MyBase.New(New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical}, item)
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return Item
            End Get
        End Property
    End Class

    ' TextEdit with a small button at its right edge that raises ButtonClick.
    Public Class ButtonEdit
        Inherits TextEdit
        ' One font for every such button: fonts left to the finalizer are freed by libgdiplus on its thread,
        ' which can crash Mono while the window thread draws.
        Private Shared ReadOnly buttonFont As New Font(SystemFonts.DefaultFont.FontFamily, 6)
        ''' <summary>
        ''' Only this one button is ever shown, whatever Properties.Buttons holds; DevExpress draws
        ''' each EditorButton in that collection.
        ''' </summary>
        Private ReadOnly _button As New Button With {.Dock = DockStyle.Right, .Width = 20, .Text = "…", .TabStop = False, .Font = buttonFont}
        Public Event ButtonClick As ButtonPressedEventHandler

        Public Sub New()
            Me.New(New RepositoryItemButtonEdit)
        End Sub
        Friend Sub New(item As RepositoryItemButtonEdit)
            MyBase.New(New TextBox, item)
            Controls.Add(_button)
            AddHandler _button.Click, Sub(s, e)
                                          OnClick(e)
                                          OnButtonPressed()
                                      End Sub
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return Item
            End Get
        End Property
        Protected Property ButtonText As String
            Get
                Return _button.Text
            End Get
            Set(value As String)
                _button.Text = value
            End Set
        End Property

        Protected Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            ' Any style but Standard only makes the box read-only, so HideTextEditor still shows
            ' the text, where DevExpress hides the text area.
            If Properties.TextEditStyle <> TextEditStyles.Standard Then Box.ReadOnly = True : Box.BackColor = SystemColors.Window
        End Sub

        Protected Overridable Sub OnButtonPressed()
            ' Every press reports Buttons(0), or a new EditorButton when the list is empty, so
            ' handlers cannot tell buttons apart as they can in DevExpress, which passes the
            ' button actually pressed.
            Dim e As New ButtonPressedEventArgs(If(Properties.Buttons.Count > 0, Properties.Buttons(0), New EditorButton()))
            RaiseEvent ButtonClick(Me, e)
            Properties.RaiseButtonClick(Me, e)
        End Sub

        ' Shows a control in a drop-down below the editor.
        Protected Sub ShowPopup(content As Control)
            content.Font = Font
            Dim dd As New ToolStripDropDown With {.Padding = Padding.Empty}
            dd.Items.Add(New ToolStripControlHost(content) With {.Margin = Padding.Empty, .Padding = Padding.Empty})
            dd.Show(Me, New Point(0, Height))
        End Sub
    End Class

    ' ButtonEdit whose button drops down Properties.Items; SelectedIndex/SelectedItem pick from them.
    ' SelectedIndexChanged and EditValueChanged fire whenever the value changes, by code or user.
    Public Class ComboBoxEdit
        Inherits ButtonEdit
        Public Event SelectedIndexChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemComboBox)
        End Sub
        Friend Sub New(item As RepositoryItemComboBox)
            MyBase.New(item)
            ButtonText = "▼"
            AddHandler Box.Click, Sub() If Properties.TextEditStyle <> TextEditStyles.Standard Then OnButtonPressed()
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return Item
            End Get
        End Property

        Public Property SelectedIndex As Integer
            Get
                For i = 0 To Properties.Items.Count - 1
                    If Object.Equals(Properties.Items(i), EditValue) OrElse FormatValue(Properties.Items(i)) = Text Then Return i
                Next
                Return -1
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value), Nothing)
            End Set
        End Property

        Public Property SelectedItem As Object
            Get
                Dim i = SelectedIndex
                Return If(i >= 0, Properties.Items(i), Nothing)
            End Get
            Set(value As Object)
                EditValue = value
            End Set
        End Property

        Protected Overrides Sub OnEditValueChanged(e As EventArgs)
            MyBase.OnEditValueChanged(e)
            ' This is raised even when the index stays the same, as when typed text matches no
            ' item and SelectedIndex stays -1; DevExpress raises SelectedIndexChanged only when
            ' the index moves.
            RaiseEvent SelectedIndexChanged(Me, e)
        End Sub

        Protected Overrides Sub OnButtonPressed()
            MyBase.OnButtonPressed()
            If Properties.ReadOnly Then Return
            Dim list As New ListBox With {.Width = Math.Max(Width, 80), .IntegralHeight = False, .Font = Font}
            For Each i In Properties.Items : list.Items.Add(i) : Next
            list.Height = Math.Min(200, Math.Max(1, list.Items.Count) * list.ItemHeight + 4)
            list.SelectedIndex = SelectedIndex
            AddHandler list.Click, Sub()
                                       If list.SelectedIndex >= 0 Then SelectedIndex = list.SelectedIndex
                                       CType(list.Parent, ToolStripDropDown)?.Close()
                                   End Sub
            ShowPopup(list)
        End Sub
    End Class

    ' ButtonEdit holding a date: Text "dd.MM.yyyy", EditValue a Date (Nothing when empty); the button opens a calendar.
    Public Class DateEdit
        Inherits ButtonEdit
        Public Sub New()
            Me.New(New RepositoryItemDateEdit)
        End Sub
        Friend Sub New(item As RepositoryItemDateEdit)
            MyBase.New(item)
            ButtonText = "▼"
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return Item
            End Get
        End Property

        Protected Overrides Function FormatValue(value As Object) As String
            ' The text is always in this fixed pattern, whatever the culture, DisplayFormat or
            ' Mask; DevExpress by default follows the current culture's short date pattern.
            If TypeOf value Is Date Then Return CDate(value).ToString("dd.MM.yyyy")
            Return MyBase.FormatValue(value)
        End Function
        Protected Overrides Function ParseText(text As String) As Object
            Dim d As Date
            If Date.TryParseExact(text, "dd.MM.yyyy", Nothing, Globalization.DateTimeStyles.None, d) OrElse Date.TryParse(text, d) Then Return d
            Return Nothing
        End Function

        Protected Overrides Sub OnButtonPressed()
            MyBase.OnButtonPressed()
            If Properties.ReadOnly Then Return
            Dim cal As New MonthCalendar With {.MaxSelectionCount = 1}
            If TypeOf EditValue Is Date Then cal.SetDate(CDate(EditValue))
            AddHandler cal.DateSelected, Sub(s, a)
                                             EditValue = a.Start.Date
                                             CType(cal.Parent, ToolStripDropDown)?.Close()
                                         End Sub
            ShowPopup(cal)
        End Sub
    End Class

    ' CheckBox editor showing Properties.Caption; EditValue is Checked.
    Public Class CheckEdit
        Inherits BaseEdit
        Private _caption As String = ""
        Public Event CheckedChanged As EventHandler

        Public Sub New()
            Me.New(New RepositoryItemCheckEdit)
        End Sub
        Friend Sub New(item As RepositoryItemCheckEdit)
            MyBase.New(New CheckBox, item)
            AddHandler Box.CheckedChanged, Sub(s, e) If Not Item.IsLoading Then OnCheckedChanged(e)
            ApplyProperties()
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return Item
            End Get
        End Property
        Private ReadOnly Property Box As CheckBox
            Get
                Return Inner
            End Get
        End Property
        Protected Overrides Sub ApplyProperties()
            Box.AutoCheck = Not Properties.ReadOnly
            If Properties.Caption <> _caption Then _caption = Properties.Caption : Text = _caption
        End Sub

        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                Box.Checked = value
            End Set
        End Property
        Public Overrides Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                ' Nothing and DBNull give False and the getter always returns a Boolean, so there
                ' is no third state, unlike DevExpress CheckEdit, which can hold an indeterminate
                ' value when AllowGrayed is set.
                Checked = value IsNot Nothing AndAlso Not IsDBNull(value) AndAlso CBool(value)
            End Set
        End Property

        Protected Overridable Sub OnCheckedChanged(e As EventArgs)
            RaiseEvent CheckedChanged(Me, e)
            OnEditValueChanged(e)
        End Sub
    End Class

    ' Draws Symbology.GetFinalText(Text) as a caption; no bars.
    Public Class BarCodeControl
        Inherits Control
        Public Property Symbology As XtraPrinting.BarCode.BarCodeGeneratorBase = New XtraPrinting.BarCode.Code128Generator
        Public Property AutoModule As Boolean
        Public Property [Module] As Double
        Public Property BorderStyle As BorderStyles
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e) : Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Symbology.GetFinalText(Text), Font, ClientRectangle, ForeColor)
        End Sub
    End Class

End Namespace
