' Stand-in for DevExpress WinForms (XtraGrid export), written for this project: ExportToHtml/Pdf/Xlsx write the view's
' visible columns and rows as a plain HTML table, a minimal text PDF and a minimal one-sheet workbook.

Namespace DevExpress.XtraGrid

    Friend Module GridExport

        Sub Html(view As ColumnView, path As String)
            Dim t = view.ExportTable()
            Dim sb As New StringBuilder("<html><head><meta charset=""utf-8""></head><body><table border=""1"">")
            For i = 0 To t.Count - 1
                Dim tag = If(i = 0, "th", "td")
                sb.Append("<tr>")
                For Each s In t(i)
                    sb.Append("<" & tag & ">" & Net.WebUtility.HtmlEncode(s) & "</" & tag & ">")
                Next
                sb.Append("</tr>")
            Next
            File.WriteAllText(path, sb.Append("</table></body></html>").ToString(), Encoding.UTF8)
        End Sub

        ''' <summary>Courier text lines, 50 to an A4 landscape page.</summary>
        Sub Pdf(view As ColumnView, path As String)
            Dim t = view.ExportTable()
            Dim widths = Enumerable.Range(0, t(0).Length).Select(Function(c) Math.Min(30, t.Max(Function(r) r(c).Length))).ToArray()
            Dim lines = t.Select(Function(r) String.Join(" ", r.Select(Function(s, c) Left(s, widths(c)).PadRight(widths(c))))).ToList()
            Dim pages = lines.Select(Function(l, i) New With {l, i}).GroupBy(Function(x) x.i \ 50).Select(Function(g) g.Select(Function(x) x.l).ToList()).ToList()
            If pages.Count = 0 Then pages.Add(New List(Of String))
            Dim objs As New List(Of String) From {"<< /Type /Catalog /Pages 2 0 R >>", "", "<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"}
            Dim kids As New List(Of String)
            For Each p In pages
                Dim s As New StringBuilder("BT /F1 8 Tf 10 TL 20 570 Td")
                For Each l In p
                    s.Append(" (" & l.Replace("\", "\\").Replace("(", "\(").Replace(")", "\)") & ") Tj T*")
                Next
                s.Append(" ET")
                objs.Add("<< /Length " & s.Length & " >>" & vbLf & "stream" & vbLf & s.ToString() & vbLf & "endstream")
                objs.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 842 595] /Resources << /Font << /F1 3 0 R >> >> /Contents " & objs.Count & " 0 R >>")
                kids.Add(objs.Count & " 0 R")
            Next
            objs(1) = "<< /Type /Pages /Kids [" & String.Join(" ", kids) & "] /Count " & kids.Count & " >>"
            Dim body As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i = 0 To objs.Count - 1
                offsets.Add(body.Length)
                body.Append((i + 1) & " 0 obj" & vbLf & objs(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref = body.Length
            body.Append("xref" & vbLf & "0 " & (objs.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o In offsets
                body.Append(o.ToString("D10") & " 00000 n " & vbLf)
            Next
            body.Append("trailer" & vbLf & "<< /Size " & (objs.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            ' Characters are written one byte each. The six listed letters become plain ASCII
            ' letters, and any other character above 255 becomes '?'. DevExpress's own PDF export
            ' keeps such text as written.
            Dim text = body.ToString().Replace("ş", "s").Replace("Ş", "S").Replace("ğ", "g").Replace("Ğ", "G").Replace("ı", "i").Replace("İ", "I")
            File.WriteAllBytes(path, text.Select(Function(ch) If(AscW(ch) < 256, CByte(AscW(ch)), CByte(63))).ToArray())
        End Sub

        ''' <summary>One sheet: captions, then the rows (numbers as numbers, the rest as shown).</summary>
        Sub Xlsx(view As ColumnView, path As String, sheetName As String)
            Dim t = view.ExportTable()
            Dim m As XNamespace = "http://schemas.openxmlformats.org/spreadsheetml/2006/main"
            Dim rel = "http://schemas.openxmlformats.org/officeDocument/2006/relationships"
            Dim pkg = "http://schemas.openxmlformats.org/package/2006/"
            Dim rows As New XElement(m + "sheetData")
            For i = 0 To t.Count - 1
                Dim row As New XElement(m + "row", New XAttribute("r", i + 1))
                For c = 0 To t(i).Length - 1
                    Dim v = If(i = 0, Nothing, view.ExportValue(i - 1, c))
                    Dim cell As New XElement(m + "c", New XAttribute("r", ChrW(65 + c Mod 26) & (i + 1)))
                    If c >= 26 Then cell.@r = ChrW(64 + c \ 26) & cell.@r
                    ' Only these numeric types become number cells. Dates and every other value go
                    ' in as their display text, whereas DevExpress's XLSX export writes dates as
                    ' date cells.
                    If TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                        cell.Add(New XElement(m + "v", Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
                    Else
                        cell.Add(New XAttribute("t", "inlineStr"), New XElement(m + "is", New XElement(m + "t", t(i)(c))))
                    End If
                    row.Add(cell)
                Next
                rows.Add(row)
            Next
            Dim parts As New Dictionary(Of String, String) From {
                {"[Content_Types].xml", "<Types xmlns=""" & pkg & "content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/><Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/><Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/></Types>"},
                {"_rels/.rels", "<Relationships xmlns=""" & pkg & "relationships""><Relationship Id=""rId1"" Type=""" & rel & "/officeDocument"" Target=""xl/workbook.xml""/></Relationships>"},
                {"xl/workbook.xml", New XElement(m + "workbook", New XAttribute(XNamespace.Xmlns + "r", rel), New XElement(m + "sheets", New XElement(m + "sheet", New XAttribute("name", sheetName), New XAttribute("sheetId", 1), New XAttribute(XName.Get("id", rel), "rId1")))).ToString(SaveOptions.DisableFormatting)},
                {"xl/_rels/workbook.xml.rels", "<Relationships xmlns=""" & pkg & "relationships""><Relationship Id=""rId1"" Type=""" & rel & "/worksheet"" Target=""worksheets/sheet1.xml""/></Relationships>"},
                {"xl/worksheets/sheet1.xml", New XElement(m + "worksheet", rows).ToString(SaveOptions.DisableFormatting)}}
            Using fs = File.Create(path), zip As New ZipArchive(fs, ZipArchiveMode.Create)
                For Each p In parts
                    Using w As New StreamWriter(zip.CreateEntry(p.Key).Open(), New UTF8Encoding(False))
                        w.Write("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" & vbLf & p.Value)
                    End Using
                Next
            End Using
        End Sub
    End Module
End Namespace
