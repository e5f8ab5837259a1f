' Stand-in for DevExpress WinForms (DevExpress.Utils, DevExpress.Data), written for this project:
' enums, format-info and appearance objects shared by editors and grid. Appearance is accepted and ignored.

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum
    ''' <summary>
    ''' Near is left out; DevExpress puts it between Default and Center, so Center and Far have
    ''' other numeric values than in the real enum.
    ''' </summary>
    Public Enum HorzAlignment
        [Default]
        Center
        Far
    End Enum
    Public Enum VertAlignment
        [Default]
        Center
    End Enum
    Public Enum FormatType
        None
        Numeric
        DateTime
        Custom
    End Enum
    Public Enum GroupStyle
        [Default]
        Title
        Light
        Card
    End Enum
    Public Enum Locations
        [Default]
        Left
        Top
        Right
    End Enum
    Public Enum GroupElementLocation
        [Default]
        AfterText
    End Enum

    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType = FormatType.None
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseImageAlign As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property ForeColor As Color
        Public Property Font As Font
        Public Property GradientMode As LinearGradientMode
        Public Property Image As Image
        Public Property ImageAlign As ContentAlignment
        Public ReadOnly Property TextOptions As New TextOptions
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    Public Class KeyShortcut
        Public ReadOnly Property Key As Keys
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ToolTipImageOptions
        Public Property Image As Image
    End Class

    Public MustInherit Class BaseToolTipItem
        Public Property Text As String = ""
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property ImageOptions As New ToolTipImageOptions
    End Class
    Public Class ToolTipItem
        Inherits BaseToolTipItem
        Public Property LeftIndent As Integer
    End Class
    Public Class ToolTipTitleItem
        Inherits BaseToolTipItem
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of BaseToolTipItem)
    End Class

End Namespace

Namespace DevExpress.Data
    ''' <summary>
    ''' Only Sum and Count are here, of the summary types DevExpress offers.
    ''' </summary>
    Public Enum SummaryItemType
        Sum
        Count
    End Enum
    Public Enum UnboundColumnType
        Bound
        [String]
    End Enum
End Namespace
