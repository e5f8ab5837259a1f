''' <summary>
''' A plain INI file of [section] lines and key=value lines; the path's Windows separators become the system's.
''' </summary>
Public Class iniDosyasi
    Private dosya As String

    Public Sub New(dosyaYolu As String)
        dosya = dosyaYolu.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Sub

    ''' <summary>
    ''' A missing file throws; a missing section or key gives Nothing, so the caller's ToString throws
    ''' and its Try leaves the box as it was.
    ''' </summary>
    Public Function ReadValue(bolum As String, anahtar As String) As String
        Dim satirlar As String() = IO.File.ReadAllLines(dosya)
        Dim i As Integer = Array.IndexOf(satirlar, "[" & bolum & "]") + 1
        Do While i > 0 AndAlso i < satirlar.Length AndAlso Not satirlar(i).StartsWith("[")
            If satirlar(i).StartsWith(anahtar & "=") Then Return satirlar(i).Substring(anahtar.Length + 1)
            i += 1
        Loop
        Return Nothing
    End Function

    ''' <summary>
    ''' Creates the file, the section or the key when missing; otherwise replaces the key's value.
    ''' </summary>
    Public Sub WriteValue(bolum As String, anahtar As String, deger As String)
        Dim satirlar As New List(Of String)
        If IO.File.Exists(dosya) Then satirlar.AddRange(IO.File.ReadAllLines(dosya))
        Dim i As Integer = satirlar.IndexOf("[" & bolum & "]") + 1
        If i = 0 Then
            satirlar.Add("[" & bolum & "]")
            i = satirlar.Count
        End If
        Do While i < satirlar.Count AndAlso Not satirlar(i).StartsWith("[") AndAlso Not satirlar(i).StartsWith(anahtar & "=")
            i += 1
        Loop
        If i < satirlar.Count AndAlso satirlar(i).StartsWith(anahtar & "=") Then
            satirlar(i) = anahtar & "=" & deger
        Else
            satirlar.Insert(i, anahtar & "=" & deger)
        End If
        IO.File.WriteAllLines(dosya, satirlar)
    End Sub
End Class
