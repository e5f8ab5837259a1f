''' <summary>Members by name, for the forms whose controls and handlers are Friend or Private.</summary>
Public Module Uyeler
    Private Const BF = Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>A property's or field's value.</summary>
    Public Function C(o As Object, ad As String) As Object
        Dim p = o.GetType().GetProperty(ad, BF)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(ad, BF).GetValue(o))
    End Function

    ''' <summary>Runs a Sub by name; a handler gets (Nothing, EventArgs.Empty) unless arguments are given.</summary>
    Public Sub Cagir(o As Object, ad As String, ParamArray a() As Object)
        Dim m = o.GetType().GetMethod(ad, BF)
        m.Invoke(o, If(a.Length = 0 AndAlso m.GetParameters().Length = 2, New Object() {Nothing, EventArgs.Empty}, a))
    End Sub

    ''' <summary>Lets the message loop (and the forms' timers) run for ms milliseconds.</summary>
    Public Sub Bekle(Optional ms As Integer = 300)
        Dim son = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < son
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
