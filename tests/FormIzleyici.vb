''' <summary>
''' Answers the windows that the code under test opens modally: a message box is closed with
''' MesajCevabi and its text kept in Mesajlar; a form of a type given to Ac gets its action once.
''' </summary>
Public Class FormIzleyici
    Implements IDisposable
    Public ReadOnly Mesajlar As New List(Of String)
    Public MesajCevabi As DialogResult = DialogResult.OK
    Private ReadOnly islemler As New Dictionary(Of Type, Action(Of Form))
    Private ReadOnly gorulen As New HashSet(Of Form)
    Private WithEvents zamanlayici As New Timer With {.Interval = 30}

    Public Sub New(Optional cevap As DialogResult = DialogResult.OK)
        MesajCevabi = cevap
        zamanlayici.Start()
    End Sub

    Public Sub Ac(Of T As Form)(islem As Action(Of T))
        islemler(GetType(T)) = Sub(f) islem(DirectCast(f, T))
    End Sub

    Private Sub zamanlayici_Tick(sender As Object, e As EventArgs) Handles zamanlayici.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible OrElse gorulen.Contains(f) Then Continue For
            If f.GetType().FullName = "System.Windows.Forms.MessageBox+MessageBoxForm" Then
                gorulen.Add(f)
                Mesajlar.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = MesajCevabi
            ElseIf islemler.ContainsKey(f.GetType()) Then
                gorulen.Add(f)
                islemler(f.GetType())(f)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        zamanlayici.Stop()
    End Sub
End Class
