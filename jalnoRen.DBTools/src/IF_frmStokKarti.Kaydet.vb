' Saves a stock card from the form's editors into the TBLSTOK item table and its TBLSTOKBIRIM unit
' rows, through OleDb commands whose "?" placeholders are bound by position. The save button
' handler first looks up whether the entered code already belongs to a row. It then picks one of
' four paths: insert a new item, update the open item, or refuse because another row owns the
' code. Each command opens and closes the shared connection around itself, with no transaction, so
' earlier writes stay when a later step fails. The form closes with an OK result only when the
' main writes succeed.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports System.Drawing.Imaging
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports jalnoRen.DBTools.OleHelper
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports System.Net.Mail
Imports DevExpress.LookAndFeel

Partial Public Class IF_frmStokKarti
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs on the save button. A code lookup decides the path. If no row holds the code, the
    ''' record is inserted (IND.Text "0") or updated. If the code belongs to the open record (ESKIID
    ''' equals IND.Text), the same insert or update runs. If another row owns the code, a message is
    ''' shown and nothing is written. The IND editor acts as the record key throughout, and it is
    ''' rewritten with the new database id after an insert.
    ''' </summary>
    Private Sub BTN_KAYDET_Click(sender As Object, e As EventArgs) Handles BTN_KAYDET.Click
        ' KAPATMA is set before any validation or lookup, so it holds "HAYIR" even when the save
        ' is refused or fails.
        KAPATMA = "HAYIR"
        ' Every command in this handler shares this one connection object and calls Open and Close
        ' on it around each statement.
        Dim cn As OleDbConnection = OleHelper.GetCn
        Dim strSQL, strSQL2 As String
        Dim cmd As New System.Data.OleDb.OleDbCommand
        ' Both values are strings because the reader items are assigned to them through implicit
        ' conversion. "0" means "no row found" when the lookup returns nothing.
        Dim SAYI As String = "0"
        Dim ESKIID As String = "0"
        ' Grouping by IND returns one row per record that holds the code, each with its own count.
        ' Example: if code "A1" sits only on the row with IND 42, the reader yields one row with
        ' SAYI 1 and IND 42. If the code is unused, it yields no rows.
        Dim cmdCOUNT As New OleDbCommand("SELECT COUNT(STOKKODU) AS SAYI, IND FROM TBLSTOK WHERE STOKKODU = ? GROUP BY IND", cn)
        ' OleDb ignores the parameter name and binds by position, so this value fills the single
        ' "?" in the WHERE clause.
        cmdCOUNT.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
        ' The lookup runs outside any Try block, so a failure to open or read here escapes the
        ' handler instead of reaching the message boxes below.
        cn.Open()
        Dim rCOUNT As OleDbDataReader = cmdCOUNT.ExecuteReader
        ' When several rows share the code, each iteration overwrites the previous one, so SAYI
        ' and ESKIID end up describing whichever group the reader returns last.
        While rCOUNT.Read
            ' Example: a count of 1 becomes the string "1", and any non-zero count sends control
            ' to the Else branch further down.
            SAYI = rCOUNT.Item("SAYI")
            ESKIID = rCOUNT.Item("IND")
        End While
        ' The reader is not closed on its own. Closing the connection here ends it before the next
        ' command reuses the connection.
        cn.Close()
        ' This branch runs only when the code is not used by any row. Any exception below closes
        ' the connection and is shown in a message, and the form stays open.
        If SAYI = "0" Then
            Try
            ' Or evaluates all three tests. Only exactly empty text is rejected, so a field
            ' holding only spaces passes this check.
            If TXT_STOKTIPI.Text = "" Or TXT_STOKKODU.Text = "" Or TXT_MALINCINSI.Text = "" Then
                MessageBox.Show("Lütfen Zorunlu Alanları Doldurup Tekrar Deneyiniz!", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Exit Sub inside the Try leaves without touching the database again, and the form
                ' stays open for correction.
                Exit Sub
            End If
            ' IND.Text "0" marks a card that has never been saved. Any other value is the database
            ' id of the record being edited.
            If IND.Text = "0" Then
                ' Twenty-three placeholders come before the server-side SYSDATETIME() for CREDATE,
                ' and five more follow it for the flag columns, 28 in all. The AddWithValue calls
                ' below must follow exactly this column order.
                strSQL = "INSERT INTO TBLSTOK " &
                         "([GTIP]," &
                         "[TERAZIMESAJNO]," &
                         "[URUNALTBASLIK]," &
                         "[STOKTIPI], " &
                         "[STOKKODU], " &
                         "[MALINCINSI], " &
                         "[OK1], " &
                         "[OK2], " &
                         "[OK3], " &
                         "[OK4], " &
                         "[OK5], " &
                         "[ACIKLAMA], " &
                         "[KDVDEPARTMANI], " &
                         "[OPSIYON], " &
                         "[RAFOMRU], " &
                         "[GARANTI], " &
                         "[TEMINSURESI], " &
                         "[PRIM], " &
                         "[SIPARISVERILMESIN], " &
                         "[SIPARISALINMASIN], " &
                         "[MARKA], " &
                         "[DURUM], " &
                         "[CREUSER], " &
                         "[CREDATE]," &
                         "[ETICARETURUNU]," &
                         "[ET_N11]," &
                         "[ET_GG]," &
                         "[ET_HB]," &
                         "[ET_EPTT])" &
                     " VALUES (?,?,?,?,?,?," &
                         "?,?,?,?,?,?,?," &
                         "?,?,?,?,?,?,?," &
                         "?,?,?,SYSDATETIME(),?,?,?,?,?)"
                ' The parameter list built here must stay in the same order as the column list
                ' above, because OleDb matches "?" markers by position and not by the names given.
                Dim CMDstokkarti As New OleDbCommand(strSQL, cn)
                ' The first six text values map one-to-one to GTIP, TERAZIMESAJNO, URUNALTBASLIK,
                ' STOKTIPI, STOKKODU and MALINCINSI in the column list.
                CMDstokkarti.Parameters.AddWithValue("GTIP", txtGTIP.Text)
                CMDstokkarti.Parameters.AddWithValue("TERAZIMESAJNO", txtTeraziMesajNo.Text)
                CMDstokkarti.Parameters.AddWithValue("URUNALTBASLIK", TXT_URUNALTBASLIK.Text)
                CMDstokkarti.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                CMDstokkarti.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                CMDstokkarti.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                CMDstokkarti.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                CMDstokkarti.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                CMDstokkarti.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                CMDstokkarti.Parameters.AddWithValue("OK4", TXT_OZELKOD4.Text)
                CMDstokkarti.Parameters.AddWithValue("OK5", TXT_OZELKOD5.Text)
                CMDstokkarti.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                CMDstokkarti.Parameters.AddWithValue("KDVDEPARTMANI", TXT_KDVDEPARTMANI.Text)
                ' Convert.ToDecimal parses with the current culture, so the decimal separator the
                ' user types must match it. Empty or non-numeric text throws FormatException,
                ' which ends the save in the outer Catch before any insert runs.
                CMDstokkarti.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                CMDstokkarti.Parameters.AddWithValue("RAFOMRU", Convert.ToDecimal(TXT_RAFOMRU.Text))
                CMDstokkarti.Parameters.AddWithValue("GARANTI", Convert.ToDecimal(TXT_GARANTI.Text))
                CMDstokkarti.Parameters.AddWithValue("TEMINSURESI", Convert.ToDecimal(TXT_TEMINSURESI.Text))
                CMDstokkarti.Parameters.AddWithValue("PRIM", Convert.ToDecimal(TXT_PRIM.Text))
                ' CStr on a Boolean yields "True" or "False", so checkbox columns are stored as
                ' those strings. The literal 'True' used for VARSAYILAN below follows the same
                ' convention.
                CMDstokkarti.Parameters.AddWithValue("SIPARISVERILMESIN", CStr(CHCK_SIPVERILMESIN.Checked))
                CMDstokkarti.Parameters.AddWithValue("SIPARISALINMASIN", CStr(CHCK_SIPALINMASIN.Checked))
                CMDstokkarti.Parameters.AddWithValue("MARKA", TXT_MARKA.Text)
                CMDstokkarti.Parameters.AddWithValue("DURUM", TXT_STOKDURUMU.Text)
                ' The same user name is used again to find the inserted row, so CREUSER and the
                ' lookup below must use the same value.
                CMDstokkarti.Parameters.AddWithValue("CREUSER", OleHelper.UserName)
                ' These five flag parameters are added last because their placeholders follow
                ' SYSDATETIME() in the VALUES list.
                CMDstokkarti.Parameters.AddWithValue("ETICARETURUNU", CStr(txtETicaretUrunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_N11", CStr(txtN11Urunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_GG", CStr(txtGittiGidiyorUrunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_HB", CStr(txtHepsiBuradaUrunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_EPTT", CStr(txtAmazonUrunu.Checked))
                ' The unit row's numeric fields are converted here too, so that empty or
                ' non-numeric text stops the save before the item row is written.
                For Each birimDeger As String In {txtMaliyet.Text, TXT_ALISFIYATI.Text, TXT_ALISKDVORANI.Text, TXT_SATISKDVORANI.Text, TXT_SATISFIYATI1.Text, TXT_SATISFIYATI2.Text, TXT_SATISFIYATI3.Text, TXT_YUKSEKLIK.Text, TXT_EN.Text, TXT_BOY.Text, TXT_AGIRLIK.Text, TXT_ALAN.Text, TXT_HACIM.Text}
                    ' The converted value is discarded. The call exists only for the exception it
                    ' throws on bad input.
                    Convert.ToDecimal(birimDeger)
                Next
                cn.Open()
                ' This sets the same text the command was built with. Reassigning CommandText does
                ' not clear the parameters already added.
                CMDstokkarti.CommandText = strSQL
                CMDstokkarti.ExecuteNonQuery()
                cn.Close()
                ' The new row's id is read back by matching type, code, name and the creating
                ' user, newest IND first, because the insert itself returns no id.
                Dim sonCMD As New OleDbCommand("SELECT TOP 1 * FROM TBLSTOK WHERE STOKTIPI = ? AND STOKKODU = ? AND MALINCINSI = ? AND CREUSER = ? ORDER BY IND DESC", cn)
                sonCMD.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                sonCMD.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                sonCMD.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                sonCMD.Parameters.AddWithValue("CREUSER", OleHelper.UserName)
                cn.Open()
                Dim son As OleDbDataReader = sonCMD.ExecuteReader
                ' If no row matches, the loop body never runs and IND.Text stays "0", which is
                ' then written as the unit row's STOKIND.
                While son.Read
                    ' From here on the form carries the new id. If a later step fails and the user
                    ' clicks save again, the lookup finds this row under ESKIID equal to IND.Text
                    ' and takes the second branch's UPDATE path instead of inserting again.
                    IND.Text = son.Item("IND")
                End While
                cn.Close()

                ' FIYATADI and VARSAYILAN are written as the literals 'Ana Birim' and 'True', so
                ' only 23 of the 25 columns take parameters. The update paths later locate this
                ' row again through VARSAYILAN = 'True'.
                strSQL2 = "INSERT INTO TBLSTOKBIRIM " &
                         "([MALIYET]," &
                         "[FIYATADI]," &
                         "[STOKIND] ," &
                         "[VARSAYILAN] ," &
                         "[BIRIMADI], " &
                         "[CARPAN], " &
                         "[ALISFIYATI], " &
                         "[ALISFIYATIPB], " &
                         "[ALISKDV], " &
                         "[SATISKDV], " &
                         "[KDVDAHIL], " &
                         "[SATISFIYATI1], " &
                         "[SATISFIYATI2], " &
                         "[SATISFIYATI3], " &
                         "[SATISFIYATI1PB], " &
                         "[SATISFIYATI2PB], " &
                         "[SATISFIYATI3PB], " &
                         "[BARKODSTD], " &
                         "[BARKOD], " &
                         "[YUKSEKLIK], " &
                         "[EN], " &
                         "[BOY], " &
                         "[AGIRLIK], " &
                         "[ALAN], " &
                         "[HACIM])" &
                 " VALUES (?,'Ana Birim',?,'True'," &
                         "?,?,?,?,?,?,?," &
                         "?,?,?,?,?,?,?," &
                         "?,?,?,?,?,?,?" &
                         ")"

                ' The TBLSTOK row has already been committed at this point. The numeric fields
                ' below were already converted once before that insert ran.
                Dim CMDstokkartibirim As New OleDbCommand(strSQL2, cn)
                ' MALIYET is bound first because it fills the first "?" before the FIYATADI
                ' literal. STOKIND fills the second "?" after that literal.
                CMDstokkartibirim.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                ' STOKIND is passed as the IND text just read back, which links this unit row to
                ' the item row inserted above.
                CMDstokkartibirim.Parameters.AddWithValue("STOKIND", IND.Text)
                CMDstokkartibirim.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
                ' CARPAN is sent as raw text with no Convert call and is not part of the pre-check
                ' above, so any conversion of it is left to the database.
                CMDstokkartibirim.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                CMDstokkartibirim.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                ' KDVDAHIL follows the same "True"/"False" string convention as the other
                ' checkboxes.
                CMDstokkartibirim.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                ' Both barcode fields are plain text and take no numeric check.
                CMDstokkartibirim.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
                CMDstokkartibirim.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                CMDstokkartibirim.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                CMDstokkartibirim.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                CMDstokkartibirim.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                CMDstokkartibirim.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                CMDstokkartibirim.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                CMDstokkartibirim.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                cn.Open()
                CMDstokkartibirim.CommandText = strSQL2
                ' A failure here leaves the TBLSTOK row without its unit row. The outer Catch only
                ' reports the error.
                CMDstokkartibirim.ExecuteNonQuery()
                cn.Close()
            Else
                ' Twenty-seven SET placeholders are followed by the IND key, 28 in all.
                ' TERAZIMESAJNO, CREUSER and CREDATE are not in the SET list, so an edit keeps
                ' their stored values. EDTDATE is taken from the server clock.
                strSQL = "UPDATE TBLSTOK SET " &
                        "GTIP = ?," &
                        "URUNALTBASLIK = ?," &
                        "ETICARETURUNU = ?, " &
                        "ET_N11 = ?, " &
                        "ET_GG = ?, " &
                        "ET_HB = ?," &
                        "ET_EPTT = ?," &
                        "STOKTIPI = ?," &
                        "STOKKODU = ?," &
                        "MALINCINSI = ?," &
                        "OK1 = ?," &
                        "OK2 = ?," &
                        "OK3 = ?," &
                        "OK4 = ?," &
                        "OK5 = ?," &
                        "ACIKLAMA = ?," &
                        "KDVDEPARTMANI = ?,OPSIYON = ?,RAFOMRU = ?,GARANTI = ?,TEMINSURESI = ?,PRIM = ?,SIPARISVERILMESIN = ?,SIPARISALINMASIN = ?,MARKA = ?,DURUM = ?,EDTUSER = ? ,EDTDATE = SYSDATETIME() WHERE IND = ?"
                ' The order here differs from the insert (the flag columns come third), so this
                ' parameter list follows the SET list, not the insert's.
                Dim CMDstokkarti As New OleDbCommand(strSQL, cn)
                CMDstokkarti.Parameters.AddWithValue("GTIP", txtGTIP.Text)
                CMDstokkarti.Parameters.AddWithValue("URUNALTBASLIK", TXT_URUNALTBASLIK.Text)
                CMDstokkarti.Parameters.AddWithValue("ETICARETURUNU", CStr(txtETicaretUrunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_N11", CStr(txtN11Urunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_GG", CStr(txtGittiGidiyorUrunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_HB", CStr(txtHepsiBuradaUrunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("ET_EPTT", CStr(txtAmazonUrunu.Checked))
                CMDstokkarti.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                CMDstokkarti.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                CMDstokkarti.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                CMDstokkarti.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                CMDstokkarti.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                CMDstokkarti.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                CMDstokkarti.Parameters.AddWithValue("OK4", TXT_OZELKOD4.Text)
                CMDstokkarti.Parameters.AddWithValue("OK5", TXT_OZELKOD5.Text)
                CMDstokkarti.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                CMDstokkarti.Parameters.AddWithValue("KDVDEPARTMANI", TXT_KDVDEPARTMANI.Text)
                ' These five conversions run before the TBLSTOK update executes, so bad text in
                ' them aborts the save with nothing written.
                CMDstokkarti.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                CMDstokkarti.Parameters.AddWithValue("RAFOMRU", Convert.ToDecimal(TXT_RAFOMRU.Text))
                CMDstokkarti.Parameters.AddWithValue("GARANTI", Convert.ToDecimal(TXT_GARANTI.Text))
                CMDstokkarti.Parameters.AddWithValue("TEMINSURESI", Convert.ToDecimal(TXT_TEMINSURESI.Text))
                CMDstokkarti.Parameters.AddWithValue("PRIM", Convert.ToDecimal(TXT_PRIM.Text))
                CMDstokkarti.Parameters.AddWithValue("SIPARISVERILMESIN", CStr(CHCK_SIPVERILMESIN.Checked))
                CMDstokkarti.Parameters.AddWithValue("SIPARISALINMASIN", CStr(CHCK_SIPALINMASIN.Checked))
                CMDstokkarti.Parameters.AddWithValue("MARKA", TXT_MARKA.Text)
                CMDstokkarti.Parameters.AddWithValue("DURUM", TXT_STOKDURUMU.Text)
                ' EDTUSER records the current user. The creating user in CREUSER is left
                ' untouched.
                CMDstokkarti.Parameters.AddWithValue("EDTUSER", OleHelper.UserName)
                ' IND is added last because its "?" is in the WHERE clause after all the SET
                ' markers.
                CMDstokkarti.Parameters.AddWithValue("IND", IND.Text)
                cn.Open()
                CMDstokkarti.CommandText = strSQL
                CMDstokkarti.ExecuteNonQuery()
                ' The item row is committed here. The unit values below are converted only after
                ' this point, so a bad unit number now leaves the item updated and the unit row
                ' unchanged.
                cn.Close()

                ' This updates only the default unit row for the item, the one the insert created
                ' with VARSAYILAN 'True'. If no such row exists, it changes zero rows without
                ' error.
                strSQL2 = "UPDATE TBLSTOKBIRIM SET " &
                        "MALIYET = ?, " &
                        "BIRIMADI = ?," &
                        "CARPAN = ?," &
                        "ALISFIYATI = ?,ALISFIYATIPB = ?,ALISKDV = ?,SATISKDV = ?,KDVDAHIL = ?,SATISFIYATI1 = ?,SATISFIYATI2 = ?,SATISFIYATI3 = ?,SATISFIYATI1PB = ?,SATISFIYATI2PB = ?,SATISFIYATI3PB = ?,BARKODSTD = ?,BARKOD = ?,YUKSEKLIK = ?,EN = ?,BOY = ?,AGIRLIK = ?,ALAN = ?,HACIM = ? WHERE STOKIND = ? AND VARSAYILAN = 'True'"
                ' As in the insert, the order must match the SET list, with STOKIND added last for
                ' the WHERE clause.
                Dim CMDstokkartibirim As New OleDbCommand(strSQL2, cn)
                CMDstokkartibirim.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                CMDstokkartibirim.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
                CMDstokkartibirim.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                CMDstokkartibirim.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                CMDstokkartibirim.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                CMDstokkartibirim.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
                CMDstokkartibirim.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                CMDstokkartibirim.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                CMDstokkartibirim.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                CMDstokkartibirim.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                CMDstokkartibirim.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                CMDstokkartibirim.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                CMDstokkartibirim.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                ' This value goes into STOKIND in the WHERE clause, so it must be the last
                ' parameter added.
                CMDstokkartibirim.Parameters.AddWithValue("STOKIND", IND.Text)
                cn.Open()
                CMDstokkartibirim.CommandText = strSQL2
                CMDstokkartibirim.ExecuteNonQuery()
                cn.Close()
                ' This inner Try surrounds only the MUADIL update, so a failure here does not
                ' reach the outer message box and the save still completes.
                Try
                    ' This copies cost, multiplier, price, tax and dimension values from the
                    ' default unit onto every unit row of the item whose FIYATADI is 'MUADIL'.
                    ' BIRIMADI and both barcodes are left alone. When the item has no such rows,
                    ' zero rows change.
                    Dim strSQL3 As String = "UPDATE TBLSTOKBIRIM SET " &
                        "MALIYET = ?," &
                        "CARPAN = ?," &
                        "ALISFIYATI = ?,ALISFIYATIPB = ?,ALISKDV = ?,SATISKDV = ?,KDVDAHIL = ?,SATISFIYATI1 = ?,SATISFIYATI2 = ?,SATISFIYATI3 = ?,SATISFIYATI1PB = ?,SATISFIYATI2PB = ?,SATISFIYATI3PB = ?,YUKSEKLIK = ?,EN = ?,BOY = ?,AGIRLIK = ?,ALAN = ?,HACIM = ? WHERE STOKIND = ? AND FIYATADI = 'MUADIL'"
                    Dim CMDstokkartibirim3 As New OleDbCommand(strSQL3, cn)
                    ' These are the same conversions as the default-unit update just ran, so the
                    ' same values reach the MUADIL rows.
                    CMDstokkartibirim3.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                    CMDstokkartibirim3.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                    CMDstokkartibirim3.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                    CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                    CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                    CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                    CMDstokkartibirim3.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                    CMDstokkartibirim3.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                    ' STOKIND goes last to fill the WHERE marker, just before the FIYATADI
                    ' literal.
                    CMDstokkartibirim3.Parameters.AddWithValue("STOKIND", IND.Text)
                    cn.Open()
                    CMDstokkartibirim3.CommandText = strSQL3
                    CMDstokkartibirim3.ExecuteNonQuery()
                    cn.Close()
                Catch ex As Exception
                    cn.Close()
                End Try
            End If
            ' This is reached only after the item and default-unit writes succeed on either the
            ' insert or the update path. A caller that shows this form modally sees OK.
            DialogResult = DialogResult.OK
            Close()
            Catch ex As Exception
                ' Calling Close on a connection that is already closed does nothing, so this is
                ' valid whichever step threw.
                cn.Close()
                ' The raw exception text is shown, for example a FormatException message for an
                ' unparsable number, and the form stays open.
                MessageBox.Show(ex.Message, "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            ' The code is already in use. The Try below catches every exception and shows it in a
            ' message, so any failure in this branch leaves the form open.
            Try
                ' Both sides are strings. Example: the code belongs to the row with IND 42, so
                ' ESKIID is "42", and editing that same card (IND.Text "42") passes, letting a
                ' record keep its own code.
                If ESKIID = IND.Text Then
                    ' This is the same required-field rule as the first branch, checked here only
                    ' after the code's owner is confirmed.
                    If TXT_STOKTIPI.Text = "" Or TXT_STOKKODU.Text = "" Or TXT_MALINCINSI.Text = "" Then
                        MessageBox.Show("Lütfen Zorunlu Alanları Doldurup Tekrar Deneyiniz!", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End If
                    ' Because ESKIID equals IND.Text here, this insert runs only when the row
                    ' owning the code has IND 0.
                    If IND.Text = "0" Then
                        ' Unlike the insert in the first branch, TERAZIMESAJNO is not written
                        ' here. That gives 22 placeholders before SYSDATETIME() and five after, 27
                        ' parameters in all.
                        strSQL = "INSERT INTO TBLSTOK " &
                                "([GTIP]," &
                                "[URUNALTBASLIK]," &
                                "[STOKTIPI], " &
                                "[STOKKODU], " &
                                "[MALINCINSI], " &
                                "[OK1], " &
                                "[OK2], " &
                                "[OK3], " &
                                "[OK4], " &
                                "[OK5], " &
                                "[ACIKLAMA], " &
                                "[KDVDEPARTMANI], " &
                                "[OPSIYON], " &
                                "[RAFOMRU], " &
                                "[GARANTI], " &
                                "[TEMINSURESI], " &
                                "[PRIM], " &
                                "[SIPARISVERILMESIN], " &
                                "[SIPARISALINMASIN], " &
                                "[MARKA], " &
                                "[DURUM], " &
                                "[CREUSER], " &
                                "[CREDATE]," &
                                "[ETICARETURUNU]," &
                                "[ET_N11]," &
                                "[ET_GG]," &
                                "[ET_HB]," &
                                "[ET_EPTT])" &
                            " VALUES (?,?,?,?,?," &
                                "?,?,?,?,?,?,?," &
                                "?,?,?,?,?,?,?," &
                                "?,?,?,SYSDATETIME(),?,?,?,?,?)"
                        ' Without the pre-check loop used in the first branch, this path converts
                        ' the unit row's numbers only after the item row is inserted.
                        Dim CMDstokkarti As New OleDbCommand(strSQL, cn)
                        CMDstokkarti.Parameters.AddWithValue("GTIP", txtGTIP.Text)
                        CMDstokkarti.Parameters.AddWithValue("URUNALTBASLIK", TXT_URUNALTBASLIK.Text)
                        CMDstokkarti.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                        CMDstokkarti.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                        CMDstokkarti.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK4", TXT_OZELKOD4.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK5", TXT_OZELKOD5.Text)
                        CMDstokkarti.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                        CMDstokkarti.Parameters.AddWithValue("KDVDEPARTMANI", TXT_KDVDEPARTMANI.Text)
                        CMDstokkarti.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                        CMDstokkarti.Parameters.AddWithValue("RAFOMRU", Convert.ToDecimal(TXT_RAFOMRU.Text))
                        CMDstokkarti.Parameters.AddWithValue("GARANTI", Convert.ToDecimal(TXT_GARANTI.Text))
                        CMDstokkarti.Parameters.AddWithValue("TEMINSURESI", Convert.ToDecimal(TXT_TEMINSURESI.Text))
                        CMDstokkarti.Parameters.AddWithValue("PRIM", Convert.ToDecimal(TXT_PRIM.Text))
                        CMDstokkarti.Parameters.AddWithValue("SIPARISVERILMESIN", CStr(CHCK_SIPVERILMESIN.Checked))
                        CMDstokkarti.Parameters.AddWithValue("SIPARISALINMASIN", CStr(CHCK_SIPALINMASIN.Checked))
                        CMDstokkarti.Parameters.AddWithValue("MARKA", TXT_MARKA.Text)
                        CMDstokkarti.Parameters.AddWithValue("DURUM", TXT_STOKDURUMU.Text)
                        CMDstokkarti.Parameters.AddWithValue("CREUSER", OleHelper.UserName)
                        CMDstokkarti.Parameters.AddWithValue("ETICARETURUNU", CStr(txtETicaretUrunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_N11", CStr(txtN11Urunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_GG", CStr(txtGittiGidiyorUrunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_HB", CStr(txtHepsiBuradaUrunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_EPTT", CStr(txtAmazonUrunu.Checked))
                        ' Only the item-level numbers have been converted at this point. The unit
                        ' values are parsed after this insert commits.
                        cn.Open()
                        CMDstokkarti.CommandText = strSQL
                        CMDstokkarti.ExecuteNonQuery()
                        cn.Close()
                        ' The same read-back as in the first branch. If no row matches, IND.Text
                        ' keeps its value and that value becomes STOKIND below.
                        Dim sonCMD As New OleDbCommand("SELECT TOP 1 * FROM TBLSTOK WHERE STOKTIPI = ? AND STOKKODU = ? AND MALINCINSI = ? AND CREUSER = ? ORDER BY IND DESC", cn)
                        sonCMD.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                        sonCMD.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                        sonCMD.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                        sonCMD.Parameters.AddWithValue("CREUSER", OleHelper.UserName)
                        cn.Open()
                        Dim son As OleDbDataReader = sonCMD.ExecuteReader
                        While son.Read
                            IND.Text = son.Item("IND")
                        End While
                        cn.Close()
                        ' This creates the default unit row with the same 'Ana Birim' and 'True'
                        ' literals as the first branch, which the update paths rely on.
                        strSQL2 = "INSERT INTO TBLSTOKBIRIM " &
                                "([MALIYET]," &
                                "[FIYATADI]," &
                                "[STOKIND] ," &
                                "[VARSAYILAN] ," &
                                "[BIRIMADI], " &
                                "[CARPAN], " &
                                "[ALISFIYATI], " &
                                "[ALISFIYATIPB], " &
                                "[ALISKDV], " &
                                "[SATISKDV], " &
                                "[KDVDAHIL], " &
                                "[SATISFIYATI1], " &
                                "[SATISFIYATI2], " &
                                "[SATISFIYATI3], " &
                                "[SATISFIYATI1PB], " &
                                "[SATISFIYATI2PB], " &
                                "[SATISFIYATI3PB], " &
                                "[BARKODSTD], " &
                                "[BARKOD], " &
                                "[YUKSEKLIK], " &
                                "[EN], " &
                                "[BOY], " &
                                "[AGIRLIK], " &
                                "[ALAN], " &
                                "[HACIM])" &
                        " VALUES (?,'Ana Birim',?,'True'," &
                                "?,?,?,?,?,?,?," &
                                "?,?,?,?,?,?,?," &
                                "?,?,?,?,?,?,?" &
                                ")"

                        Dim CMDstokkartibirim As New OleDbCommand(strSQL2, cn)
                        ' A FormatException from any conversion in this list reaches the outer
                        ' Catch after the item row already exists.
                        CMDstokkartibirim.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("STOKIND", IND.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                        cn.Open()
                        CMDstokkartibirim.CommandText = strSQL2
                        CMDstokkartibirim.ExecuteNonQuery()
                        cn.Close()
                    Else
                        ' This is identical to the update in the first branch. It rewrites the
                        ' card under its current IND and leaves TERAZIMESAJNO and the creation
                        ' fields as stored.
                        strSQL = "UPDATE TBLSTOK SET " &
                                "GTIP = ?," &
                                "URUNALTBASLIK = ?," &
                                "ETICARETURUNU = ?, " &
                                "ET_N11 = ?, " &
                                "ET_GG = ?, " &
                                "ET_HB = ?," &
                                "ET_EPTT = ?," &
                                "STOKTIPI = ?," &
                                "STOKKODU = ?," &
                                "MALINCINSI = ?," &
                                "OK1 = ?," &
                                "OK2 = ?," &
                                "OK3 = ?," &
                                "OK4 = ?," &
                                "OK5 = ?," &
                                "ACIKLAMA = ?," &
                                "KDVDEPARTMANI = ?,OPSIYON = ?,RAFOMRU = ?,GARANTI = ?,TEMINSURESI = ?,PRIM = ?,SIPARISVERILMESIN = ?,SIPARISALINMASIN = ?,MARKA = ?,DURUM = ?,EDTUSER = ? ,EDTDATE = SYSDATETIME() WHERE IND = ?"
                        ' The parameter order follows the SET list. IND is added last for the
                        ' WHERE clause.
                        Dim CMDstokkarti As New OleDbCommand(strSQL, cn)
                        CMDstokkarti.Parameters.AddWithValue("GTIP", txtGTIP.Text)
                        CMDstokkarti.Parameters.AddWithValue("URUNALTBASLIK", TXT_URUNALTBASLIK.Text)
                        CMDstokkarti.Parameters.AddWithValue("ETICARETURUNU", CStr(txtETicaretUrunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_N11", CStr(txtN11Urunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_GG", CStr(txtGittiGidiyorUrunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_HB", CStr(txtHepsiBuradaUrunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("ET_EPTT", CStr(txtAmazonUrunu.Checked))
                        CMDstokkarti.Parameters.AddWithValue("STOKTIPI", TXT_STOKTIPI.Text)
                        CMDstokkarti.Parameters.AddWithValue("STOKKODU", TXT_STOKKODU.Text)
                        CMDstokkarti.Parameters.AddWithValue("MALINCINSI", TXT_MALINCINSI.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK4", TXT_OZELKOD4.Text)
                        CMDstokkarti.Parameters.AddWithValue("OK5", TXT_OZELKOD5.Text)
                        CMDstokkarti.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                        CMDstokkarti.Parameters.AddWithValue("KDVDEPARTMANI", TXT_KDVDEPARTMANI.Text)
                        CMDstokkarti.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                        CMDstokkarti.Parameters.AddWithValue("RAFOMRU", Convert.ToDecimal(TXT_RAFOMRU.Text))
                        CMDstokkarti.Parameters.AddWithValue("GARANTI", Convert.ToDecimal(TXT_GARANTI.Text))
                        CMDstokkarti.Parameters.AddWithValue("TEMINSURESI", Convert.ToDecimal(TXT_TEMINSURESI.Text))
                        CMDstokkarti.Parameters.AddWithValue("PRIM", Convert.ToDecimal(TXT_PRIM.Text))
                        CMDstokkarti.Parameters.AddWithValue("SIPARISVERILMESIN", CStr(CHCK_SIPVERILMESIN.Checked))
                        CMDstokkarti.Parameters.AddWithValue("SIPARISALINMASIN", CStr(CHCK_SIPALINMASIN.Checked))
                        CMDstokkarti.Parameters.AddWithValue("MARKA", TXT_MARKA.Text)
                        CMDstokkarti.Parameters.AddWithValue("DURUM", TXT_STOKDURUMU.Text)
                        ' The editing user and server time are recorded here. The creating user is
                        ' left untouched.
                        CMDstokkarti.Parameters.AddWithValue("EDTUSER", OleHelper.UserName)
                        CMDstokkarti.Parameters.AddWithValue("IND", IND.Text)
                        cn.Open()
                        CMDstokkarti.CommandText = strSQL
                        CMDstokkarti.ExecuteNonQuery()
                        cn.Close()

                        ' This updates the default unit row only, matched by STOKIND and
                        ' VARSAYILAN 'True'. It affects zero rows if the item has none.
                        strSQL2 = "UPDATE TBLSTOKBIRIM SET " &
                                "MALIYET = ?,BIRIMADI = ?," &
                                "CARPAN = ?," &
                                "ALISFIYATI = ?,ALISFIYATIPB = ?,ALISKDV = ?,SATISKDV = ?,KDVDAHIL = ?,SATISFIYATI1 = ?,SATISFIYATI2 = ?,SATISFIYATI3 = ?,SATISFIYATI1PB = ?,SATISFIYATI2PB = ?,SATISFIYATI3PB = ?,BARKODSTD = ?,BARKOD = ?,YUKSEKLIK = ?,EN = ?,BOY = ?,AGIRLIK = ?,ALAN = ?,HACIM = ? WHERE STOKIND = ? AND VARSAYILAN = 'True'"
                        Dim CMDstokkartibirim As New OleDbCommand(strSQL2, cn)
                        CMDstokkartibirim.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("BIRIMADI", TXT_BIRIMADI.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("BARKODSTD", TXT_BARKODSTD.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("BARKOD", TXT_BARKOD.Text)
                        CMDstokkartibirim.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                        CMDstokkartibirim.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                        ' STOKIND must stay last to match the WHERE marker.
                        CMDstokkartibirim.Parameters.AddWithValue("STOKIND", IND.Text)
                        cn.Open()
                        CMDstokkartibirim.CommandText = strSQL2
                        CMDstokkartibirim.ExecuteNonQuery()
                        cn.Close()
                        ' As in the first branch, MUADIL rows receive the default unit's prices
                        ' and dimensions, and a failure is swallowed here.
                        Try
                            Dim strSQL3 As String = "UPDATE TBLSTOKBIRIM SET " &
                                "MALIYET = ?," &
                                "CARPAN = ?," &
                                "ALISFIYATI = ?,ALISFIYATIPB = ?,ALISKDV = ?,SATISKDV = ?,KDVDAHIL = ?,SATISFIYATI1 = ?,SATISFIYATI2 = ?,SATISFIYATI3 = ?,SATISFIYATI1PB = ?,SATISFIYATI2PB = ?,SATISFIYATI3PB = ?,YUKSEKLIK = ?,EN = ?,BOY = ?,AGIRLIK = ?,ALAN = ?,HACIM = ? WHERE STOKIND = ? AND FIYATADI = 'MUADIL'"
                            Dim CMDstokkartibirim3 As New OleDbCommand(strSQL3, cn)
                            CMDstokkartibirim3.Parameters.AddWithValue("MALIYET", Convert.ToDecimal(txtMaliyet.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("CARPAN", TXT_CARPAN.Text)
                            CMDstokkartibirim3.Parameters.AddWithValue("ALISFIYATI", Convert.ToDecimal(TXT_ALISFIYATI.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("ALISFIYATIPB", TXT_ALISFIYATIPB.Text)
                            CMDstokkartibirim3.Parameters.AddWithValue("ALISKDV", Convert.ToDecimal(TXT_ALISKDVORANI.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("SATISKDV", Convert.ToDecimal(TXT_SATISKDVORANI.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("KDVDAHIL", CStr(TXT_KDVDAHIL.Checked))
                            CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI1", Convert.ToDecimal(TXT_SATISFIYATI1.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI2", Convert.ToDecimal(TXT_SATISFIYATI2.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI3", Convert.ToDecimal(TXT_SATISFIYATI3.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI1PB", TXT_SATISFIYATI1PB.Text)
                            CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI2PB", TXT_SATISFIYATI2PB.Text)
                            CMDstokkartibirim3.Parameters.AddWithValue("SATISFIYATI3PB", TXT_SATISFIYATI3PB.Text)
                            CMDstokkartibirim3.Parameters.AddWithValue("YUKSEKLIK", Convert.ToDecimal(TXT_YUKSEKLIK.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("EN", Convert.ToDecimal(TXT_EN.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("BOY", Convert.ToDecimal(TXT_BOY.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("AGIRLIK", Convert.ToDecimal(TXT_AGIRLIK.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("ALAN", Convert.ToDecimal(TXT_ALAN.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("HACIM", Convert.ToDecimal(TXT_HACIM.Text))
                            CMDstokkartibirim3.Parameters.AddWithValue("STOKIND", IND.Text)
                            cn.Open()
                            CMDstokkartibirim3.CommandText = strSQL3
                            CMDstokkartibirim3.ExecuteNonQuery()
                            cn.Close()
                        Catch ex As Exception
                            ' The connection is closed so the save can still finish with an OK
                            ' result despite the failed MUADIL update.
                            cn.Close()
                        End Try
                    End If
                    ' The dialog result is set only after the item and default-unit writes have
                    ' run without throwing.
                    DialogResult = DialogResult.OK
                    Close()
                Else
                    ' This is reached when another record already holds the code (ESKIID differs
                    ' from IND.Text). Nothing has been written at this point.
                    MessageBox.Show("Stok Kodu Daha Önce Kullanılmış! Farklı Bir Stok Kodu ile Yeniden Deneyin.", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' The handler leaves with the form open, so the user can change the code and
                    ' save again.
                    Exit Sub
                End If
            Catch ex As Exception
                ' Any exception from the writes in this branch ends here. Statements that already
                ' ran stay in the database, because no transaction wraps them.
                cn.Close()
                ' The exception message is shown under the same caption as the validation
                ' messages, and the form remains open.
                MessageBox.Show(ex.Message, "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If

    End Sub

End Class
