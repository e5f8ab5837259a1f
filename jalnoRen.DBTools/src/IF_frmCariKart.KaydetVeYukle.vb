' Saves and loads one TBLCARI card and fills the lookup lists its controls need. On Load the form
' fills its combo boxes and the city grid from lookup tables, unless ETICARETMI is "1".
' ESKIBILGILERIGETIR copies the row whose IND matches IND.Text into the controls, so IND must be
' set before it runs. The save button calls KAYDET, which inserts a new card when IND is empty or
' "0" and otherwise updates that row. IND.Text is the shared state that decides both what is
' loaded and whether a save inserts or updates. Each method takes a connection from GetCn and
' opens and closes it around its queries.
Imports System.Data.OleDb

Partial Public Class IF_frmCariKart
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks the same five required fields that the KAYDETBUTONU tick uses, then builds and runs
    ''' the SQL. On success the form closes. On any failure the exception text is shown and the form
    ''' stays open with the user's input, so the save can be tried again.
    ''' </summary>
    Public Sub KAYDET()
        Dim cn As OleDbConnection = GetCn()
        Dim kayit, kayit2 As String
        Dim olecmd As New OleDbCommand
        Dim tr As OleDbTransaction = Nothing

        If TXT_CARITIPI.Text = "" Or TXT_SEHIR.Text = "" Or TXT_ILCE.Text = "" Or TXT_FIRMAKODU.Text = "" Or TXT_FIRMAUNVANI.Text = "" Then
            MessageBox.Show("Lütfen Zorunlu Alanları Doldurup Tekrar Deneyiniz!", "Dikkat!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' An empty or "0" IND means the card has no row yet, so it is inserted; any other
            ' value is taken as the key of an existing row.
            If IND.Text = "" Or IND.Text = "0" Then
                Try
                    ' OleDb binds "?" placeholders by position, not by name, so the AddWithValue
                    ' calls below must follow the column order exactly. DURUM is fixed to 'Aktif'
                    ' and CREDATE is taken from the server clock, so neither has a parameter.
                    kayit = "insert into TBLCARI (ULKE,efaturaTESLIMTIPI,efaturaBELGETIPI,efaturaALIAS,FIRMATIPI,FIRMAKODU,FIRMAUNVANI,YETKILI,FATURAADRESI,SEVKADRESI,VERGIDAIRESI,VERGINO,TSN,MERSISNO,TELEFON1,FAKS,EPOSTA,WEBSITE,SERMAYE,TELEFON2,SEHIR,ILCE,GSM,ACIKLAMA,ACIKHESAPLIMITI,TEMINATLIHESAPLIMITI,UYAR,IZINVERME,OPSIYON,ISK1,ISK2,ISK3,PARABIRIMI,GECIKMEFAIZI,PERSONEL,OK1,OK2,OK3,DURUM,CREDATE,CREUSER) VALUES (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,'Aktif',SYSDATETIME(),?)"
                    Dim kmt_ As New OleDbCommand(kayit, cn)
                    kmt_.Parameters.AddWithValue("ULKE", txtUlke.Text)
                    kmt_.Parameters.AddWithValue("efaturaTESLIMTIPI", txtefaturaTeslimTipi.Text)
                    kmt_.Parameters.AddWithValue("efaturaBELGETIPI", txtefaturaBelgeTipi.Text)
                    kmt_.Parameters.AddWithValue("efaturaALIAS", txtefaturaAlias.Text)
                    kmt_.Parameters.AddWithValue("FIRMATIPI", TXT_CARITIPI.Text)
                    kmt_.Parameters.AddWithValue("FIRMAKODU", TXT_FIRMAKODU.Text)
                    kmt_.Parameters.AddWithValue("FIRMAUNVANI", TXT_FIRMAUNVANI.Text)
                    kmt_.Parameters.AddWithValue("YETKILI", TXT_YETKILIADI.Text)
                    kmt_.Parameters.AddWithValue("FATURAADRESI", TXT_FATURAADRESI.Text)
                    kmt_.Parameters.AddWithValue("SEVKADRESI", TXT_SEVKADRESI.Text)
                    kmt_.Parameters.AddWithValue("VERGIDAIRESI", TXT_VERGIDAIRESI.Text)
                    kmt_.Parameters.AddWithValue("VERGINO", TXT_VERGIHESAPNO.Text)
                    kmt_.Parameters.AddWithValue("TSN", TXT_TICARETSICILNO.Text)
                    kmt_.Parameters.AddWithValue("MERSISNO", TXT_MERSISNO.Text)
                    kmt_.Parameters.AddWithValue("TELEFON1", TXT_1TELEFON.Text)
                    kmt_.Parameters.AddWithValue("FAKS", TXT_FAKS.Text)
                    kmt_.Parameters.AddWithValue("EPOSTA", TXT_EPOSTA.Text)
                    kmt_.Parameters.AddWithValue("WEBSITE", TXT_WEBSITE.Text)
                    ' Convert.ToDecimal uses the current culture and throws FormatException on
                    ' empty or non-numeric text; under a Turkish culture "1.500,25" gives 1500.25.
                    ' Because every conversion runs before cn.Open, a bad number reaches the Catch
                    ' before anything is written.
                    kmt_.Parameters.AddWithValue("SERMAYE", Convert.ToDecimal(TXT_SERMAYE.Text))
                    kmt_.Parameters.AddWithValue("TELEFON2", TXT_2TELEFON.Text)
                    kmt_.Parameters.AddWithValue("SEHIR", TXT_SEHIR.Text)
                    kmt_.Parameters.AddWithValue("ILCE", TXT_ILCE.Text)
                    kmt_.Parameters.AddWithValue("GSM", TXT_GSM.Text)
                    kmt_.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                    kmt_.Parameters.AddWithValue("ACIKHESAPLIMITI", Convert.ToDecimal(TXT_ACIKHESAPLIMITI.Text))
                    kmt_.Parameters.AddWithValue("TEMINATLIHESAPLIMITI", Convert.ToDecimal(TXT_TEMINATLIHESAPLIMITI.Text))
                    ' The checkbox state is stored as text: CStr(True) gives "True" and
                    ' CStr(False) gives "False".
                    kmt_.Parameters.AddWithValue("UYAR", CStr(CHCK_UYAR.Checked))
                    kmt_.Parameters.AddWithValue("IZINVERME", CStr(CHCK_IZINVERME.Checked))
                    kmt_.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                    kmt_.Parameters.AddWithValue("ISK1", Convert.ToDecimal(TXT_ISKONTO1.Text))
                    kmt_.Parameters.AddWithValue("ISK2", Convert.ToDecimal(TXT_ISKONTO2.Text))
                    kmt_.Parameters.AddWithValue("ISK3", Convert.ToDecimal(TXT_ISKONTO3.Text))
                    kmt_.Parameters.AddWithValue("PARABIRIMI", TXT_PARABIRIMI.Text)
                    kmt_.Parameters.AddWithValue("GECIKMEFAIZI", Convert.ToDecimal(TXT_GECIKMEFAIZI.Text))
                    kmt_.Parameters.AddWithValue("PERSONEL", TXT_PLASIYER.Text)
                    kmt_.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                    kmt_.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                    kmt_.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                    kmt_.Parameters.AddWithValue("CREUSER", OleHelper.UserName)


                    ' The second row stores the chosen type, city and district names together with
                    ' their code labels and the text of SSONSERINO.
                    kayit2 = "insert into TBLCARIKARTSERISI (FIRMATIPI,SEHIRADI,ILCEADI,FIRMATIPIKODU,SEHIRKODU,ILCEKODU,SONSERINO) VALUES (?,?,?,?,?,?,?)"

                    Dim olecmd2 As New OleDbCommand(kayit2, cn)
                    olecmd2.Parameters.AddWithValue("FIRMATIPI", TXT_CARITIPI.Text)
                    olecmd2.Parameters.AddWithValue("SEHIRADI", TXT_SEHIR.Text)
                    olecmd2.Parameters.AddWithValue("ILCEADI", TXT_ILCE.Text)
                    olecmd2.Parameters.AddWithValue("FIRMATIPIKODU", CARITIPIKODU.Text)
                    olecmd2.Parameters.AddWithValue("SEHIRKODU", SEHIRKODU.Text)
                    olecmd2.Parameters.AddWithValue("ILCEKODU", ILCEKODU.Text)
                    olecmd2.Parameters.AddWithValue("SONSERINO", SSONSERINO.Text)
                    ' Both inserts run on one connection in one transaction. If the second insert
                    ' fails, the TBLCARI row is rolled back.
                    cn.Open()
                    tr = cn.BeginTransaction()
                    kmt_.Transaction = tr
                    olecmd2.Transaction = tr

                    kmt_.CommandText = kayit
                    kmt_.ExecuteNonQuery()
                    olecmd2.CommandText = kayit2

                    olecmd2.ExecuteNonQuery()
                    tr.Commit()
                    cn.Close()


                    Me.Close()
                    Exit Sub

                Catch ex As Exception
                    ' tr is Nothing when the failure comes before BeginTransaction, and a
                    ' committed transaction no longer has a Connection. The guard therefore rolls
                    ' back only a transaction that is still open.
                    If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
                    cn.Close()
                    ' The full exception, including its stack trace, is shown to the user and the
                    ' form is not closed.
                    MsgBox(ex.ToString)
                End Try

            Else
                Try
                    ' Same column order as the insert, except that DURUM comes from TXT_DURUM and
                    ' the edit fields replace the create fields. A single statement runs, so no
                    ' transaction is used. The number of affected rows is not checked, so an IND
                    ' that matches no row still closes the form.
                    kayit = "UPDATE TBLCARI SET ULKE = ?,efaturaTESLIMTIPI = ?,efaturaBELGETIPI = ?,efaturaALIAS = ?,FIRMATIPI = ?,FIRMAKODU = ?,FIRMAUNVANI = ?,YETKILI = ?,FATURAADRESI = ?,SEVKADRESI = ?,VERGIDAIRESI = ?,VERGINO = ?,TSN = ?,MERSISNO = ?,TELEFON1 = ?,FAKS = ?,EPOSTA = ?,WEBSITE = ?,SERMAYE = ?,TELEFON2 = ?,SEHIR = ?,ILCE = ?,GSM = ?,ACIKLAMA = ?,ACIKHESAPLIMITI = ?,TEMINATLIHESAPLIMITI = ?,UYAR = ?,IZINVERME = ?,OPSIYON = ?,ISK1 = ?,ISK2 = ?,ISK3 = ?,PARABIRIMI = ?,GECIKMEFAIZI = ?,PERSONEL = ?,OK1 = ?,OK2 = ?,OK3 = ?,DURUM = ?,EDTDATE = SYSDATETIME(),EDTUSER = ? WHERE IND = ?"

                    Dim kmt_ As New OleDbCommand(kayit, cn)

                    kmt_.Parameters.AddWithValue("ULKE", txtUlke.Text)
                    kmt_.Parameters.AddWithValue("efaturaTESLIMTIPI", txtefaturaTeslimTipi.Text)
                    kmt_.Parameters.AddWithValue("efaturaBELGETIPI", txtefaturaBelgeTipi.Text)
                    kmt_.Parameters.AddWithValue("efaturaALIAS", txtefaturaAlias.Text)
                    kmt_.Parameters.AddWithValue("FIRMATIPI", TXT_CARITIPI.Text)
                    kmt_.Parameters.AddWithValue("FIRMAKODU", TXT_FIRMAKODU.Text)
                    kmt_.Parameters.AddWithValue("FIRMAUNVANI", TXT_FIRMAUNVANI.Text)
                    kmt_.Parameters.AddWithValue("YETKILI", TXT_YETKILIADI.Text)
                    kmt_.Parameters.AddWithValue("FATURAADRESI", TXT_FATURAADRESI.Text)
                    kmt_.Parameters.AddWithValue("SEVKADRESI", TXT_SEVKADRESI.Text)
                    kmt_.Parameters.AddWithValue("VERGIDAIRESI", TXT_VERGIDAIRESI.Text)
                    kmt_.Parameters.AddWithValue("VERGINO", TXT_VERGIHESAPNO.Text)
                    kmt_.Parameters.AddWithValue("TSN", TXT_TICARETSICILNO.Text)
                    kmt_.Parameters.AddWithValue("MERSISNO", TXT_MERSISNO.Text)
                    kmt_.Parameters.AddWithValue("TELEFON1", TXT_1TELEFON.Text)
                    kmt_.Parameters.AddWithValue("FAKS", TXT_FAKS.Text)
                    kmt_.Parameters.AddWithValue("EPOSTA", TXT_EPOSTA.Text)
                    kmt_.Parameters.AddWithValue("WEBSITE", TXT_WEBSITE.Text)
                    kmt_.Parameters.AddWithValue("SERMAYE", Convert.ToDecimal(TXT_SERMAYE.Text))
                    kmt_.Parameters.AddWithValue("TELEFON2", TXT_2TELEFON.Text)
                    kmt_.Parameters.AddWithValue("SEHIR", TXT_SEHIR.Text)
                    kmt_.Parameters.AddWithValue("ILCE", TXT_ILCE.Text)
                    kmt_.Parameters.AddWithValue("GSM", TXT_GSM.Text)
                    kmt_.Parameters.AddWithValue("ACIKLAMA", TXT_ISTIHBARAT.Text)
                    kmt_.Parameters.AddWithValue("ACIKHESAPLIMITI", Convert.ToDecimal(TXT_ACIKHESAPLIMITI.Text))
                    kmt_.Parameters.AddWithValue("TEMINATLIHESAPLIMITI", Convert.ToDecimal(TXT_TEMINATLIHESAPLIMITI.Text))
                    kmt_.Parameters.AddWithValue("UYAR", CStr(CHCK_UYAR.Checked))
                    kmt_.Parameters.AddWithValue("IZINVERME", CStr(CHCK_IZINVERME.Checked))
                    kmt_.Parameters.AddWithValue("OPSIYON", Convert.ToDecimal(TXT_OPSIYON.Text))
                    kmt_.Parameters.AddWithValue("ISK1", Convert.ToDecimal(TXT_ISKONTO1.Text))
                    kmt_.Parameters.AddWithValue("ISK2", Convert.ToDecimal(TXT_ISKONTO2.Text))
                    kmt_.Parameters.AddWithValue("ISK3", Convert.ToDecimal(TXT_ISKONTO3.Text))
                    kmt_.Parameters.AddWithValue("PARABIRIMI", TXT_PARABIRIMI.Text)
                    kmt_.Parameters.AddWithValue("GECIKMEFAIZI", Convert.ToDecimal(TXT_GECIKMEFAIZI.Text))
                    kmt_.Parameters.AddWithValue("PERSONEL", TXT_PLASIYER.Text)
                    kmt_.Parameters.AddWithValue("OK1", TXT_OZELKOD1.Text)
                    kmt_.Parameters.AddWithValue("OK2", TXT_OZELKOD2.Text)
                    kmt_.Parameters.AddWithValue("OK3", TXT_OZELKOD3.Text)
                    kmt_.Parameters.AddWithValue("DURUM", TXT_DURUM.Text)
                    kmt_.Parameters.AddWithValue("EDTUSER", OleHelper.UserName)
                    ' IND is added last because its placeholder in WHERE is the last "?" in the
                    ' statement.
                    kmt_.Parameters.AddWithValue("IND", IND.Text)
                    ' All parameter values, including the decimal conversions, are computed before
                    ' the connection opens, so a conversion failure leaves the row unchanged.
                    cn.Open()
                    kmt_.CommandText = kayit
                    kmt_.ExecuteNonQuery()
                    cn.Close()
                    Me.Close()
                    Exit Sub

                Catch ex As Exception
                    cn.Close()
                    MsgBox(ex.ToString)
                End Try
            End If
        End If
    End Sub

    Private Sub BTN_KAYDET_Click(sender As Object, e As EventArgs)
        KAYDET()
    End Sub

    Private Sub Finansman_TAB_Click(sender As Object, e As EventArgs)
        TXT_ACIKHESAPLIMITI.Focus()
    End Sub

    Private Sub TXT_FIRMAUNVANI_EditValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TXT_FIRMAUNVANI_KeyDown(sender As Object, e As KeyEventArgs)
        ' Tab from the title field jumps straight to the tax office field.
        If e.KeyCode = Keys.Tab Then TXT_VERGIDAIRESI.Focus()
    End Sub

    Private Sub TXT_FIRMAUNVANI_Leave(sender As Object, e As EventArgs)

    End Sub

    Private Sub SuperTabControlPanel2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Rebuilds the district list whenever a city is picked: the city's PLAKAKODU is found first,
    ''' then the districts with that code are read.
    ''' </summary>
    Private Sub TXT_SEHIR_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles TXT_SEHIR.SelectedIndexChanged
        TXT_ILCE.Properties.Items.Clear()
        Dim cn As OleDbConnection = GetCn()
        Dim cmkart2 As New OleDbCommand("select * from TBLSEHIRLER", cn)
        cn.Open()
        Dim dr As OleDbDataReader = cmkart2.ExecuteReader
        While dr.Read
            ' Every city row is compared with the selected text and the loop does not stop early,
            ' so the last match wins. If nothing matches, LBL_SECILENSEHIR keeps its previous code
            ' and that code's districts are loaded.
            If dr("SEHIR") = TXT_SEHIR.Text Then
                LBL_SECILENSEHIR.Text = dr("PLAKAKODU")
            Else

            End If
        End While
        ' Closing the connection ends the first reader before the second command runs on the same
        ' connection.
        cn.Close()
        cn.Open()
        Dim cmkart3 As New OleDbCommand("select * from TBLILCELER WHERE PLAKAKODU = ?", cn)
        cmkart3.Parameters.AddWithValue("PLAKAKODU", LBL_SECILENSEHIR.Text)
        Dim dr3 As OleDbDataReader = cmkart3.ExecuteReader
        While dr3.Read
            TXT_ILCE.Properties.Items.Add(dr3("ILCE"))
        End While
        cn.Close()
        ' After each city change the district box shows the city's name until a district is
        ' chosen.
        TXT_ILCE.Text = TXT_SEHIR.Text
    End Sub


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        TXT_PLASIYER.Text = ""
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        TXT_OZELKOD3.Text = ""
    End Sub

    Private Sub SimpleButton3_Click_1(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        TXT_OZELKOD2.Text = ""
    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        TXT_OZELKOD1.Text = ""
    End Sub

    Private Sub KAYDETBUTONU_Tick(sender As Object, e As EventArgs) Handles KAYDETBUTONU.Tick
        ' The same five-field test as in KAYDET, run on every tick, so the save button is disabled
        ' exactly when KAYDET would refuse to save.
        If TXT_CARITIPI.Text = "" Or TXT_SEHIR.Text = "" Or TXT_ILCE.Text = "" Or TXT_FIRMAKODU.Text = "" Or TXT_FIRMAUNVANI.Text = "" Then
            BTN_KAYDET.Enabled = False
        Else
            BTN_KAYDET.Enabled = True
        End If
    End Sub

    Private Sub BTN_IPTAL_Click(sender As Object, e As EventArgs) Handles BTN_IPTAL.Click
        Me.Close()
    End Sub

    Private Sub BTN_KAYDET_Click_1(sender As Object, e As EventArgs) Handles BTN_KAYDET.Click
        ' An empty tax office is saved as "BİREYSEL".
        If TXT_VERGIDAIRESI.Text = "" Then
            TXT_VERGIDAIRESI.Text = "BİREYSEL"
        End If

        If txtefaturaAlias.Text.Length > 0 Then
            If txtefaturaBelgeTipi.Text = "EARSIVFATURA" Then
                If txtefaturaBelgeTipi.Text = "TICARIFATURA" Then

                End If
            End If
        End If

        KAYDET()
    End Sub

    ''' <summary>
    ''' Fills every control from the row keyed by IND.Text. If no row matches, the loop body never
    ''' runs and the controls keep their values.
    ''' </summary>
    Public Sub ESKIBILGILERIGETIR()
        Dim cn As OleDbConnection = GetCn()
        ' The connection opens before Try, so Finally closes it whether the read succeeds or a
        ' field assignment throws. An exception from an unguarded field still reaches the caller.
        cn.Open()
        Try
        Dim cmkart As New OleDbCommand("select * from TBLCARI WHERE IND = ?", cn)
        cmkart.Parameters.AddWithValue("IND", IND.Text)
        Dim dr As OleDbDataReader = cmkart.ExecuteReader
        While dr.Read
            TXT_CARITIPI.Text = dr("FIRMATIPI")
            TXT_SEHIR.Text = dr("SEHIR")
            ' ILCE is set after SEHIR, so if setting the city fires its handler and resets the
            ' district text, the stored district replaces it here.
            TXT_ILCE.Text = dr("ILCE")
            TXT_FIRMAKODU.Text = dr("FIRMAKODU")
            TXT_FIRMAUNVANI.Text = dr("FIRMAUNVANI")
            TXT_VERGIDAIRESI.Text = dr("VERGIDAIRESI")
            TXT_VERGIHESAPNO.Text = dr("VERGINO")
            TXT_FATURAADRESI.Text = dr("FATURAADRESI")
            TXT_SEVKADRESI.Text = dr("SEVKADRESI")
            TXT_1TELEFON.Text = dr("TELEFON1")
            TXT_2TELEFON.Text = dr("TELEFON2")
            TXT_FAKS.Text = dr("FAKS")
            TXT_YETKILIADI.Text = dr("YETKILI")
            TXT_GSM.Text = dr("GSM")
            TXT_EPOSTA.Text = dr("EPOSTA")
            TXT_WEBSITE.Text = dr("WEBSITE")
            TXT_TICARETSICILNO.Text = dr("TSN")
            TXT_MERSISNO.Text = dr("MERSISNO")
            TXT_SERMAYE.Text = dr("SERMAYE")
            TXT_ACIKHESAPLIMITI.Text = dr("ACIKHESAPLIMITI")
            TXT_TEMINATLIHESAPLIMITI.Text = dr("TEMINATLIHESAPLIMITI")
            TXT_ISKONTO1.Text = dr("ISK1")
            TXT_ISKONTO2.Text = dr("ISK2")
            TXT_ISKONTO3.Text = dr("ISK3")
            TXT_OPSIYON.Text = dr("OPSIYON")
            TXT_GECIKMEFAIZI.Text = dr("GECIKMEFAIZI")
            ' PERSONEL, ULKE and the e-fatura columns are read inside their own Try, so a value
            ' that cannot go into Text leaves that control as it was and the rest still load.
            Try
                TXT_PLASIYER.Text = dr("PERSONEL")
            Catch ex As Exception

            End Try
            Try
                txtUlke.Text = dr("ULKE")
                ' An empty or unreadable country becomes "TÜRKİYE".
                If txtUlke.Text = "" Then txtUlke.Text = "TÜRKİYE"
            Catch ex As Exception
                txtUlke.Text = "TÜRKİYE"
            End Try
            TXT_OZELKOD1.Text = dr("OK1")
            TXT_OZELKOD2.Text = dr("OK2")
            TXT_OZELKOD3.Text = dr("OK3")
            TXT_ISTIHBARAT.Text = dr("ACIKLAMA")
            TXT_PARABIRIMI.Text = dr("PARABIRIMI")
            TXT_DURUM.Text = dr("DURUM")
            ' The Checked value comes straight from the column, which the save writes as "True" or
            ' "False" text.
            CHCK_UYAR.Checked = dr("UYAR")
            CHCK_IZINVERME.Checked = dr("IZINVERME")
            Try
                txtefaturaAlias.Text = dr("efaturaALIAS")
            Catch ex As Exception
            End Try
            Try
                txtefaturaBelgeTipi.Text = dr("efaturaBELGETIPI")
            Catch ex As Exception
            End Try
            Try
                txtefaturaTeslimTipi.Text = dr("efaturaTESLIMTIPI")
            Catch ex As Exception
            End Try
            ' The window caption becomes the firm title followed by " - Cari Kart Düzenle".
            Text = dr("FIRMAUNVANI") & " - Cari Kart Düzenle"
        End While
        Finally
            cn.Close()
        End Try

        ' The card with IND "1" is loaded first and then refused: a message is shown and the form
        ' closes, on its Load when the caller loads it before showing it.
        If IND.Text = "1" Then
            MessageBox.Show("PEŞİN Cari Kartı Düzenlenemez!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            If Visible Then Me.Close() Else AddHandler Load, Sub() Close()
        Else
        End If
    End Sub

    Private Sub YeniCariKart_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim proc As Process = Process.GetCurrentProcess()
        ' This raises the priority of the whole process, not only this form, for as long as the
        ' process runs.
        proc.PriorityClass = ProcessPriorityClass.High


        ' With ETICARETMI "1" no list is filled, SEHIRLERGRID stays unbound and the TL default
        ' below is not applied.
        If ETICARETMI.Text = "1" Then
            Exit Sub
        Else
        End If

        Dim cn As OleDbConnection = GetCn()

        cn.Open()
        ' The card types must be loaded before the first type is selected below.
        Dim cmkart As New OleDbCommand("select * from TBLCARITIPLERI", cn)
        Dim dr As OleDbDataReader = cmkart.ExecuteReader
        While dr.Read
            TXT_CARITIPI.Properties.Items.Add(dr("CARITIPI"))
        End While
        cn.Close()
        ' "0" is converted to index 0: a new card gets the first type, a loaded card keeps its own.
        If IND.Text = "" Or IND.Text = "0" Then TXT_CARITIPI.SelectedIndex = "0"
        ' The connection is closed and reopened around each lookup query, so each reader ends
        ' before the next command runs.
        cn.Open()
        Dim cmkart2 As New OleDbCommand("select * from TBLSEHIRLER", cn)
        Dim dr2 As OleDbDataReader = cmkart2.ExecuteReader
        While dr2.Read
            TXT_SEHIR.Properties.Items.Add(dr2("SEHIR"))
        End While
        cn.Close()
        cn.Open()
        Dim cmkart3 As New OleDbCommand("select * from TBLCARIOZELKOD1", cn)
        Dim dr3 As OleDbDataReader = cmkart3.ExecuteReader
        While dr3.Read
            TXT_OZELKOD1.Properties.Items.Add(dr3("OZELKOD"))
        End While
        cn.Close()
        cn.Open()
        Dim cmkart4 As New OleDbCommand("select * from TBLCARIOZELKOD2", cn)
        Dim dr4 As OleDbDataReader = cmkart4.ExecuteReader
        While dr4.Read
            TXT_OZELKOD2.Properties.Items.Add(dr4("OZELKOD"))
        End While
        cn.Close()
        cn.Open()
        Dim cmkart5 As New OleDbCommand("select * from TBLCARIOZELKOD3", cn)
        Dim dr5 As OleDbDataReader = cmkart5.ExecuteReader
        While dr5.Read
            TXT_OZELKOD3.Properties.Items.Add(dr5("OZELKOD"))
        End While
        cn.Close()
        cn.Open()
        Dim cmkart6 As New OleDbCommand("select * from TBLDOVIZLER", cn)
        Dim dr6 As OleDbDataReader = cmkart6.ExecuteReader
        While dr6.Read
            TXT_PARABIRIMI.Properties.Items.Add(dr6("DOVIZSEMBOLU"))
        End While
        cn.Close()
        SEHIRLERKODURETLISTESI()
        TXT_CARITIPI.Focus()
        ' TL is the default currency of a new card. Any failure while selecting it is ignored, and
        ' the currency is left as it is.
        Try
            If IND.Text = "" Or IND.Text = "0" Then TXT_PARABIRIMI.SelectedItem = "TL"
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Binds SEHIRLERGRID to a new DataTable holding every TBLSEHIRLER row, replacing any earlier
    ''' data source.
    ''' </summary>
    Public Sub SEHIRLERKODURETLISTESI()
        Dim cn As OleDbConnection = GetCn()
        cn.Open()
        Dim komut As New OleDbCommand("SELECT * FROM TBLSEHIRLER", cn)
        Dim da As New OleDbDataAdapter(komut)
        Dim dt As New DataTable
        ' Fill runs on a connection that is already open, so it leaves the connection open; the
        ' explicit Close below is what releases it.
        da.Fill(dt)
        SEHIRLERGRID.DataSource = dt
        komut.Dispose()
        cn.Close()
    End Sub

End Class
