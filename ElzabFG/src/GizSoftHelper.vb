' Fetches product price data over HTTP from a REST service through RestSharp, then turns each JSON
' reply into a DataTable with Newtonsoft.Json. getGizStokBilgi first calls getGizToken to get a
' bearer token, then uses it for a single barcode lookup at one location. Both methods clean the
' raw response text in the same way before deserializing: they cut the first and last characters,
' strip escape sequences, then wrap the result in array brackets so DataTable conversion accepts
' it. No state is shared between calls, so every stock lookup also requests a new token.
Imports System.Net

Imports RestSharp
Imports System
Imports Newtonsoft.Json
Public Class GizSoftHelper
    ''' <summary>
    ''' Builds the login body by string concatenation, posts it to ApiURL/Token and returns the
    ''' access_token field. Any exception is returned as text rather than thrown, so callers receive
    ''' a string either way.
    ''' </summary>
    Public Shared Function getGizToken(ApiURL As String, ApiArea As String, ApiMemberId As String, ApiUsername As String, ApiPassword As String) As String
        Try
            Dim client = New RestClient(ApiURL & "/Token")
            client.Timeout = -1
            Dim request = New RestRequest(Method.POST)
            request.AddHeader("Authorization", "Bearer {{Token}}")
            request.AddHeader("Content-Type", "application/json")
            request.AddParameter("application/json", "{" & vbNewLine & _
                                 """ApiArea"": """ & ApiArea & """," & vbNewLine & _
                                 """MemberID"": """ & ApiMemberId & """," & vbNewLine & _
                                 """UserName"": """ & ApiUsername & """," & vbNewLine & _
                                 """Password"": """ & ApiPassword & """" & vbNewLine & _
                                "}", ParameterType.RequestBody)
            Dim response As IRestResponse = client.Execute(request)
            Dim gizSonuc As String
            gizSonuc = response.Content
            gizSonuc = gizSonuc.Remove(0, 1)
            gizSonuc = gizSonuc.Remove(gizSonuc.Length - 1, 1)
            ' VB strings have no escapes, so this removes the two-character text backslash-r, not
            ' a carriage return; the next line does the same for backslash-n.
            gizSonuc = gizSonuc.Replace("\r", "")
            gizSonuc = gizSonuc.Replace("\n", "")
            gizSonuc = gizSonuc.Replace("\", "")
            gizSonuc = "[{" & gizSonuc & "}]"
            Dim GizStokTable As DataTable = CType(JsonConvert.DeserializeObject(gizSonuc, GetType(DataTable)), DataTable)

            Return GizStokTable.Rows(0)("access_token").ToString

        Catch ex As Exception
            ' The error text goes back in place of a token.
            Return "Hata - " & ex.Message.ToString
        End Try
    End Function

    ''' <summary>
    ''' Returns a one-row table named Sonuc with columns urunadi and fiyat. The catch is empty, so
    ''' any failure returns Nothing.
    ''' </summary>
    Public Shared Function getGizStokBilgi(ApiURL As String, ApiArea As String, ApiMemberId As String, ApiUsername As String, ApiPassword As String, Barkod As String, locationId As String) As DataTable
        Try
            Dim gizToken As String = ""
            ' Whatever getGizToken returns, including its error text, goes into the Authorization
            ' header unchanged.
            gizToken = getGizToken(ApiURL, ApiArea, ApiMemberId, ApiUsername, ApiPassword)
            Dim client = New RestClient(ApiURL & "/api/Product/GetStorePrice?LocationID=" & locationId & "&Barcode=" & Barkod & "")
            client.Timeout = -1
            Dim request = New RestRequest(Method.GET)
            request.AddHeader("Authorization", "Bearer " & gizToken & "")
            request.AddHeader("Content-Type", "application/json")
            Dim response As IRestResponse = client.Execute(request)
            Dim gizSonuc As String
            gizSonuc = response.Content
            gizSonuc = gizSonuc.Remove(0, 1)
            gizSonuc = gizSonuc.Remove(gizSonuc.Length - 1, 1)
            gizSonuc = gizSonuc.Replace("\r", "")
            gizSonuc = gizSonuc.Replace("\n", "")
            gizSonuc = gizSonuc.Replace("\", "")
            ' Only square brackets are added here, unlike the token call, so the cleaned content
            ' must already be a JSON object.
            gizSonuc = "[" & gizSonuc & "]"
            Dim GizStokTable As DataTable = CType(JsonConvert.DeserializeObject(gizSonuc, GetType(DataTable)), DataTable)
            Dim dtSonuc As New DataTable
            dtSonuc.Columns.Add("urunadi", GetType(String))
            dtSonuc.Columns.Add("fiyat", GetType(String))
            ' Only the first row is read. The dot is swapped for a comma before Convert.ToDecimal,
            ' which parses using the current culture; under a comma-decimal culture "12.50"
            ' becomes "12,50" and parses as 12.5.
            dtSonuc.Rows.Add(GizStokTable.Rows(0)("ProductName").ToString, Convert.ToDecimal(GizStokTable.Rows(0)("CampaignPrice").ToString.Replace(".", ",")))
            dtSonuc.TableName = "Sonuc"
            Return dtSonuc

        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Its property names match the JSON keys read above, such as ProductName and CampaignPrice.
    ''' </summary>
    Class GizStokModel
        Public Property Barcode As String
        Public Property ProductID As Integer
        Public Property ProductName As String
        Public Property PriceName As String
        Public Property PromotionID As Object
        Public Property PromotionName As Object
        Public Property BeginDate As Object
        Public Property EndDate As Object
        Public Property PriceValue As Single
        Public Property CampaignPrice As Single
    End Class
End Class
