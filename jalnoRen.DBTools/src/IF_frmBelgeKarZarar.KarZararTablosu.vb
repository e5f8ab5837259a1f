Partial Public Class IF_frmBelgeKarZarar

    ''' <summary>
    ''' Fills the grid with the lines of document BELGEIND (type BELGETURU) against their cost.
    ''' </summary>
    Public Sub BILGILERIGETIR()
        KARZARARANALIZGD.DataSource = KARZARARTABLOSU(BELGEIND.Text, BELGETURU.Text, ISLEMTIPI.Text)
        OleHelper.setColumnDisplayFormat(KARZARARANALIZGW, "Decimal", "n2")
        Try
            KARZARARANALIZGW.RestoreLayoutFromXml("View/Layout/KarZararAnalizi.idll")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' One row per line: the net unit price (tax taken out for Perakende, whose prices include
    ''' KDV) against the unit cost MALIYET stored on the line, and the profit or loss. A line that
    ''' holds no cost takes its unit row's, as TOPTANFATURAHESAPLA does.
    ''' </summary>
    Public Shared Function KARZARARTABLOSU(_BelgeIND As String, _BelgeTuru As String, _IslemTipi As String) As DataTable
        Dim Cn As OleDb.OleDbConnection = GetCn()
        Dim Cmd As New OleDb.OleDbCommand("SELECT STOKKODU, MALINCINSI, BIRIM, MIKTAR, NETFIYAT, MALIYET, MIKTAR * NETFIYAT AS NETTUTAR, " &
                                          "MIKTAR * MALIYET AS MALIYETTUTARI, MIKTAR * (NETFIYAT - MALIYET) AS KARZARAR FROM " &
                                          "(SELECT STOKKODU, MALINCINSI, BIRIM, MIKTAR, ISNULL(NULLIF(MALIYET, 0), (SELECT TOP 1 MALIYET FROM TBLSTOKBIRIM WHERE IND = H.BIRIMIND)) AS MALIYET, CASE WHEN ? = 'Perakende' THEN NETFIYAT / ((KDV / 100.0) + 1) ELSE NETFIYAT END AS NETFIYAT " &
                                          "FROM TBL" & Belge.BelgeTipi_TABLO(_BelgeTuru) & "HAREKET AS H WHERE BELGEIND = ?) AS Q", Cn)
        Cmd.Parameters.AddWithValue("@ISLEMTIPI", _IslemTipi)
        Cmd.Parameters.AddWithValue("@BELGEIND", _BelgeIND)
        Dim Dt As New DataTable("HAREKET")
        Dim Da As New OleDb.OleDbDataAdapter(Cmd)
        Da.Fill(Dt)
        Return Dt
    End Function

End Class
