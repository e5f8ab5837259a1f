Partial Public Class IF_frmBelgeYazdir

    Private Shared Function GetCn() As OleDb.OleDbConnection
        Return New OleDb.OleDbConnection("File Name = " & OleHelper.UDLFile)
    End Function

    ''' <summary>
    ''' Lists the report designs (*.frx) in the folder DIZAYNYOLU.
    ''' </summary>
    Public Sub DIZAYNLARIGOSTER()
        Try
            Dim dt As New DataTable
            dt.Columns.Add("DIZAYN")
            dt.Columns.Add("DOSYA")
            ' Callers give Windows paths ("Design\satisfaturasi"); the separator is made the system's.
            For Each dosya As String In System.IO.Directory.GetFiles(DIZAYNYOLU.Text.Replace("\"c, System.IO.Path.DirectorySeparatorChar), "*.frx")
                dt.Rows.Add(System.IO.Path.GetFileNameWithoutExtension(dosya), dosya)
            Next
            DIZAYNGD.DataSource = dt
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub TABLOEKLE(ds As DataSet, cn As OleDb.OleDbConnection, ad As String, sql As String, ind As String)
        Dim cmd As New OleDb.OleDbCommand(sql, cn)
        cmd.Parameters.AddWithValue("@IND", ind)
        Dim dt As New DataTable(ad)
        Dim da As New OleDb.OleDbDataAdapter(cmd)
        da.Fill(dt)
        ds.Tables.Add(dt)
    End Sub

    ''' <summary>
    ''' Loads the chosen design with the document's header (BASLIK), lines (HAREKET) and customer
    ''' (CARI), shows it, and marks a stock document as printed.
    ''' </summary>
    Private Sub YAZDIR()
        Dim cn As OleDb.OleDbConnection = GetCn()
        Try
            Dim dosya As String = DIZAYNGW.GetFocusedRowCellValue("DOSYA").ToString
            Dim tip As String = BELGETIPI.Text
            Dim karzarar As IF_frmBelgeKarZarar = Nothing
            ' The profit/loss print passes "Kar Zarar Analizi ..." as the type; the document type
            ' and the analysis lines come from the open analysis form.
            If tip.StartsWith("Kar Zarar Analizi") Then
                For Each frm As Form In Application.OpenForms
                    If TypeOf frm Is IF_frmBelgeKarZarar Then karzarar = frm
                Next
                tip = karzarar.BELGETURU.Text
            End If
            Dim tablo As String = If(tip.Contains("Bordro"), "BORDRO", Belge.BelgeTipi_TABLO(tip))

            Dim ds As New DataSet("BELGE")
            cn.Open()
            TABLOEKLE(ds, cn, "BASLIK", "SELECT * FROM TBL" & tablo & "BASLIK WHERE IND = ?", BELGEIND.Text)
            If karzarar Is Nothing Then
                TABLOEKLE(ds, cn, "HAREKET", "SELECT * FROM TBL" & tablo & "HAREKET WHERE BELGEIND = ?", BELGEIND.Text)
            Else
                ds.Tables.Add(IF_frmBelgeKarZarar.KARZARARTABLOSU(BELGEIND.Text, tip, karzarar.ISLEMTIPI.Text))
            End If
            TABLOEKLE(ds, cn, "CARI", "SELECT * FROM TBLCARI WHERE IND = ?", CARIIND.Text)

            Dim rapor As New FastReport.Report
            rapor.RegisterData(ds, "BELGE")
            rapor.Load(dosya)
            rapor.Show()

            ' IF_frmStokBelge asks before printing again when the header's YAZDIRILDI is True.
            If karzarar Is Nothing And tablo <> "BORDRO" Then
                Dim cmd As New OleDb.OleDbCommand("UPDATE TBL" & tablo & "BASLIK SET YAZDIRILDI = ? WHERE IND = ?", cn)
                cmd.Parameters.AddWithValue("@YAZDIRILDI", True)
                cmd.Parameters.AddWithValue("@IND", BELGEIND.Text)
                cmd.ExecuteNonQuery()
            End If
            cn.Close()
        Catch ex As Exception
            cn.Close()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnYAZDIR_Click(sender As Object, e As EventArgs) Handles btnYAZDIR.Click
        YAZDIR()
    End Sub

    Private Sub DIZAYNGW_DoubleClick(sender As Object, e As EventArgs) Handles DIZAYNGW.DoubleClick
        YAZDIR()
    End Sub

    Private Sub btnIPTAL_Click(sender As Object, e As EventArgs) Handles btnIPTAL.Click
        Me.Close()
    End Sub

End Class
