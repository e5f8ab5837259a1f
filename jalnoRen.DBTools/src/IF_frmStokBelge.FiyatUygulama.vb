' Handles the price-related and helper actions of a stock document form whose line items sit in
' FATURAGRIDVIEW. Switching txtIslemTipi between "Toptan" and "Perakende" removes or adds KDV on
' every row's BIRIMFIYAT and GERCEKTOPLAM, recomputes TUTAR and writes each row back to its
' HAREKET table one row at a time. The four price-apply menu items copy SF1, SF2, SF3 or
' ALISFIYATI into BIRIMFIYAT for the selected rows only, then call HESAPLA, BELGEKALEMLERIYENILE
' and FaturaToplamlariDuzelt once. The target table is always "TBL" &
' Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET", so the form's Text selects which table is updated.
' The remaining handlers clear a field and recalculate, delete the document, or open related card
' forms seeded from the focused row.
Imports System.Data.OleDb
Imports DevExpress.XtraPrinting.Drawing
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control

Partial Public Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Converts all grid rows between KDV-inclusive and KDV-exclusive prices when the transaction
    ''' type changes. Each row is updated in the grid first and then in the database, so the grid
    ''' can hold new values for a row whose database update failed.
    ''' </summary>
    Private Sub txtIslemTipi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles txtIslemTipi.SelectedIndexChanged
        ' The conversion runs only when ISLEMTIPITIKLANDI is "EVET", which txtIslemTipi_Click
        ' sets. A selection change that comes without that click skips the price conversion but
        ' still reaches the refresh calls at the end.
        If ISLEMTIPITIKLANDI = "EVET" Then

            Try
                Dim ADS As String
                Dim SFIYAT, TTR, KDV, GERCEKTOPLAM, MIKTAR As Decimal
                ' The working values are reused across rows and overwritten at the start of each
                ' iteration, so no value carries over from one row to the next.
                SFIYAT = 0 : TTR = 0 : KDV = 0 : MIKTAR = 0 : GERCEKTOPLAM = 0
                ' TUTAR= BİRİMFİYAT * MİKTAR

                If txtIslemTipi.Text = "Toptan" Then
                    ' DataRowCount - 1 gives -1 on an empty grid, so the loop body never runs and
                    ' only the trailing refresh happens.
                    For k As Integer = 0 To FATURAGRIDVIEW.DataRowCount - 1
                        ' A null cell makes ToString throw. The outer Catch then reports the
                        ' error and stops the loop, but rows already processed stay converted both
                        ' in the grid and in the database.
                        ADS = FATURAGRIDVIEW.GetRowCellValue(k, "IND").ToString
                        ' Parsing goes through ToString, so the text is read with the current
                        ' culture's decimal separator. A non-numeric cell throws and ends the
                        ' whole loop through the outer Catch.
                        SFIYAT = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "BIRIMFIYAT").ToString)
                        GERCEKTOPLAM = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "GERCEKTOPLAM").ToString)
                        KDV = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "KDV").ToString)
                        MIKTAR = (Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "MIKTAR").ToString))

                        ' Removes KDV from a gross price: net = gross - KDV*gross/(KDV+100). With
                        ' BIRIMFIYAT 118 and KDV 18 this gives 118 - 18*118/118 = 100. A KDV of
                        ' -100 would divide by zero.
                        SFIYAT = SFIYAT - ((KDV * SFIYAT) / (KDV + 100))
                        ' GERCEKTOPLAM goes through the same gross-to-net formula, so both values
                        ' stay on the same tax basis as BIRIMFIYAT.
                        GERCEKTOPLAM = GERCEKTOPLAM - ((KDV * GERCEKTOPLAM) / (KDV + 100))
                        FATURAGRIDVIEW.SetRowCellValue(k, "BIRIMFIYAT", SFIYAT)
                        FATURAGRIDVIEW.SetRowCellValue(k, "GERCEKTOPLAM", GERCEKTOPLAM)
                        ' TUTAR is rebuilt from the converted unit price times MIKTAR, not from
                        ' GERCEKTOPLAM. With 100 and MIKTAR 3 this gives 300.
                        TTR = SFIYAT * MIKTAR
                        FATURAGRIDVIEW.SetRowCellValue(k, "TUTAR", TTR)

                        ' Each row gets a new connection, so every UPDATE commits on its own.
                        ' There is no transaction spanning the rows.
                        Dim CON As New OleDbConnection("File Name = " & OleHelper.UDLFile)
                        Try
                            CON.Open()
                            ' OleDb binds "?" placeholders by position, not by name, so the four
                            ' AddWithValue calls below must keep the order BIRIMFIYAT, TUTAR,
                            ' GERCEKTOPLAM, IND.
                            Dim CMD As New OleDbCommand("UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET BIRIMFIYAT = ?,TUTAR = ?,GERCEKTOPLAM = ? WHERE IND = ?", CON)
                            CMD.Parameters.AddWithValue("BIRIMFIYAT", SFIYAT)
                            CMD.Parameters.AddWithValue("TUTAR", TTR)
                            CMD.Parameters.AddWithValue("GERCEKTOPLAM", GERCEKTOPLAM)
                            ' IND is passed as a string, taken from the grid's IND cell of the
                            ' same row.
                            CMD.Parameters.AddWithValue("IND", ADS)
                            CMD.ExecuteNonQuery()
                            CON.Close()
                        Catch ex As Exception
                            ' A database failure on one row is shown and the loop moves on. The
                            ' grid row keeps its converted values even though the stored row was
                            ' not changed.
                            CON.Close()
                            MessageBox.Show(ex.Message)
                        End Try
                    Next

                ElseIf txtIslemTipi.Text = "Perakende" Then
                    ' The retail branch mirrors the wholesale loop. It differs only in adding KDV
                    ' instead of removing it.
                    For k As Integer = 0 To FATURAGRIDVIEW.DataRowCount - 1
                        ADS = FATURAGRIDVIEW.GetRowCellValue(k, "IND").ToString
                        SFIYAT = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "BIRIMFIYAT").ToString)
                        GERCEKTOPLAM = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "GERCEKTOPLAM").ToString)
                        KDV = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "KDV").ToString)
                        MIKTAR = (Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(k, "MIKTAR").ToString))

                        ' Adds KDV to a net price: gross = net + KDV*net/100. With 100 and KDV 18
                        ' this gives 118. Applying the wholesale formula afterwards gives 118 -
                        ' 18*118/118 = 100, which returns the original value.
                        SFIYAT = SFIYAT + ((KDV * SFIYAT) / 100)
                        GERCEKTOPLAM = GERCEKTOPLAM + ((KDV * GERCEKTOPLAM) / 100)
                        FATURAGRIDVIEW.SetRowCellValue(k, "BIRIMFIYAT", SFIYAT)
                        FATURAGRIDVIEW.SetRowCellValue(k, "GERCEKTOPLAM", GERCEKTOPLAM)
                        ' TUTAR again follows the new unit price times MIKTAR. With 118 and MIKTAR
                        ' 2 this gives 236.
                        TTR = SFIYAT * MIKTAR
                        FATURAGRIDVIEW.SetRowCellValue(k, "TUTAR", TTR)

                        Dim CON As New OleDbConnection("File Name = " & OleHelper.UDLFile)
                        Try
                            CON.Open()
                            ' Same positional-parameter UPDATE as the wholesale branch, aimed at
                            ' the table chosen by Me.Text.
                            Dim CMD As New OleDbCommand("UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET BIRIMFIYAT = ?,TUTAR = ?,GERCEKTOPLAM = ? WHERE IND = ?", CON)
                            CMD.Parameters.AddWithValue("BIRIMFIYAT", SFIYAT)
                            CMD.Parameters.AddWithValue("TUTAR", TTR)
                            CMD.Parameters.AddWithValue("GERCEKTOPLAM", GERCEKTOPLAM)
                            CMD.Parameters.AddWithValue("IND", ADS)
                            CMD.ExecuteNonQuery()
                            CON.Close()
                        Catch ex As Exception
                            CON.Close()
                            MessageBox.Show(ex.Message)
                        End Try
                    Next
                End If
            Catch ex As Exception
                ' Catches parse and conversion errors from either loop. Rows converted before the
                ' error are already written to both the grid and the database.
                MessageBox.Show(ex.Message)
            End Try
        Else

        End If
        ' Runs after every selection change, whether or not a conversion happened and whether or
        ' not it failed, so the document type and the line list are refreshed from the current
        ' state.
        BELGETIPIBUL()
        BELGEKALEMLERIYENILE(True)
    End Sub

    ''' <summary>
    ''' Each of the four small buttons clears one field (txtPersonelAdi, txtOK1, txtOK2 or txtOK3)
    ''' and then repeats the same recalculation.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        txtPersonelAdi.Text = ""
        BELGETIPIBUL()
        ' Convert.ToInt32(IND.Text) needs IND to hold an integer. This handler has no Catch, so an
        ' empty or non-numeric IND raises out of the click.
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        txtOK1.Text = ""
        BELGETIPIBUL()
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        txtOK2.Text = ""
        BELGETIPIBUL()
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        txtOK3.Text = ""
        BELGETIPIBUL()
        HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
    End Sub

    ''' <summary>
    ''' Deletes the whole document after a Yes/No confirmation and then closes the form.
    ''' </summary>
    Private Sub BelgeyiİptalEtToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeyiİptalEtToolStripMenuItem.Click
        Dim CON As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim ASK As DialogResult
        ASK = MessageBox.Show("Belgeyi Silmek İstediğinizden Emin misiniz?", "Belge Sil?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If ASK = Windows.Forms.DialogResult.Yes Then
            ' Only the Yes answer reaches BelgeSil_SQL, which gets the document's numeric IND and
            ' the form Text that selects its tables.
            BelgeSil_SQL(Convert.ToInt32(IND.Text), Me.Text)
            Me.Close()
        ElseIf ASK = Windows.Forms.DialogResult.No Then

        End If
    End Sub

    Private Sub txtAltIskTutar_EditValueChanged(sender As Object, e As EventArgs) Handles txtAltIskTutar.EditValueChanged
    End Sub

    Private Sub txtAltIskOran_EditValueChanged(sender As Object, e As EventArgs) Handles txtAltIskOran.EditValueChanged
    End Sub

    ''' <summary>
    ''' Launches the system calculator. Any failure to start it is silently ignored.
    ''' </summary>
    Private Sub HesapMakinesiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HesapMakinesiToolStripMenuItem.Click
        Try
            Process.Start("calc.exe")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the stock card for the focused grid row. ESKIBILGILERIGETIR runs before ShowDialog so
    ''' the card is loaded with that STOKIND's data when it appears.
    ''' </summary>
    Sub StokKartDuzenle()
        Try
            Dim YENI As New IF_frmStokKarti
            YENI.IND.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("STOKIND")
            YENI.ESKIBILGILERIGETIR()
            YENI.ShowDialog(Me)
            ' The dialog result is checked but nothing follows, so closing the card does not
            ' refresh this form's rows.
            If YENI.DialogResult = Windows.Forms.DialogResult.OK Then

            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub StokDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StokDüzenleToolStripMenuItem.Click
        StokKartDuzenle()
    End Sub

    ''' <summary>
    ''' Opens the customer card for this document's CARIIND, loading it before showing it modally.
    ''' </summary>
    Sub CariKartDuzenle()
        Try
            Dim YENI As New IF_frmCariKart
            YENI.IND.Text = CARIIND.Text
            YENI.ESKIBILGILERIGETIR()
            YENI.ShowDialog(Me)
            If YENI.DialogResult = Windows.Forms.DialogResult.OK Then

            End If
        Catch ex As Exception
            ' Any exception from creating, loading or showing the card is reported as "no card
            ' selected", whatever its actual cause.
            MessageBox.Show("Düzenlemek İçin Kart Seçmediniz!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    Private Sub CariDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CariDüzenleToolStripMenuItem.Click
        CariKartDuzenle()
    End Sub

    ''' <summary>
    ''' Opens the document settings keyed by Me.Text, the same value that picks the tables, and
    ''' loads the existing settings before showing them.
    ''' </summary>
    Private Sub BelgeAyarlarıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BelgeAyarlarıToolStripMenuItem.Click
        Dim YENI As New IF_frmBelgeAyarlari
        YENI.BELGETIPI.Text = Me.Text
        YENI.ESKIBILGILERIGETIR()
        YENI.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Arms the flag that txtIslemTipi_SelectedIndexChanged checks, so only a user click on the
    ''' editor enables the KDV conversion.
    ''' </summary>
    Private Sub txtIslemTipi_Click(sender As Object, e As EventArgs) Handles txtIslemTipi.Click
        ISLEMTIPITIKLANDI = "EVET"
    End Sub

    ''' <summary>
    ''' The editor's button generates a new document number through NORMALBELGENOOLUSTUR.
    ''' </summary>
    Private Sub txtBelgeNo_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles txtBelgeNo.ButtonClick
        NORMALBELGENOOLUSTUR()
    End Sub

    ''' <summary>
    ''' Shows price analysis for the focused row's stock, passing the document's CARIIND as well.
    ''' Errors are swallowed.
    ''' </summary>
    Private Sub FiyatAnaliziToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FiyatAnaliziToolStripMenuItem.Click
        Try
            Dim YENI As New IF_frmFiyatAnalizi
            YENI.STOKIND.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("STOKIND")
            YENI.MALINCINSI.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("MALINCINSI")
            YENI.CARIIND.Text = CARIIND.Text
            ' BILGILERIGETIR is called after the three fields are set, because it runs with
            ' whatever values they hold at that moment.
            YENI.BILGILERIGETIR()

            YENI.ShowDialog(Me)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the inventory view for the focused row's stock, loading it before display. Errors are
    ''' swallowed.
    ''' </summary>
    Private Sub EnvanterBilgisiToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnvanterBilgisiToolStripMenuItem.Click
        Try
            Dim YENI As New IF_frmStokEnvanter
            YENI.STOKIND.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("STOKIND")
            YENI.MALINCINSI.Text = FATURAGRIDVIEW.GetFocusedRowCellDisplayText("MALINCINSI")
            YENI.BILGILERIGETIR()

            YENI.ShowDialog(Me)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' PerformClick routes this item through the stock-edit menu handler, so both items reach
    ''' StokKartDuzenle.
    ''' </summary>
    Private Sub StokKartDetaylarıToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles StokKartDetaylarıToolStripMenuItem.Click
        StokDüzenleToolStripMenuItem.PerformClick()
    End Sub

    Private Sub BirimleriİnceleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BirimleriİnceleToolStripMenuItem.Click
        Try
            ' This local IND shadows the form's IND control for the rest of the method. A null
            ' STOKIND makes ToString throw, and the empty Catch swallows it.
            Dim IND As String = FATURAGRIDVIEW.GetFocusedRowCellValue("STOKIND").ToString
            ' An empty STOKIND, such as a blank row, opens nothing.
            If IND = "" Then

            Else
                Dim YENI As New IF_frmTumBirimler
                ' The units form is told the stock already exists ("ESKI") and receives the
                ' literal text "ISLEMTIPI" before TUMBIRIMLERBILGILERI loads its data.
                YENI.STOKYENIMI.Text = "ESKI"
                YENI.ISLEMTIPI.Text = "ISLEMTIPI"
                YENI.STOKIND.Text = IND
                YENI.TUMBIRIMLERBILGILERI()
                YENI.ShowDialog(Me)
                If YENI.DialogResult = Windows.Forms.DialogResult.OK Then

                End If
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Replaces the unit price of each selected row with that row's SF1 value and stores BIRIMFIYAT
    ''' and TUTAR. GERCEKTOPLAM is left as it is here.
    ''' </summary>
    Private Sub FiyatUygulaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FiyatUygulaToolStripMenuItem.Click
        Dim result As DialogResult
        result = MessageBox.Show("Seçilen Satır(lar)a " & "1. Satış Fiyatı Uygulanacak Emin misiniz?", "Fiyat Değiştir?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        ' One connection object serves the whole loop. It is opened and closed around each row's
        ' UPDATE.
        Dim con As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim str As String

        If result = Windows.Forms.DialogResult.Yes Then
            Try
                ' Only selected rows are touched, and with no selection the loop is skipped but
                ' the recalculation calls after it still run. The two select-all items are the way
                ' to apply a price to every row.
                Dim rows() As Integer = FATURAGRIDVIEW.GetSelectedRows()
                Dim ID As String
                Dim SFIYAT, FIY2, FIY3, TTR, MIKTAR As Decimal
                SFIYAT = 0 : FIY2 = 0 : FIY3 = 0 : TTR = 0 : MIKTAR = 0
                For Each i As Integer In rows

                    ID = FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("IND").ToString)
                    ' Convert.ToDecimal(...).ToString produces a string, which is converted back
                    ' to Decimal on assignment, so the value passes through a culture-dependent
                    ' text round-trip.
                    SFIYAT = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("SF1"))).ToString
                    MIKTAR = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("MIKTAR"))).ToString
                    FATURAGRIDVIEW.SetRowCellValue(i, "BIRIMFIYAT", SFIYAT)
                    ' Worked value: SF1 12.5 and MIKTAR 4 give BIRIMFIYAT 12.5 and TUTAR 50.
                    TTR = SFIYAT * MIKTAR
                    FATURAGRIDVIEW.SetRowCellValue(i, "TUTAR", TTR)

                    Try
                        ' The placeholders are BIRIMFIYAT, TUTAR, IND in that order, matching the
                        ' AddWithValue order below, since OleDb binds by position.
                        str = "UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET BIRIMFIYAT = ?, TUTAR = ? WHERE IND = ?"
                        Dim cmd As New OleDbCommand(str, con)
                        cmd.Parameters.AddWithValue("BIRIMFIYAT", SFIYAT)
                        cmd.Parameters.AddWithValue("TUTAR", TTR)
                        cmd.Parameters.AddWithValue("IND", ID)
                        ' The same connection object is opened and closed once per row. Errors on
                        ' a row are shown and the loop continues with the next
                        ' selected row.
                        con.Open()
                        cmd.CommandText = str
                        cmd.ExecuteNonQuery()
                        con.Close()
                    Catch ex As Exception
                        con.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                Next
                ' Runs once after all selected rows are written, so the recalculation and refresh
                ' see every new price. IND here is the form control again, not a row value.
                HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
                BELGEKALEMLERIYENILE(True)
                FaturaToplamlariDuzelt()

            Catch ex As Exception
                ' Reached on a read or conversion error in the loop. Rows written before the
                ' failing row keep their new prices.
                con.Close()
                MessageBox.Show(ex.Message)
            End Try

        ElseIf result = Windows.Forms.DialogResult.No Then
        End If

    End Sub

    ''' <summary>
    ''' Same flow as the SF1 item, but the price comes from the row's SF2 column.
    ''' </summary>
    Private Sub FiyatUygulaToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles FiyatUygulaToolStripMenuItem1.Click
        Dim result As DialogResult
        result = MessageBox.Show("Seçilen Satır(lar)a " & "2. Satış Fiyatı Uygulanacak Emin misiniz?", "Fiyat Değiştir?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        Dim con As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim str As String

        If result = Windows.Forms.DialogResult.Yes Then
            Try
                Dim rows() As Integer = FATURAGRIDVIEW.GetSelectedRows()
                Dim ID As String
                Dim SFIYAT, FIY2, FIY3, TTR, MIKTAR As Decimal
                SFIYAT = 0 : FIY2 = 0 : FIY3 = 0 : TTR = 0 : MIKTAR = 0
                For Each i As Integer In rows

                    ID = FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("IND").ToString)
                    ' FIY2 takes SF2 through the same decimal-to-string-to-decimal path. SF2 8
                    ' with MIKTAR 5 gives TUTAR 40.
                    FIY2 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("SF2"))).ToString
                    MIKTAR = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("MIKTAR"))).ToString
                    FATURAGRIDVIEW.SetRowCellValue(i, "BIRIMFIYAT", FIY2)
                    TTR = FIY2 * MIKTAR
                    FATURAGRIDVIEW.SetRowCellValue(i, "TUTAR", TTR)

                    Try
                        str = "UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET BIRIMFIYAT = ?, TUTAR = ? WHERE IND = ?"
                        Dim cmd As New OleDbCommand(str, con)
                        cmd.Parameters.AddWithValue("BIRIMFIYAT", FIY2)
                        cmd.Parameters.AddWithValue("TUTAR", TTR)
                        cmd.Parameters.AddWithValue("IND", ID)
                        con.Open()
                        cmd.CommandText = str
                        cmd.ExecuteNonQuery()
                        con.Close()
                    Catch ex As Exception
                        con.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                Next
                ' Totals are recalculated once after all selected rows are written.
                HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
                BELGEKALEMLERIYENILE(True)
                FaturaToplamlariDuzelt()

            Catch ex As Exception
                con.Close()
                MessageBox.Show(ex.Message)
            End Try

        ElseIf result = Windows.Forms.DialogResult.No Then
        End If
    End Sub

    ''' <summary>
    ''' Same flow again, with the price taken from SF3.
    ''' </summary>
    Private Sub FiyatUygulaToolStripMenuItem2_Click(sender As Object, e As EventArgs) Handles FiyatUygulaToolStripMenuItem2.Click
        Dim result As DialogResult
        result = MessageBox.Show("Seçilen Satır(lar)a " & "3. Satış Fiyatı Uygulanacak Emin misiniz?", "Fiyat Değiştir?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        Dim con As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim str As String

        If result = Windows.Forms.DialogResult.Yes Then
            Try
                Dim rows() As Integer = FATURAGRIDVIEW.GetSelectedRows()
                Dim ID As String
                Dim SFIYAT, FIY2, FIY3, TTR, MIKTAR As Decimal
                SFIYAT = 0 : FIY2 = 0 : FIY3 = 0 : TTR = 0 : MIKTAR = 0
                For Each i As Integer In rows

                    ID = FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("IND").ToString)
                    ' FIY3 takes SF3. A null SF3 cell converts to 0 through Convert.ToDecimal, so
                    ' such a row gets price 0 and TUTAR 0.
                    FIY3 = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("SF3"))).ToString
                    MIKTAR = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("MIKTAR"))).ToString
                    FATURAGRIDVIEW.SetRowCellValue(i, "BIRIMFIYAT", FIY3)
                    TTR = FIY3 * MIKTAR
                    FATURAGRIDVIEW.SetRowCellValue(i, "TUTAR", TTR)

                    Try
                        str = "UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET BIRIMFIYAT = ?, TUTAR = ? WHERE IND = ?"
                        Dim cmd As New OleDbCommand(str, con)
                        cmd.Parameters.AddWithValue("BIRIMFIYAT", FIY3)
                        cmd.Parameters.AddWithValue("TUTAR", TTR)
                        cmd.Parameters.AddWithValue("IND", ID)
                        con.Open()
                        cmd.CommandText = str
                        cmd.ExecuteNonQuery()
                        con.Close()
                    Catch ex As Exception
                        con.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                Next
                ' Totals are recalculated after all rows are processed, as in the other price
                ' items.
                HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
                BELGEKALEMLERIYENILE(True)
                FaturaToplamlariDuzelt()

            Catch ex As Exception
                con.Close()
                MessageBox.Show(ex.Message)
            End Try

        ElseIf result = Windows.Forms.DialogResult.No Then
        End If
    End Sub

    ''' <summary>
    ''' Applies the purchase price ALISFIYATI as the unit price of the selected rows, using the same
    ''' per-row UPDATE as the sales-price items.
    ''' </summary>
    Private Sub AlışFiyatıUygulaToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlışFiyatıUygulaToolStripMenuItem.Click
        Dim result As DialogResult
        result = MessageBox.Show("Seçilen Satır(lar)a " & "Alış Fiyatı Uygulanacak Emin misiniz?", "Fiyat Değiştir?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        Dim con As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim str As String

        If result = Windows.Forms.DialogResult.Yes Then
            Try
                Dim rows() As Integer = FATURAGRIDVIEW.GetSelectedRows()
                Dim ID As String
                Dim SFIYAT, FIY2, ALFIY, TTR, MIKTAR As Decimal
                SFIYAT = 0 : FIY2 = 0 : ALFIY = 0 : TTR = 0 : MIKTAR = 0
                For Each i As Integer In rows

                    ID = FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("IND").ToString)
                    ALFIY = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("ALISFIYATI"))).ToString
                    MIKTAR = Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, FATURAGRIDVIEW.Columns("MIKTAR"))).ToString
                    FATURAGRIDVIEW.SetRowCellValue(i, "BIRIMFIYAT", ALFIY)
                    ' TUTAR = ALFIY * MIKTAR. For example, 7.25 with MIKTAR 2 gives 14.5.
                    TTR = ALFIY * MIKTAR
                    FATURAGRIDVIEW.SetRowCellValue(i, "TUTAR", TTR)

                    Try
                        str = "UPDATE TBL" & Belge.BelgeTipi_TABLO(Me.Text) & "HAREKET SET BIRIMFIYAT = ?, TUTAR = ? WHERE IND = ?"
                        Dim cmd As New OleDbCommand(str, con)
                        cmd.Parameters.AddWithValue("BIRIMFIYAT", ALFIY)
                        cmd.Parameters.AddWithValue("TUTAR", TTR)
                        cmd.Parameters.AddWithValue("IND", ID)
                        con.Open()
                        cmd.CommandText = str
                        cmd.ExecuteNonQuery()
                        con.Close()
                    Catch ex As Exception
                        con.Close()
                        MessageBox.Show(ex.Message)
                    End Try
                Next
                ' Runs the same recalculation sequence as the sales-price items, after all rows
                ' are written.
                HESAPLA(Convert.ToInt32(IND.Text), Me.Text)
                BELGEKALEMLERIYENILE(True)
                FaturaToplamlariDuzelt()

            Catch ex As Exception
                con.Close()
                MessageBox.Show(ex.Message)
            End Try

        ElseIf result = Windows.Forms.DialogResult.No Then
        End If
    End Sub

    ''' <summary>
    ''' Selects every grid row so the price-apply items act on all lines. Both select-all items do
    ''' exactly this.
    ''' </summary>
    Private Sub TümSatırlarıSeçToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TümSatırlarıSeçToolStripMenuItem.Click
        FATURAGRIDVIEW.SelectAll()
    End Sub

    Private Sub TümSatırlarıSeçToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles TümSatırlarıSeçToolStripMenuItem1.Click
        FATURAGRIDVIEW.SelectAll()
    End Sub
End Class
