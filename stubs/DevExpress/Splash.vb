' Stand-in for DevExpress WinForms (DevExpress.XtraSplashScreen, DevExpress.XtraWaitForm), written for this project:
' a wait form shown non-modally and closed again, and a progress panel that shows its caption.

Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Private Shared _form As Form
        ''' <summary>
        ''' The form is made and shown on the calling thread, so it repaints only while that thread
        ''' handles messages; DevExpress runs a wait form on its own thread.
        ''' </summary>
        Public Shared Sub ShowForm(formType As Type)
            _form = CType(Activator.CreateInstance(formType), Form)
            _form.Show()
            _form.Refresh()
        End Sub
        Public Shared Sub CloseForm()
            If _form Is Nothing Then Throw New InvalidOperationException("Splash form has not been displayed.")
            _form.Close() : _form = Nothing
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraWaitForm
    Public Class ProgressPanel
        Inherits Control
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        Public ReadOnly Property AppearanceDescription As New AppearanceObject
        Public Property Caption As String = ""
        Public Property Description As String = ""
        Public Property ShowDescription As Boolean = True
        Public Property BarAnimationElementThickness As Integer
        Public Property ImageHorzOffset As Integer
        Public Property BorderStyle As BorderStyles
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            TextRenderer.DrawText(e.Graphics, Caption & If(ShowDescription, vbCrLf & Description, ""), Font, ClientRectangle, ForeColor)
        End Sub
    End Class
End Namespace
