' Lists the promissory notes still in the portfolio and moves the selected ones onto the current
' voucher. HAREKETLERIGOSTER fills the grid with unlocked 'Portföye Girdi' notes joined to their
' account data. The button, a double-click or Enter runs btnTahsilEt_Click. For each selected note
' it adds a voucher line, stamps that line with the note's portfolio number, and writes a new
' 'Ciro Edildi' note row pointing at the line. It then locks the original note, which keeps it out
' of later lists.
Imports jalnoRen.DBTools.OleHelper
Imports System.IO
Imports System.Data
Imports DevExpress
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Views
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Data.Filtering
Partial Public Class IF_frmPortfoydenSenetCik
    ''' <summary>
    ''' Account key copied into each new voucher line and each new note row; it stays "0" unless
    ''' something assigns it before the button runs.
    ''' </summary>
    Public CARIIND As String = "0"
    ''' <summary>
    ''' Voucher key written as BELGEIND on the new voucher line and note row, and used to find that
    ''' line again after the insert.
    ''' </summary>
    Public IND As String = "0"
    ''' <summary>
    ''' Returns the connection unopened, built from the UDL file path; each caller opens and closes
    ''' it.
    ''' </summary>
    Private Shared Function GetCn() As OleDb.OleDbConnection
        Dim cn As New OleDb.OleDbConnection("File Name = " & UDLFile)
        Dim cm As New OleDb.OleDbCommand
        Return cn
    End Function
    Public Sub HAREKETLERIGOSTER()
        Dim cn As OleDb.OleDbConnection = GetCn()
        Try
            cn.Open()
            ' KILIT is compared as the text 'False', so notes locked by btnTahsilEt_Click drop out
            ' of the list; the rows are sorted by nearest due date first.
            Dim command As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT CEK.*,CARI.FIRMAKODU,CARI.FIRMAUNVANI,CARI.YETKILI FROM TBLSENETHAREKETLERI AS CEK INNER JOIN TBLCARI AS CARI ON CARI.IND = CEK.CARIIND WHERE CEK.DURUM = 'Portföye Girdi' AND CEK.KILIT = 'False' ORDER BY CEK.VADE ASC", cn)
            Dim adapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(command)
            Dim table As DataTable = New DataTable
            adapter.Fill(table)
            Me.PORTFOYDEKICEKLERGD.DataSource = table
            command.Dispose() : cn.Close()
            ' The layout is restored after binding so saved column settings apply to the loaded
            ' columns; a missing or unreadable layout file is ignored.
            Try
                Me.PORTFOYDEKICEKLERGW.RestoreLayoutFromXml("View/Layout/PortfoydenSenetCik.idll")
            Catch ex As Exception
            End Try
            ' This runs after the layout restore, so amounts always show with two decimals
            ' whatever the saved layout holds; it needs a TUTAR column in the result.
            Me.PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric : Me.PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatString = "n2"
        Catch ex As Exception
            MessageBox.Show(ex.Message) : cn.Close()
        End Try
    End Sub
    Private Sub frmPortfoydenSenetCik_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call HAREKETLERIGOSTER()
    End Sub
    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        Me.PORTFOYDEKICEKLERGW.ShowCustomization()
    End Sub
    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        ' Saves to the same relative path that HAREKETLERIGOSTER restores from.
        Me.PORTFOYDEKICEKLERGW.SaveLayoutToXml("View/Layout/PortfoydenSenetCik.idll")
    End Sub
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles btnKapat.Click
        Me.Close()
    End Sub
    Private Sub btnTahsilEt_Click(sender As Object, e As EventArgs) Handles btnTahsilEt.Click
        Dim cn As OleDb.OleDbConnection = GetCn()
        ' These are grid row handles; with none selected the loop is skipped and the form still
        ' closes.
        Dim secilensatirlar() As Integer = PORTFOYDEKICEKLERGW.GetSelectedRows
        For Each satirno As Integer In secilensatirlar
            Try
                Dim GIND As String = PORTFOYDEKICEKLERGW.GetRowCellValue(satirno, Me.PORTFOYDEKICEKLERGW.Columns("IND").ToString())
                Dim bCARIIND As String = CARIIND : Dim bBELGEIND As String = IND
                Dim KESIDEEDEN As String, VERGIDAIRESI As String, VERGINO As String, SEHIR As String, ADRES1 As String, ADRES2 As String
                Dim VADE As Date, TUTAR As Decimal = 0, ACIKLAMA As String = "", PORTFOYNO As String
                ' The connection is opened once per selected row and closed after that row's
                ' steps, or in the outer handler on error.
                cn.Open()
                ' Re-reads the note by its key with the portfolio status check, so a key that
                ' matches nothing writes nothing for that row.
                Dim cm0 As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLSENETHAREKETLERI WHERE IND = ? AND DURUM = 'Portföye Girdi'", cn)
                cm0.Parameters.AddWithValue("IND", If(GIND, ""))
                Dim rdr0 As OleDb.OleDbDataReader = cm0.ExecuteReader
                While rdr0.Read
                    ' A null in any of these columns cannot be cast to String, so control goes to
                    ' the outer handler, which shows the message and moves on to the next selected
                    ' row.
                    KESIDEEDEN = rdr0.Item("KESIDEEDEN") : VERGIDAIRESI = rdr0.Item("VERGIDAIRESI") : VERGINO = rdr0.Item("VERGINO")
                    SEHIR = rdr0.Item("SEHIR") : ADRES1 = rdr0.Item("ADRES1") : ADRES2 = rdr0.Item("ADRES2") : PORTFOYNO = rdr0.Item("PORTFOYNO")
                    ' A bad due date is rethrown to the outer handler, so nothing is written for
                    ' that note; a bad amount on the next line is ignored and TUTAR stays 0.
                    Try : VADE = Convert.ToDateTime(rdr0.Item("VADE")).ToString("dd.MM.yyyy") : Catch ex As Exception : Throw : End Try
                    Try : TUTAR = Convert.ToDecimal(rdr0.Item("TUTAR")).ToString("n2") : Catch ex As Exception : End Try
                    Try
                        'BORDRO HAREKETLERÝ TABLOSUNA IÞLEYELÝM
                        Dim insertSQLCARIHAREKET As String = "INSERT INTO TBLBORDROHAREKET (CARIIND,BELGEIND,GUN,ISLEMTIPI,PORTFOYNO,VADE,ORJVADE,ACIKLAMA,TUTAR) VALUES (?,?,'0','Senet','',?,?,?,?)"
                        Dim cmdCARIHAREKET As OleDb.OleDbCommand = New OleDb.OleDbCommand(insertSQLCARIHAREKET, cn)
                        Dim paramCARIIND As OleDb.OleDbParameter = cmdCARIHAREKET.Parameters.AddWithValue("CARIIND", If(bCARIIND, ""))
                        Dim paramBELGEIND As OleDb.OleDbParameter = cmdCARIHAREKET.Parameters.AddWithValue("BELGEIND", If(bBELGEIND, ""))
                        Dim paramVADE As OleDb.OleDbParameter = cmdCARIHAREKET.Parameters.AddWithValue("VADE", VADE)
                        Dim paramORJVADE As OleDb.OleDbParameter = cmdCARIHAREKET.Parameters.AddWithValue("ORJVADE", VADE)
                        ' ACIKLAMA is still empty here, so drawer "A", tax office "B", tax number
                        ' "123" and city "C" give "A/B/123/C/Not: ".
                        Dim paramACIKLAMA As OleDb.OleDbParameter = cmdCARIHAREKET.Parameters.AddWithValue("ACIKLAMA", KESIDEEDEN & "/" & VERGIDAIRESI & "/" & VERGINO & "/" & SEHIR & "/Not: " & ACIKLAMA)
                        Dim paramTUTAR As OleDb.OleDbParameter = cmdCARIHAREKET.Parameters.AddWithValue("TUTAR", TUTAR)
                        cmdCARIHAREKET.CommandText = insertSQLCARIHAREKET
                        cmdCARIHAREKET.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        Continue While
                    End Try
                    ' If the lookup fails or finds nothing, this stays Nothing and the later steps
                    ' use "" as the line key.
                    Dim bSATIRIND As String = Nothing
                    Try
                        ' The new line is found by voucher, due date, amount and an empty portfolio
                        ' number. If several lines match, the last one read is used.
                        Dim cmdSATIRIND As OleDb.OleDbCommand = New OleDb.OleDbCommand("SELECT * FROM TBLBORDROHAREKET WHERE ISLEMTIPI = 'Senet' AND BELGEIND = ? AND VADE = ? AND TUTAR = ? AND PORTFOYNO = ''", cn)
                        Dim prmBELGEIND As OleDb.OleDbParameter = cmdSATIRIND.Parameters.AddWithValue("BELGEIND", If(IND, ""))
                        Dim prmVADE As OleDb.OleDbParameter = cmdSATIRIND.Parameters.AddWithValue("VADE", VADE)
                        Dim prmTUTAR As OleDb.OleDbParameter = cmdSATIRIND.Parameters.AddWithValue("TUTAR", TUTAR)
                        Dim drSATIRIND As OleDb.OleDbDataReader = cmdSATIRIND.ExecuteReader
                        While drSATIRIND.Read : bSATIRIND = drSATIRIND.Item("IND") : End While
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                    Try
                        ' Setting the portfolio number also removes the line from the PORTFOYNO =
                        ' '' match, so a later note with the same due date and amount finds its
                        ' own new line.
                        Dim UPDATEQUERY As String = "UPDATE TBLBORDROHAREKET SET PORTFOYNO = ? WHERE IND = ?"
                        Dim komut As OleDb.OleDbCommand = New OleDb.OleDbCommand(UPDATEQUERY, cn)
                        komut.Parameters.AddWithValue("PORTFOYNO", PORTFOYNO) : komut.Parameters.AddWithValue("IND", If(bSATIRIND, ""))
                        komut.CommandText = UPDATEQUERY : komut.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                    Try
                        ' OleDb binds these ? placeholders by position, not by name, so the
                        ' AddWithValue calls below must stay in this column order.
                        Dim saveQueryMALHAREKET As String = "INSERT INTO TBLSENETHAREKETLERI (KESIDEEDEN,VERGIDAIRESI,VERGINO,SEHIR,ADRES1,ADRES2,VADE,TUTAR,[NOT],BELGEIND,CARIIND,SATIRIND,PORTFOYNO,DURUM,KILIT) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,'Ciro Edildi','False')"
                        Dim cmdMALHAREKET As OleDb.OleDbCommand = New OleDb.OleDbCommand(saveQueryMALHAREKET, cn)
                        cmdMALHAREKET.Parameters.AddWithValue("KESIDEEDEN", KESIDEEDEN) : cmdMALHAREKET.Parameters.AddWithValue("VERGIDAIRESI", VERGIDAIRESI) : cmdMALHAREKET.Parameters.AddWithValue("VERGINO", VERGINO)
                        cmdMALHAREKET.Parameters.AddWithValue("SEHIR", SEHIR) : cmdMALHAREKET.Parameters.AddWithValue("ADRES1", ADRES1) : cmdMALHAREKET.Parameters.AddWithValue("ADRES2", ADRES2)
                        Dim prmVADE As OleDb.OleDbParameter = cmdMALHAREKET.Parameters.AddWithValue("VADE", VADE)
                        Dim prmTUTAR As OleDb.OleDbParameter = cmdMALHAREKET.Parameters.AddWithValue("TUTAR", TUTAR)
                        cmdMALHAREKET.Parameters.AddWithValue("NOT", ACIKLAMA) : cmdMALHAREKET.Parameters.AddWithValue("BELGEIND", If(bBELGEIND, "")) : cmdMALHAREKET.Parameters.AddWithValue("CARIIND", If(bCARIIND, ""))
                        ' SATIRIND links the endorsed note row to the voucher line found above.
                        cmdMALHAREKET.Parameters.AddWithValue("SATIRIND", If(bSATIRIND, "")) : cmdMALHAREKET.Parameters.AddWithValue("PORTFOYNO", PORTFOYNO)
                        cmdMALHAREKET.CommandText = saveQueryMALHAREKET : cmdMALHAREKET.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                    ' Each step has its own handler, so a failed step shows a message and the
                    ' later steps still run, except after a failed voucher line insert.
                    Try
                        ' Locking the original row is what hides it from HAREKETLERIGOSTER; its
                        ' DURUM is left as 'Portföye Girdi'.
                        Dim UPDATEQUERY As String = "UPDATE TBLSENETHAREKETLERI SET KILIT = 'True' WHERE IND = ?"
                        Dim komut As OleDb.OleDbCommand = New OleDb.OleDbCommand(UPDATEQUERY, cn)
                        komut.Parameters.AddWithValue("IND", If(GIND, ""))
                        komut.CommandText = UPDATEQUERY : komut.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                    End Try
                End While : cn.Close()
            Catch ex As Exception : cn.Close() : MsgBox(ex.Message) : End Try
        Next
        ' The form closes after every selected row has been tried, even if some steps failed.
        Me.Close()
    End Sub
    Private Sub PORTFOYDEKICEKLERGW_DoubleClick(sender As Object, e As EventArgs) Handles PORTFOYDEKICEKLERGW.DoubleClick
        ' A double-click runs the same handler as the button.
        Me.btnTahsilEt.PerformClick()
    End Sub
    Private Sub PORTFOYDEKICEKLERGW_KeyDown(sender As Object, e As KeyEventArgs) Handles PORTFOYDEKICEKLERGW.KeyDown
        ' Enter in the grid runs the same handler as the button.
        If e.KeyCode = Keys.Enter Then Me.btnTahsilEt.PerformClick()
    End Sub
End Class
