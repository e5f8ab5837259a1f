' Edits the connection settings in Ayarlar.ini under the VeriAyarlari section. yenile loads them
' into the boxes when the form opens, and kaydet writes them back. The BaglantiTipi value chooses
' which of four radio options is checked, and Timer1 keeps the matching settings group visible.
' Other buttons open file pickers, open the UDL file or the SQL folder, create the
' TBLELZABFIYATGOR price view in Firebird or an OLE database, and request a test GizSoft token.
Imports System.Text.RegularExpressions
Public Class frmAyarlar
    Private Sub frmAyarlar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set before yenile runs. The path is relative, so it resolves against the current working
        ' directory.
        OleHelper.UDLFile = "Data\connection.udl"
        yenile()
    End Sub

    Sub yenile()
        ' The ini path is built from the executable's folder, so the settings do not depend on the
        ' working directory.
        Dim ayarDosyasi As New iniDosyasi(Application.StartupPath.ToString + "\Ayarlar.ini")
        Try
            ' Any other stored value, or none at all, leaves every option unchecked, so Timer1
            ' changes no group's visibility.
            Dim tip As String = ayarDosyasi.ReadValue("VeriAyarlari", "BaglantiTipi").ToString
            If tip = "MSSQL" Then
                txtMSSQL.Checked = True
            ElseIf tip = "FalconServis" Then
                txtXML.Checked = True
            ElseIf tip = "Firebird" Then
                txtFirebird.Checked = True
            ElseIf tip = "GizSoft" Then
                txtGizSoft.Checked = True
            End If
        Catch ex As Exception
        End Try
        ' Each key is read in its own Try, so a failed read leaves only that box as it was and the
        ' rest still load.
        Try
            txtExcelFile.Text = ayarDosyasi.ReadValue("VeriAyarlari", "Dosya").ToString
        Catch ex As Exception

        End Try
        Try
            txtIPAdres.Text = ayarDosyasi.ReadValue("VeriAyarlari", "IPAdres").ToString
        Catch ex As Exception

        End Try
        Try
            txtPort.Text = ayarDosyasi.ReadValue("VeriAyarlari", "Port").ToString
        Catch ex As Exception

        End Try
        'Firebird
        Try
            ' Reads the same Dosya key as the Excel box above, so both boxes show one stored path.
            txtFirebirdFile.Text = ayarDosyasi.ReadValue("VeriAyarlari", "Dosya").ToString
        Catch ex As Exception

        End Try
        Try
            txtFBUser.Text = ayarDosyasi.ReadValue("VeriAyarlari", "User").ToString
        Catch ex As Exception

        End Try
        Try
            txtFBPass.Text = ayarDosyasi.ReadValue("VeriAyarlari", "Pass").ToString
        Catch ex As Exception

        End Try
        ' The defaults are filled in after the reads, so they apply only when the key is missing,
        ' failed or blank.
        If txtFBUser.Text = "" Then
            txtFBUser.Text = "sysdba"
        End If
        If txtFBPass.Text = "" Then
            txtFBPass.Text = "masterkey"
        End If
        'GizSoft Ayarı Oku
        Try
            txtGizURL.Text = ayarDosyasi.ReadValue("VeriAyarlari", "GizApiURL").ToString
        Catch ex As Exception

        End Try
        Try
            txtGizArea.Text = ayarDosyasi.ReadValue("VeriAyarlari", "GizApiArea").ToString
        Catch ex As Exception

        End Try
        Try
            txtGizMemberId.Text = ayarDosyasi.ReadValue("VeriAyarlari", "GizMemberId").ToString
        Catch ex As Exception

        End Try
        Try
            txtGizUsername.Text = ayarDosyasi.ReadValue("VeriAyarlari", "GizUsername").ToString
        Catch ex As Exception

        End Try
        Try
            txtGizPassword.Text = ayarDosyasi.ReadValue("VeriAyarlari", "GizPassword").ToString
        Catch ex As Exception

        End Try
        Try
            txtGizLocationId.Text = ayarDosyasi.ReadValue("VeriAyarlari", "GizLocationId").ToString

        Catch ex As Exception

        End Try
        ' The GizSoft address and area get fallbacks the same way. The other GizSoft boxes stay
        ' blank when unset.
        If txtGizURL.Text = "" Then
            txtGizURL.Text = "http://api.isteerp.com/Dynamic"
        End If
        If txtGizArea.Text = "" Then
            txtGizArea.Text = "GizB2C"
        End If
    End Sub

    Sub kaydet()
        Dim ayarDosyasi As New iniDosyasi(Application.StartupPath.ToString + "\Ayarlar.ini")
        Try
            ' If no option is checked, BaglantiTipi is written as blank.
            Dim tip As String = ""
            ' Only the checked option's fields are written. Keys for the other types keep whatever
            ' the ini already held. The MSSQL branch writes no fields because its connection lives
            ' in the UDL file.
            If txtMSSQL.Checked = True Then
                tip = "MSSQL"
            ElseIf txtXML.Checked = True Then
                tip = "FalconServis"
                ayarDosyasi.WriteValue("VeriAyarlari", "IPAdres", txtIPAdres.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "Port", txtPort.Text.ToString)
            ElseIf txtFirebird.Checked = True Then
                tip = "Firebird"
                ayarDosyasi.WriteValue("VeriAyarlari", "Dosya", txtFirebirdFile.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "User", txtFBUser.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "Pass", txtFBPass.Text.ToString)
            ElseIf txtGizSoft.Checked = True Then
                tip = "GizSoft"
                ayarDosyasi.WriteValue("VeriAyarlari", "GizApiURL", txtGizURL.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "GizApiArea", txtGizArea.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "GizMemberId", txtGizMemberId.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "GizUsername", txtGizUsername.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "GizPassword", txtGizPassword.Text.ToString)
                ayarDosyasi.WriteValue("VeriAyarlari", "GizLocationId", txtGizLocationId.Text.ToString)
            End If
            ' The type is written after its fields, and the form closes only if every write
            ' succeeded. On an exception the message is shown and the form stays open.
            ayarDosyasi.WriteValue("VeriAyarlari", "BaglantiTipi", tip)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub btnKaydet_Click(sender As Object, e As EventArgs) Handles btnKaydet.Click
        kaydet()
    End Sub

    ''' <summary>
    ''' Polls the radio buttons instead of handling their change events. The first checked option
    ''' wins. grpEXCEL is hidden in every branch and shown in none.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If txtMSSQL.Checked = True Then
            grpMSSQL.Visible = True
            grpEXCEL.Visible = False
            grpXML.Visible = False
            grpFirebird.Visible = False
            grpGizSoft.Visible = False
        ElseIf txtXML.Checked = True Then
            grpMSSQL.Visible = False
            grpEXCEL.Visible = False
            grpXML.Visible = True
            grpFirebird.Visible = False
            grpGizSoft.Visible = False
        ElseIf txtFirebird.Checked Then
            grpMSSQL.Visible = False
            grpEXCEL.Visible = False
            grpXML.Visible = False
            grpFirebird.Visible = True
            grpGizSoft.Visible = False
        ElseIf txtGizSoft.Checked Then
            grpMSSQL.Visible = False
            grpEXCEL.Visible = False
            grpXML.Visible = False
            grpFirebird.Visible = False
            grpGizSoft.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only fills the Excel box with the chosen path. kaydet does not save this box.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Excel XLSX Dosyası (*.xlsx)|*.xlsx|Tüm Dosyalar (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtExcelFile.Text = OpenFileDialog1.FileName.ToString
        End If
    End Sub

    ''' <summary>
    ''' Opens the UDL file with its associated program, which is how the MSSQL connection is edited.
    ''' Errors, such as a missing file, are ignored.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            Process.Start("Data\connection.udl")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so nothing calls it. Button3 is wired to Button3_Click_1
    ''' instead.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "XML Dosyası (*.xml)|*.xml|Tüm Dosyalar (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtIPAdres.Text = OpenFileDialog1.FileName.ToString
        End If
    End Sub

    ''' <summary>
    ''' The chosen path goes into txtFirebirdFile, which kaydet stores as Dosya when Firebird is
    ''' selected.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Firebird FDB Dosyası (*.fdb)|*.fdb|Firebird SNC Dosyası (*.snc)|*.snc|Tüm Dosyalar (*.*)|*.*"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            txtFirebirdFile.Text = OpenFileDialog1.FileName.ToString
        End If
    End Sub

    ''' <summary>
    ''' Replace swaps backslashes for the platform's directory separator before the folder is
    ''' opened. Button8 does the same.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Try
            Process.Start((Application.StartupPath + "\SQL\").Replace("\"c, IO.Path.DirectorySeparatorChar))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs a single lookup on the view through firebirdHelper with the saved Firebird settings and
    ''' shows the returned name.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        MsgBox(firebirdHelper.getDataValue("SELECT isim FROM TBLELZABFIYATGOR WHERE barkod = '40084725'").ToString)
    End Sub

    ''' <summary>
    ''' The message box comes first, then frmYardim opens modally over this form.
    ''' </summary>
    Private Sub btnYardım_Click(sender As Object, e As EventArgs) Handles btnYardım.Click
        MessageBox.Show(Me, "Fiyat Gör Default IP : 10.0.0.1 - Ağ Maskesi : 255.0.0.0 - Ip Maskesi : 10.0.0.0" + vbNewLine + vbNewLine + "View Adı : TBLELZABFIYATGOR" + vbNewLine + "Alan İsimleri;" + vbNewLine + vbNewLine + "barkod,isim,fiyat,PB1" + vbNewLine + vbNewLine + "Şeklinde Oluşturulmalıdır.", "Yardım", MessageBoxButtons.OK, MessageBoxIcon.Information)
        My.Forms.frmYardim.ShowDialog(Me)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Try
            Process.Start((Application.StartupPath + "\SQL\").Replace("\"c, IO.Path.DirectorySeparatorChar))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' CREATE OR ALTER lets this run again over an existing view. It maps the urunler columns to
    ''' the barkod, isim, fiyat and PB1 names listed in the help text, with PB1 fixed to 'TL'.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            firebirdHelper.getDataValue("CREATE OR ALTER VIEW TBLELZABFIYATGOR( barkod,isim,fiyat,PB1) AS select ubarkod as barkod, uad AS isim, usonsatfiy AS fiyat, 'TL' AS PB1 from urunler;")
            MsgBox("BargoX View Başarıyla Oluşturuldu!")
        Catch ex As Exception
            MsgBox("Hata - " + ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Try
            ' InputBox returns an empty string on Cancel, so cancelling and entering nothing both
            ' take the first branch.
            Dim firmaEk As String = InputBox("Vega Firma Ön Eki Giriniz.. bkz.(F0101)", "Firma No Giriniz..")
            If firmaEk = "" Then
                MsgBox("Firma Ön Eki Girmediniz View Oluşturulmadı!")
            ElseIf Not Regex.IsMatch(firmaEk, "^[A-Za-z0-9_]+$") Then
                MsgBox("Geçersiz Firma Ön Eki, View Oluşturulmadı!")
            Else
                ' Plain CREATE VIEW, so this fails with an error if the view already exists. Rows
                ' are kept only when the stock status is 1, the barcode is non-empty and the first
                ' sale price is positive. Names are cut to 20 characters.
                OleHelper.ExecSQL("CREATE VIEW TBLELZABFIYATGOR AS
                                                    SELECT
                                                    BR.BARCODE as barkod,LEFT(ST.MALINCINSI,20) isim,br.SATISFIYATI1 as fiyat,BR.PB1
                                                    FROM " + firmaEk + "TBLBIRIMLEREX AS BR
                                                    LEFT JOIN " + firmaEk + "TBLSTOKLAR AS ST ON ST.IND=BR.STOKNO
                                                    WHERE ST.STATUS=1 AND LEN(BARCODE)>0   AND BR.SATISFIYATI1>0")
                MsgBox("Vega View Başarıyla Oluşturuldu!")
            End If

        Catch ex As Exception
            MsgBox("Hata - " + ex.Message.ToString)
        End Try
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Try
            Dim token As String = ""
            ' Uses the current, unsaved box values, so credentials can be tried before saving. The
            ' location id is not passed.
            token = GizSoftHelper.getGizToken(txtGizURL.Text, txtGizArea.Text, txtGizMemberId.Text, txtGizUsername.Text, txtGizPassword.Text)
            MsgBox("Başarılı Token Alındı!" + vbNewLine + token)
        Catch ex As Exception
            MsgBox(ex.Message.ToString)
        End Try
    End Sub
End Class
