''' <summary>
''' Stand-in for the HizliService e-invoice portal (the WCF service behind the library's HizliService
''' reference, basicHttpBinding): answers the one operation the library calls, GetGibUserList, with
''' the taxpayer of mukellefler.xml whose Identifier is VERGINO, after checking the "username" and
''' "password" HTTP headers that Cari.CariEFaturaMukellefSorgula sends against the file's account.
''' Listens on 127.0.0.1 only. Start: mono HizliService.exe [PORT, default 18432] [mukellefler.xml]
''' </summary>
Module Program
    ReadOnly S As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    ReadOnly T As XNamespace = "http://tempuri.org/"
    ReadOnly A As XNamespace = "http://schemas.datacontract.org/2004/07/HizliWebApp.Services"

    Sub Main(args As String())
        Dim port As String = If(args.Length > 0, args(0), "18432")
        Dim veri As XElement = XElement.Load(If(args.Length > 1, args(1), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "mukellefler.xml")))
        Dim dinleyici As New HttpListener()
        dinleyici.Prefixes.Add("http://127.0.0.1:" & port & "/")
        dinleyici.Start()
        Console.WriteLine("HizliService stand-in on http://127.0.0.1:" & port)
        Do
            Dim ctx As HttpListenerContext = dinleyici.GetContext()
            Dim cevap As XElement
            Try
                Dim istek As XElement = XElement.Load(ctx.Request.InputStream).Descendants(T + "GetGibUserList").Single()
                If ctx.Request.Headers("username") <> CStr(veri.@username) OrElse ctx.Request.Headers("password") <> CStr(veri.@password) Then
                    cevap = Sonuc(False, "Kullanıcı Adı veya Şifre Hatalı!")
                Else
                    ' PK asks for the inbox alias, GB for the sender alias. TIP is not looked at.
                    Dim pk As String = istek.Element(T + "PK").Value
                    Dim bulunan = veri.Elements("GibUser").Where(Function(g) CStr(g.@Identifier) = istek.Element(T + "VERGINO").Value).ToList()
                    cevap = Sonuc(bulunan.Count > 0, If(bulunan.Count > 0, "Başarılı", "Mükellef Bulunamadı!"),
                                  New XElement(A + "gibUserLists", bulunan.Select(Function(g) New XElement(A + "GibUser",
                                      New XElement(A + "Alias", CStr(g.Attribute(If(pk = "GB", "GB", "PK")))),
                                      New XElement(A + "Identifier", CStr(g.@Identifier)),
                                      New XElement(A + "Title", CStr(g.@Title)),
                                      New XElement(A + "Type", CStr(g.@Type))))))
                End If
            Catch ex As Exception
                ' Anything but a GetGibUserList request gets a SOAP fault.
                ctx.Response.StatusCode = 500
                cevap = New XElement(S + "Fault", New XElement("faultcode", "s:Client"), New XElement("faultstring", ex.Message))
            End Try
            Dim bayt As Byte() = Text.Encoding.UTF8.GetBytes(New XElement(S + "Envelope", New XAttribute(XNamespace.Xmlns + "s", S), New XElement(S + "Body", cevap)).ToString(SaveOptions.DisableFormatting))
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.OutputStream.Write(bayt, 0, bayt.Length)
            ctx.Response.Close()
        Loop
    End Sub

    ' GetGibUserListResult: ResponseMessage's IsSucceeded and Message, then GibUserList's members, in the
    ' data contract's order.
    Function Sonuc(basarili As Boolean, mesaj As String, ParamArray liste As XElement()) As XElement
        Return New XElement(T + "GetGibUserListResponse", New XElement(T + "GetGibUserListResult",
            New XAttribute(XNamespace.Xmlns + "a", A), New XAttribute(XNamespace.Xmlns + "i", "http://www.w3.org/2001/XMLSchema-instance"),
            New XElement(A + "IsSucceeded", basarili), New XElement(A + "Message", mesaj), liste))
    End Function
End Module
