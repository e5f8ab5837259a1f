' Shared data-access helpers that connect through the OLE DB data link file named in UDLFile,
' opening a new connection on each call and closing it in Finally. ExecSQL and GetDataValue write
' an audit row to TBLLOG before running the caller's statement, but only while UserName is
' non-empty. FirmaBilgileriniAl fills the shared company fields through GetDataValue, so UDLFile
' must be set before it runs. The other members format numbers and DevExpress grid columns, and
' load a table from an XML file.
Imports System.Data.OleDb
Public Class OleHelper

    Public Shared UDLFile As String = ""
    ''' <summary>
    ''' A non-empty value turns on TBLLOG audit writes in ExecSQL and GetDataValue and is stored as
    ''' the user of each logged statement.
    ''' </summary>
    Public Shared UserName As String = ""
    Public Shared UserIND As String = ""
    Public Shared FirmaAdi As String = ""
    Public Shared VergiNo As String = ""

    Public Shared efaturaUserName As String = ""
    Public Shared efaturaPassword As String = ""
    Public Shared efaturaGB As String = ""

    ''' <summary>
    ''' Formats with "G", then turns a comma into a dot so the text reads the same under any culture
    ''' when spliced into SQL. For example, 12.5 under a comma-decimal culture gives "12,5", then
    ''' "12.5". "G" emits no group separators, so no other comma can appear.
    ''' </summary>
    Public Shared Function ConvertToDecimalSQL(_Sayi As Decimal) As String
        Try
            Return _Sayi.ToString("G").Replace(",", ".")
        Catch ex As Exception
            Return "0"
        End Try
    End Function

    ''' <summary>
    ''' Reads the KurusSeviyesi value under HKCU\ILKDESK\Settings. If either key is missing,
    ''' OpenSubKey returns Nothing and the next call throws, and the catch falls back to "n2".
    ''' </summary>
    Public Shared Function getDisplayFormat() As String
        Dim _Format As String = "n2"
        Try
            Dim regkey As Microsoft.Win32.RegistryKey
            regkey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("Settings")
            _Format = regkey.GetValue("KurusSeviyesi").ToString()
            If _Format = "" Then _Format = "n2"

        Catch ex As Exception
            _Format = "n2"
        End Try
        Return _Format.ToString()
    End Function

    ''' <summary>
    ''' Applies _Format to columns whose type's full name equals "System." &amp; _Type. For example,
    ''' _Type "Decimal" matches System.Decimal columns and takes the Numeric branch, while "String"
    ''' uses Custom. Every error is swallowed, so a bad column or format leaves the display
    ''' unchanged.
    ''' </summary>
    Public Shared Sub setColumnDisplayFormat(_grdView As DevExpress.XtraGrid.Views.Grid.GridView, _Type As String, _Format As String)
        Try
            Dim SayHafIsl_ As Integer = _grdView.Columns.Count
            For c1_ = 0 To SayHafIsl_
                If (_grdView.Columns(c1_).ColumnType.ToString = "System." & _Type) Then
                    If _Type.Contains("Date") Then
                        Try
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatString = _Format
                        Catch ex As Exception
                        End Try
                    End If
                    If _Type.Contains("Decimal") Then
                        Try
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatString = _Format
                        Catch ex As Exception
                        End Try
                    End If
                    If _Type.Contains("Int") Then
                        Try
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatString = _Format
                        Catch ex As Exception
                        End Try
                    End If
                    If _Type.Contains("String") Then
                        Try
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
                            _grdView.Columns(_grdView.Columns(c1_).FieldName).DisplayFormat.FormatString = _Format
                        Catch ex As Exception
                        End Try
                    End If
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A new connection through UDLFile, returned unopened.
    ''' </summary>
    Public Shared Function GetCn() As OleDbConnection
        Return New OleDbConnection("File Name = " & UDLFile)
    End Function

    ''' <summary>
    ''' The adapter reuses the connection opened here and leaves it open, so the Finally block
    ''' closes it even when Fill throws. Errors reach the caller, but Throw ex resets the stack
    ''' trace to this method.
    ''' </summary>
    Public Shared Function GetDataTable(komut As String, Optional tabloadi As String = "Tablo") As DataTable
        Dim cn As New OleDb.OleDbConnection("File Name = " & UDLFile)
        Dim cmdSelect As New OleDb.OleDbCommand(komut, cn)
        Try
            If Not (cmdSelect.Connection.State = ConnectionState.Open) Then cmdSelect.Connection.Open()

            Dim daSelect As New OleDbDataAdapter(komut, cn)
            Dim Sonuc As New DataTable(tabloadi)
            daSelect.Fill(Sonuc)

            Return Sonuc
        Catch ex As Exception
            Throw ex
        Finally
            If cmdSelect.Connection.State <> ConnectionState.Closed Then cmdSelect.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Prohibiting DTDs and setting the resolver to Nothing means the reader fetches no external
    ''' entities. ReadXml infers the tables, and a tableNo past the last table throws to the caller.
    ''' The chosen table is always renamed "Sonuclar".
    ''' </summary>
    Public Shared Function GetXmlDataTable(dosya As String, Optional tableNo As Integer = 0, Optional tabloadi As String = "Tablo") As DataTable
        Dim dt As New DataTable
        Try
            Dim ds As New DataSet()
            Dim settings As New Xml.XmlReaderSettings()
            settings.DtdProcessing = Xml.DtdProcessing.Prohibit
            settings.XmlResolver = Nothing
            Using reader As Xml.XmlReader = Xml.XmlReader.Create(dosya, settings)
                ds.ReadXml(reader)
            End Using

            dt = ds.Tables(tableNo)
            dt.TableName = "Sonuclar"

            Return dt
        Catch ex As Exception
            Throw ex
        Finally

        End Try
    End Function

    ''' <summary>
    ''' Returns True only when at least one row is affected. ExecuteNonQuery gives -1 for statements
    ''' that report no row count, so those return False.
    ''' </summary>
    Public Shared Function ExecSQL(komut As String) As Boolean
        Dim cn As New OleDb.OleDbConnection("File Name = " & UDLFile)
        Dim cmdSelect As New OleDb.OleDbCommand(komut, cn)
        Try
            If Not (cmdSelect.Connection.State = ConnectionState.Open) Then cmdSelect.Connection.Open()

            ' The audit batch first deletes every TBLLOG row outside the 10000 highest IND values,
            ' which keeps the table bounded, then inserts the new entry. Any failure here is
            ' swallowed, so logging never stops the caller's statement.
            Try
                If UserName = "" Then
                Else
                    Dim cmdInsertLog As New OleDb.OleDbCommand("DELETE FROM TBLLOG WHERE IND NOT IN (SELECT TOP 10000 IND FROM TBLLOG ORDER BY IND DESC); INSERT INTO TBLLOG (TARIH,PROGRAM,KULLANICI,ISLEMTIPI,ACIKLAMA) VALUES (GETDATE(),?,?,'GetSQL',?)", cn)
                    ' OleDb binds ? placeholders by position, so these three calls must stay in
                    ' PROGRAM, KULLANICI, ACIKLAMA order. In the logged text, quotes become "/"
                    ' and asterisks become "\".
                    cmdInsertLog.Parameters.AddWithValue("PROGRAM", My.Application.Info.AssemblyName.ToString)
                    cmdInsertLog.Parameters.AddWithValue("KULLANICI", UserName)
                    cmdInsertLog.Parameters.AddWithValue("ACIKLAMA", komut.Replace("'", "/").Replace("*", "\"))
                    cmdInsertLog.ExecuteNonQuery()
                End If
            Catch ex As Exception

            End Try

            Return cmdSelect.ExecuteNonQuery() > 0
        Catch ex As Exception
            Throw ex
        Finally
            If cmdSelect.Connection.State <> ConnectionState.Closed Then cmdSelect.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Clearing UserName first switches off audit logging for these lookups and for every later
    ''' call until UserName is set again. Each field has its own Try, so a failing column blanks
    ''' only that field. If TBLFIRMA has no row, GetDataValue returns Nothing and ToString throws,
    ''' which the catch turns into "". A NULL column becomes "".
    ''' </summary>
    Public Shared Sub FirmaBilgileriniAl()
        UserName = ""
        UserIND = ""
        FirmaAdi = ""
        VergiNo = ""
        efaturaUserName = ""
        efaturaPassword = ""
        efaturaGB = ""

        Try
            FirmaAdi = GetDataValue("SELECT TOP 1 FIRMA_UNVANI FROM TBLFIRMA").ToString()
        Catch ex As Exception
            FirmaAdi = ""
        End Try

        Try
            VergiNo = GetDataValue("SELECT TOP 1 VERGI_NO FROM TBLFIRMA").ToString()
        Catch ex As Exception
            VergiNo = ""
        End Try

        Try
            efaturaUserName = GetDataValue("SELECT TOP 1 efaturaUSERNAME FROM TBLFIRMA").ToString()
        Catch ex As Exception
            efaturaUserName = ""
        End Try

        Try
            efaturaPassword = GetDataValue("SELECT TOP 1 efaturaPASSWORD FROM TBLFIRMA").ToString()
        Catch ex As Exception
            efaturaPassword = ""
        End Try

        Try
            efaturaGB = GetDataValue("SELECT TOP 1 efaturaGB FROM TBLFIRMA").ToString()
        Catch ex As Exception
            efaturaGB = ""
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same connection handling and audit logging as ExecSQL, but returns the first column
    ''' of the first row, or Nothing when the query returns no rows.
    ''' </summary>
    Public Shared Function GetDataValue(komut As String) As Object
        Dim cn As New OleDb.OleDbConnection("File Name = " & UDLFile)
        Dim cmdSelect As New OleDb.OleDbCommand(komut, cn)
        Try
            If Not (cmdSelect.Connection.State = ConnectionState.Open) Then cmdSelect.Connection.Open()

            Try
                If UserName = "" Then
                Else
                    Dim cmdInsertLog As New OleDb.OleDbCommand("DELETE FROM TBLLOG WHERE IND NOT IN (SELECT TOP 10000 IND FROM TBLLOG ORDER BY IND DESC); INSERT INTO TBLLOG (TARIH,PROGRAM,KULLANICI,ISLEMTIPI,ACIKLAMA) VALUES (GETDATE(),?,?,'GetSQL',?)", cn)
                    cmdInsertLog.Parameters.AddWithValue("PROGRAM", My.Application.Info.AssemblyName.ToString)
                    cmdInsertLog.Parameters.AddWithValue("KULLANICI", UserName)
                    cmdInsertLog.Parameters.AddWithValue("ACIKLAMA", komut.Replace("'", "/").Replace("*", "\"))
                    cmdInsertLog.ExecuteNonQuery()
                End If
            Catch ex As Exception

            End Try

            Return cmdSelect.ExecuteScalar()
        Catch ex As Exception
            Throw ex
        Finally
            If cmdSelect.Connection.State <> ConnectionState.Closed Then cmdSelect.Connection.Close()
        End Try
    End Function

End Class
