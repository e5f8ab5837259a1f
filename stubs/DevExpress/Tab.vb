' Stand-in for DevExpress WinForms (DevExpress.XtraTab), written for this project: real tabs on TabControl/TabPage.
' Header looks are accepted and ignored.

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top
        Right
    End Enum
    Public Enum TabOrientation
        [Default]
        Horizontal
    End Enum

    Public Class PageAppearance
        Public ReadOnly Property Header As New AppearanceObject
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize
        Public ReadOnly Property AppearancePage As New PageAppearance
        Public Property HeaderAutoFill As DefaultBoolean
        Public Property ShowTabHeader As DefaultBoolean
        Public Property HeaderLocation As TabHeaderLocation
        Public Property HeaderOrientation As TabOrientation
        Public Property TabPageWidth As Integer
        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If TabPages.Contains(value) Then SelectedTab = value
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TabPageImageOptions
        Public Property Image As Image
    End Class

    ' PageVisible = False takes the page out of its tab control; True puts it back at the end.
    Public Class XtraTabPage
        Inherits TabPage
        Public ReadOnly Property ImageOptions As New TabPageImageOptions
        Private _owner As TabControl
        ''' <summary>
        ''' DevExpress keeps a hidden page in TabPages at its place; here the page leaves the
        ''' collection while hidden, so TabPages.Count and the other pages' indexes change.
        ''' </summary>
        Public Property PageVisible As Boolean
            Get
                Return _owner Is Nothing
            End Get
            Set(value As Boolean)
                If Not value AndAlso _owner Is Nothing AndAlso TypeOf Parent Is TabControl Then
                    _owner = Parent : _owner.TabPages.Remove(Me)
                ElseIf value AndAlso _owner IsNot Nothing Then
                    _owner.TabPages.Add(Me) : _owner = Nothing
                End If
            End Set
        End Property
    End Class

End Namespace
