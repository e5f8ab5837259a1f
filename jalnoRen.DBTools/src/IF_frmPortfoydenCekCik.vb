' Lists cheques that are still in the portfolio and not locked, ordered by due date, and lets the
' user endorse selected ones onto a slip. The slip's customer and document keys come from the
' public fields CARIIND and IND. Loading fills the grid through HAREKETLERIGOSTER, which restores
' a saved layout and then applies a number format; two menu items edit and save that layout to the
' same file. btnTahsilEt, also fired by double-click or Enter in the grid, walks the selected rows
' over one connection from GetCn, writes slip lines and cheque movements, then closes the form.
' Every close reports DialogResult OK.
Imports System.Data.Oledb

Partial Public Class IF_frmPortfoydenCekCik

    ''' <summary>
    ''' Customer key written into each new slip line and cheque movement; it is public so it can be
    ''' set before btnTahsilEt runs, and Nothing is stored as "".
    ''' </summary>
    Public CARIIND As String = ""

    ''' <summary>
    ''' Document key, copied into rbelgeind for each cheque and used as BELGEIND both on the
    ''' inserted rows and in the lookup that finds the new slip line.
    ''' </summary>
    Public IND As String = ""

    ''' <summary>
    ''' Builds a connection from the UDL file named by OleHelper.UDLFile and returns it unopened, so
    ''' the caller must open and close it.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection

        Dim I_DBCn As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim I_DBCm As New OleDbCommand
        Dim I_DBRd As OleDbDataReader
        Return I_DBCn

    End Function

    ''' <summary>
    ''' Shows only rows with DURUM 'Portföye Girdi' and KILIT 'False', joined to the customer's
    ''' code, title and contact; because btnTahsilEt sets KILIT to 'True' on processed cheques, they
    ''' no longer appear here.
    ''' </summary>
    Public Sub HAREKETLERIGOSTER()

        Try

            PORTFOYDEKICEKLERGD.DataSource = OleHelper.GetDataTable("SELECT CEK.*,CARI.FIRMAKODU,CARI.FIRMAUNVANI,CARI.YETKILI FROM TBLCEKHAREKETLERI AS CEK INNER JOIN TBLCARI AS CARI ON CARI.IND = CEK.CARIIND WHERE CEK.DURUM = 'Portföye Girdi' AND CEK.KILIT = 'False' ORDER BY CEK.VADE ASC", "Tablo")

            Try

                ' A missing or unreadable layout file is ignored and the grid keeps its default
                ' columns.
                PORTFOYDEKICEKLERGW.RestoreLayoutFromXml("View/Layout/PortfoydenCekCik.idll")

            Catch ex As Exception

            End Try

            Try

                ' Applied after the layout restore, so the two-decimal format holds whatever the
                ' file contains; a grid without a TUTAR column is silently skipped.
                PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try

        Catch ex As Exception

            ' Only a failure of the query or the data binding reaches this message.
            MessageBox.Show(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' The grid is filled only here; the form closes after processing, so no refresh is needed.
    ''' </summary>
    Private Sub frmPortfoydenCekCik_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        HAREKETLERIGOSTER()

    End Sub

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click

        ' Changes made in the customization window last only for this session unless saved through
        ' the Kaydet menu item.
        PORTFOYDEKICEKLERGW.ShowCustomization()

    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click

        Try

            ' Same relative path that HAREKETLERIGOSTER reads, resolved against the working
            ' directory.
            PORTFOYDEKICEKLERGW.SaveLayoutToXml("View/Layout/PortfoydenCekCik.idll")

        Catch ex As Exception

            MessageBox.Show("Görünüm Kayıt Edilemedi!" & vbNewLine & vbNewLine & ex.Message.ToString, "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Bound to btnKapat; closing by this route also passes through FormClosing.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles btnKapat.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' For each selected row this re-reads the cheque, adds a slip line, finds that line's IND,
    ''' sets its PORTFOYNO, records a 'Ciro Edildi' movement and locks the original cheque. Each
    ''' step has its own Try, so a failed step shows a message and the later steps still run,
    ''' except that a failed slip line insert skips the rest of that cheque.
    ''' </summary>
    Private Sub btnTahsilEt_Click(sender As Object, e As EventArgs) Handles btnTahsilEt.Click

        ' One connection serves every row, and each iteration opens it and must leave it closed,
        ' because Open on an already open connection throws.
        Dim I_DBCn As OleDbConnection = GetCn()
        ' Row handles of the selection; with nothing selected the loop does no work and the form
        ' simply closes.
        Dim rows() As Integer = PORTFOYDEKICEKLERGW.GetSelectedRows

        For Each i In rows

            Try

                Dim indcek As String = PORTFOYDEKICEKLERGW.GetRowCellValue(i, PORTFOYDEKICEKLERGW.Columns("IND").ToString)

                Dim rbelgeind As String = IND
                Dim rbankaind As String
                Dim rbankaadi As String
                Dim rsubeadi As String
                Dim rhesapno As String
                Dim rceknumarasi As String
                Dim rkesideeden As String
                Dim rkesideyeri As String
                ' Reset per cheque, so a failed line lookup falls back to "" rather than reusing
                ' the previous cheque's line.
                Dim rsatirind As String = Nothing
                ' Holds the cheque amount from TUTAR and stays 0 if that conversion fails.
                Dim rmasraf As Decimal = 0.00
                Dim rnot As String = ""
                Dim rvade As Date
                Dim r_portfoyno As String

                I_DBCn.Open()

                ' Re-reads the cheque and requires that it is still 'Portföye Girdi'; if its DURUM
                ' changed after the grid was filled, no row is read and nothing is written for it.
                Dim I_DBCm As New OleDbCommand("SELECT * FROM TBLCEKHAREKETLERI WHERE IND = ? AND DURUM = " & "'" & "Portföye Girdi" & "'", I_DBCn)
                I_DBCm.Parameters.AddWithValue("IND", indcek)
                Dim I_DBRd As OleDbDataReader = I_DBCm.ExecuteReader
                While I_DBRd.Read

                    ' Assigning a DBNull field to these Strings throws, which sends the whole
                    ' cheque to the outer handler.
                    rbankaind = I_DBRd.Item("BANKAIND")
                    rbankaadi = I_DBRd.Item("BANKAADI")
                    rsubeadi = I_DBRd.Item("SUBEADI")
                    rhesapno = I_DBRd.Item("HESAPNO")
                    rceknumarasi = I_DBRd.Item("CEKNO")
                    rkesideeden = I_DBRd.Item("KESIDEEDEN")
                    rkesideyeri = I_DBRd.Item("KESIDEYERI")
                    r_portfoyno = I_DBRd.Item("PORTFOYNO")

                    Try
                        ' Formatting to "dd.MM.yyyy" and assigning back to a Date drops the time
                        ' of day. A null or bad VADE goes to the outer handler, which skips the
                        ' whole cheque.
                        rvade = Convert.ToDateTime(I_DBRd.Item("VADE")).ToString("dd.MM.yyyy")
                    Catch ex As Exception
                        Throw
                    End Try

                    Try
                        ' Formatting as "n2" and converting back rounds to two places, for example
                        ' 150.456 becomes 150.46; a failure here is ignored and leaves 0.
                        rmasraf = Convert.ToDecimal(I_DBRd.Item("TUTAR")).ToString("n2")
                    Catch ex As Exception

                    End Try

                    'BORDRO HAREKETLERINI GUNCELLIYORUM

                    Try

                        ' GUN is fixed at '0' and ISLEMTIPI at 'Çek'; the cheque number goes into
                        ' PORTFOYNO only so the next SELECT can find this line before the UPDATE
                        ' replaces it.
                        Dim My_Query As String = ("INSERT INTO TBLBORDROHAREKET (CARIIND,BELGEIND,GUN,ISLEMTIPI,PORTFOYNO,VADE,ORJVADE,ACIKLAMA,TUTAR) VALUES (" & "?" & "," & "?" & "," & "'" & "0" & "'" & "," & "'" & "Çek" & "'" & "," & "?" & "," _
                                                              & "?" & "," & "?" & "," & "?" & "," & "?" & ")")
                        Dim I_DBKMT As New OleDbCommand(My_Query, I_DBCn)

                        ' OleDb binds ? placeholders by position, not by name, so these calls must
                        ' stay in the same order as the columns.
                        I_DBKMT.Parameters.AddWithValue("CARIIND", If(CARIIND, ""))
                        I_DBKMT.Parameters.AddWithValue("BELGEIND", If(rbelgeind, ""))
                        I_DBKMT.Parameters.AddWithValue("PORTFOYNO", rceknumarasi)
                        I_DBKMT.Parameters.AddWithValue("VADE", rvade)
                        I_DBKMT.Parameters.AddWithValue("ORJVADE", rvade)
                        I_DBKMT.Parameters.AddWithValue("ACIKLAMA", rbankaadi & "/" & rsubeadi & "/" & rhesapno & "/" & rceknumarasi & "/" & rkesideeden & "/" & rkesideyeri & "/" & "Not: " & rnot)
                        I_DBKMT.Parameters.AddWithValue("TUTAR", rmasraf)

                        I_DBKMT.CommandText = My_Query

                        I_DBKMT.ExecuteNonQuery()

                    Catch ex As Exception

                        MessageBox.Show(ex.Message)
                        Continue While

                    End Try

                    Try

                        ' Finds the slip line just inserted by type, BELGEIND, PORTFOYNO (still the
                        ' cheque number), VADE and TUTAR. If several lines match, the last one read
                        ' wins. If none match, rsatirind stays Nothing and "" is used.
                        Dim I_DBCm3 As New OleDbCommand("SELECT * FROM TBLBORDROHAREKET " &
                                                        "WHERE ISLEMTIPI = 'Çek' AND BELGEIND = ? AND " &
                                                        "PORTFOYNO = ? AND " &
                                                        "VADE = ? AND " &
                                                        "TUTAR = ?", I_DBCn)
                        I_DBCm3.Parameters.AddWithValue("BELGEIND", If(rbelgeind, ""))
                        I_DBCm3.Parameters.AddWithValue("PORTFOYNO", rceknumarasi)
                        ' The same rvade and rmasraf values that were just inserted, so the
                        ' comparison matches the new line exactly.
                        I_DBCm3.Parameters.AddWithValue("VADE", rvade)
                        I_DBCm3.Parameters.AddWithValue("TUTAR", rmasraf)
                        Dim I_DBRd3 As OleDbDataReader = I_DBCm3.ExecuteReader
                        While I_DBRd3.Read

                            rsatirind = I_DBRd3.Item("IND")

                        End While
                    Catch ex As Exception

                        MessageBox.Show(ex.Message)

                    End Try

                    Try

                        ' Replaces the cheque number with the cheque's own portfolio number; if
                        ' the line was not found, the WHERE uses "".
                        Dim My_Query5 As String = ("UPDATE TBLBORDROHAREKET SET " &
                                                        "PORTFOYNO = ? " &
                                                        "WHERE IND = ?")
                        Dim I_DBCmY As New OleDbCommand(My_Query5, I_DBCn)

                        I_DBCmY.Parameters.AddWithValue("PORTFOYNO", r_portfoyno)
                        I_DBCmY.Parameters.AddWithValue("IND", If(rsatirind, ""))

                        I_DBCmY.CommandText = My_Query5

                        I_DBCmY.ExecuteNonQuery()

                    Catch ex As Exception

                        MessageBox.Show(ex.Message)

                    End Try

                    Try

                        ' The new movement copies the cheque's bank details with DURUM 'Ciro
                        ' Edildi' and KILIT 'False' and points to the slip line through SATIRIND;
                        ' NOT is bracketed because it is an SQL keyword.
                        Dim My_Query As String = ("INSERT INTO TBLCEKHAREKETLERI (BANKAIND,BANKAADI,SUBEADI,HESAPNO,CEKNO,KESIDEEDEN,KESIDEYERI,VADE,TUTAR,[NOT],CARIIND,BELGEIND,SATIRIND,PORTFOYNO,DURUM,KILIT) VALUES (" & "?" & "," & "?" & "," & "?" & "," & "?" & "," & "?" & "," & "?" & "," & "?" & "," _
                                                   & "?" & "," & "?" & "," & "?" & "," & "?" & "," & "?" & "," & "?" & "," & "?" & "," & "'" & "Ciro Edildi" & "'" & "," & "'" & "False" & "'" & ")")
                        Dim I_DBKMT3 As New OleDbCommand(My_Query, I_DBCn)

                        I_DBKMT3.Parameters.AddWithValue("BANKAIND", rbankaind)
                        I_DBKMT3.Parameters.AddWithValue("BANKAADI", rbankaadi)
                        I_DBKMT3.Parameters.AddWithValue("SUBEADI", rsubeadi)
                        I_DBKMT3.Parameters.AddWithValue("HESAPNO", rhesapno)
                        I_DBKMT3.Parameters.AddWithValue("CEKNO", rceknumarasi)
                        I_DBKMT3.Parameters.AddWithValue("KESIDEEDEN", rkesideeden)
                        I_DBKMT3.Parameters.AddWithValue("KESIDEYERI", rkesideyeri)
                        I_DBKMT3.Parameters.AddWithValue("VADE", rvade)
                        I_DBKMT3.Parameters.AddWithValue("TUTAR", rmasraf)
                        I_DBKMT3.Parameters.AddWithValue("NOT", rnot)
                        I_DBKMT3.Parameters.AddWithValue("CARIIND", If(CARIIND, ""))
                        I_DBKMT3.Parameters.AddWithValue("BELGEIND", If(rbelgeind, ""))
                        I_DBKMT3.Parameters.AddWithValue("SATIRIND", If(rsatirind, ""))
                        I_DBKMT3.Parameters.AddWithValue("PORTFOYNO", r_portfoyno)

                        I_DBKMT3.CommandText = My_Query

                        I_DBKMT3.ExecuteNonQuery()

                    Catch ex As Exception

                        MessageBox.Show(ex.Message)

                    End Try

                    Try

                        ' Locking the original 'Portföye Girdi' row removes it from the portfolio
                        ' list, while the new 'Ciro Edildi' row stays unlocked.
                        Dim My_Query As String = ("UPDATE TBLCEKHAREKETLERI SET KILIT = " & "'" & "True" & "'" & " WHERE IND = ?")
                        Dim I_DBKMT As New OleDbCommand(My_Query, I_DBCn)
                        I_DBKMT.Parameters.AddWithValue("IND", indcek)
                        I_DBKMT.CommandText = My_Query

                        I_DBKMT.ExecuteNonQuery()

                    Catch ex As Exception

                        MessageBox.Show(ex.Message)

                    End Try

                End While

                ' Closing here lets the next selected row open the connection again.
                I_DBCn.Close()

            Catch ex As Exception

                ' Also closed on failure, so one bad cheque does not make the next Open throw.
                I_DBCn.Close()

                MsgBox(ex.Message)

            End Try

        Next

        ' Runs after every selected row, whether or not any step failed.
        Me.Close()


    End Sub

    Private Sub PORTFOYDEKICEKLERGW_DoubleClick(sender As Object, e As EventArgs) Handles PORTFOYDEKICEKLERGW.DoubleClick

        ' Double-click runs the same processing on the current selection.
        btnTahsilEt.PerformClick()

    End Sub

    Private Sub PORTFOYDEKICEKLERGW_KeyDown(sender As Object, e As KeyEventArgs) Handles PORTFOYDEKICEKLERGW.KeyDown

        If e.KeyCode = Keys.Enter Then

            btnTahsilEt.PerformClick()

        End If

    End Sub

    Private Sub IF_frmPortfoydenCekCik_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Set on every close, including btnKapat, so the caller cannot tell from DialogResult
        ' whether any cheque was processed.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

End Class
