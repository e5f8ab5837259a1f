''' <summary>
''' Stand-in for the GizSoft REST API, for ElzabFG's GizSoftHelper: POST /Token answers a bearer
''' token for the account in data.json, GET /api/Product/GetStorePrice answers a product of
''' data.json by barcode to a holder of such a token. Listens on 127.0.0.1 only.
''' Start: mono GizSoft.exe PORT [data.json]
''' </summary>
Module Program
    Sub Main(args As String())
        Dim veri As JObject = JObject.Parse(IO.File.ReadAllText(If(args.Length > 1, args(1), IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data.json"))))
        Dim tokenlar As New HashSet(Of String)
        Dim dinleyici As New HttpListener()
        dinleyici.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        dinleyici.Start()
        Console.WriteLine("GizSoft stand-in on http://127.0.0.1:" & args(0))
        Do
            Dim ctx As HttpListenerContext = dinleyici.GetContext()
            Dim durum As Integer = 200
            Dim cevap As String
            If ctx.Request.HttpMethod = "POST" AndAlso ctx.Request.Url.AbsolutePath = "/Token" Then
                ' The helper sends a JSON body {ApiArea, MemberID, UserName, Password}.
                Dim istek As JObject = JObject.Parse(New IO.StreamReader(ctx.Request.InputStream).ReadToEnd())
                If {"ApiArea", "MemberID", "UserName", "Password"}.All(Function(k) CStr(istek(k)) = CStr(veri("Account")(k))) Then
                    Dim token As String = Guid.NewGuid().ToString("N")
                    tokenlar.Add(token)
                    cevap = New JObject(New JProperty("access_token", token), New JProperty("token_type", "bearer"), New JProperty("expires_in", 86399)).ToString(Formatting.None)
                Else
                    durum = 400
                    cevap = "{""error"":""invalid_grant"",""error_description"":""The user name or password is incorrect.""}"
                End If
            ElseIf ctx.Request.HttpMethod = "GET" AndAlso ctx.Request.Url.AbsolutePath = "/api/Product/GetStorePrice" Then
                Dim urun As JToken = veri("Products").FirstOrDefault(Function(p) CStr(p("Barcode")) = ctx.Request.QueryString("Barcode"))
                If Not tokenlar.Contains(If(ctx.Request.Headers("Authorization"), "").Replace("Bearer ", "")) Then
                    durum = 401
                    cevap = "{""Message"":""Authorization has been denied for this request.""}"
                ElseIf urun Is Nothing Then
                    durum = 404
                    cevap = "{""Message"":""Product not found.""}"
                Else
                    ' The product goes out as a JSON string holding the object, as the helper expects.
                    cevap = JsonConvert.SerializeObject(urun.ToString(Formatting.None))
                End If
            Else
                durum = 404
                cevap = "{""Message"":""No HTTP resource was found that matches the request URI.""}"
            End If
            Dim bayt As Byte() = Text.Encoding.UTF8.GetBytes(cevap)
            ctx.Response.StatusCode = durum
            ctx.Response.ContentType = "application/json; charset=utf-8"
            ctx.Response.OutputStream.Write(bayt, 0, bayt.Length)
            ctx.Response.Close()
        Loop
    End Sub
End Module
