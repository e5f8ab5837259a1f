' Loads and edits a stock card on a DevExpress form through OleDb. ESKIBILGILERIGETIR fills the
' drop-down lists from lookup tables and applies defaults saved in the current user's registry. It
' then overwrites them with the stock row and its default unit row chosen by IND.Text, and finally
' calls the other loaders. btnStokKoduUret builds the next code in the selected stock type's
' series, while a timer keeps the save button, the code button and the linked panels enabled only
' when the needed fields are filled and IND.Text is not "0". Closing is gated by the KAPATMA
' field, and each query method opens and closes a single GetCn connection around every query.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports System.Data
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class IF_frmStokKarti
    Inherits XtraForm

    ''' <summary>
    ''' Setting KAPATMA to "HAYIR" before Close lets FormClosing allow the close; with "EVET" still
    ''' set, the close would be cancelled.
    ''' </summary>
    Private Sub BTN_IPTAL_Click(sender As Object, e As EventArgs) Handles BTN_IPTAL.Click
        KAPATMA = "HAYIR"
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closing is cancelled only while KAPATMA holds exactly "EVET"; any other value, including
    ''' Nothing, lets the form close. Every Close call on this form, including the one for record
    ''' "1" below, passes through here.
    ''' </summary>
    Private Sub IF_frmStokKarti_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If KAPATMA = "EVET" Then
            e.Cancel = True
        Else
            e.Cancel = False
        End If

    End Sub

    ''' <summary>
    ''' Reloads only the unit list from TBLBIRIMTANIMLARI and then selects its first entry, so any
    ''' unit text chosen before the refresh is replaced.
    ''' </summary>
    Sub BIRIMADITANIMLARIYENILE()
        Dim baglan As OleDbConnection = GetCn()
        Dim komut As OleDbCommand
        Dim okuyucu As OleDbDataReader

        ' The list is cleared first so a refresh does not add each unit twice. This method has no
        ' Catch, so a failed open or read goes to the caller.
        TXT_BIRIMADI.Properties.Items.Clear()
        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLBIRIMTANIMLARI", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_BIRIMADI.Properties.Items.Add(okuyucu("BIRIMADI"))
            Loop
        Finally
            baglan.Close()
        End Try
        ' The string "0" is converted to the integer index 0 by VB's implicit conversion,
        ' selecting the first unit read.
        TXT_BIRIMADI.SelectedIndex = "0"
    End Sub
    ''' <summary>
    ''' Order matters here: lookup lists first, then registry defaults, then the TBLSTOK row, then
    ''' the default TBLSTOKBIRIM row. Each later step overwrites fields set by an earlier one. For
    ''' example, TXT_BIRIMADI gets the first list entry, then the registry BIRIM value, then the
    ''' default unit's BIRIMADI. The lists are not cleared here, so every call appends its items
    ''' again.
    ''' </summary>
    Sub ESKIBILGILERIGETIR()
        Dim baglan As OleDbConnection = GetCn()
        Dim komut As OleDbCommand
        Dim okuyucu As OleDbDataReader

        Dim ETICARETURUNU As String


        ' Each lookup block has its own Try. A failure closes the connection, which also ends any
        ' open reader, and loading continues with the next list. The failed list keeps whatever
        ' rows were added before the error.
        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLSTOKTIPLERI", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_STOKTIPI.Properties.Items.Add(okuyucu("STOKTIPI"))
            Loop
            baglan.Close()
            ' The first entry is selected only if the whole read succeeded; on an error the list
            ' may stay unselected.
            TXT_STOKTIPI.SelectedIndex = "0"
        Catch ex As Exception
            baglan.Close()
        End Try


        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLKATEGORI", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_KATEGORI.Properties.Items.Add(okuyucu("KATEGORIADI"))
            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLSTOKOZELKOD1", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_OZELKOD1.Properties.Items.Add(okuyucu("OZELKOD"))
            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLSTOKOZELKOD2", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_OZELKOD2.Properties.Items.Add(okuyucu("OZELKOD"))
            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLSTOKOZELKOD3", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_OZELKOD3.Properties.Items.Add(okuyucu("OZELKOD"))
            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLSTOKOZELKOD4", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_OZELKOD4.Properties.Items.Add(okuyucu("OZELKOD"))
            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLSTOKOZELKOD5", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_OZELKOD5.Properties.Items.Add(okuyucu("OZELKOD"))
            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLBIRIMTANIMLARI", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_BIRIMADI.Properties.Items.Add(okuyucu("BIRIMADI"))
            Loop
            baglan.Close()
            ' This first-entry selection only holds when both the registry value and the default
            ' unit row are missing.
            TXT_BIRIMADI.SelectedIndex = "0"

        Catch ex As Exception
            baglan.Close()
        End Try


        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLDOVIZLER", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                ' One read of TBLDOVIZLER fills the four price-currency lists, so all four always
                ' hold the same symbols in the same order.
                TXT_ALISFIYATIPB.Properties.Items.Add(okuyucu("DOVIZSEMBOLU"))
                TXT_SATISFIYATI1PB.Properties.Items.Add(okuyucu("DOVIZSEMBOLU"))
                TXT_SATISFIYATI2PB.Properties.Items.Add(okuyucu("DOVIZSEMBOLU"))
                TXT_SATISFIYATI3PB.Properties.Items.Add(okuyucu("DOVIZSEMBOLU"))
            Loop
            baglan.Close()
            TXT_ALISFIYATIPB.SelectedIndex = "0"
            TXT_SATISFIYATI1PB.SelectedIndex = "0"
            TXT_SATISFIYATI2PB.SelectedIndex = "0"
            TXT_SATISFIYATI3PB.SelectedIndex = "0"
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLVERGILER", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                ' The display text joins rate and description, e.g. KDV 18 and ACIKLAMA "Genel"
                ' give "%18 - Genel". The stock row's KDVDEPARTMANI is later written into this
                ' field as text.
                TXT_KDVDEPARTMANI.Properties.Items.Add("%" & okuyucu("KDV") & " - " & okuyucu("ACIKLAMA"))
            Loop
            baglan.Close()

        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            baglan.Open()
            komut = New OleDbCommand("select * from TBLMARKA", baglan)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                TXT_MARKA.Properties.Items.Add(okuyucu("MARKA"))
            Loop
            baglan.Close()
            ' "Aktif" is set only when the brand list loaded; the stock row's DURUM replaces it
            ' whenever a row matches IND.
            TXT_STOKDURUMU.Text = "Aktif"
        Catch ex As Exception
            baglan.Close()
        End Try

        Try
            ' If the key is missing, OpenSubKey returns Nothing and the first GetValue throws. A
            ' missing value makes ToString throw. Either way the message is shown, and any fields
            ' set before the failing one keep the registry values.
            Using anahtar As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK\StokAyar")
                TXT_BIRIMADI.Text = anahtar.GetValue("BIRIM").ToString()
                TXT_SATISFIYATI1PB.Text = anahtar.GetValue("SF1PB").ToString()
                TXT_SATISFIYATI2PB.Text = anahtar.GetValue("SF2PB").ToString()
                TXT_SATISFIYATI3PB.Text = anahtar.GetValue("SF3PB").ToString()
                TXT_ALISKDVORANI.Text = anahtar.GetValue("ALISKDVORANI").ToString()
                TXT_SATISKDVORANI.Text = anahtar.GetValue("SATISKDVORANI").ToString()
                ' CBool accepts the stored text "True" or "False"; any other text throws and is
                ' reported by the handler below.
                TXT_KDVDAHIL.Checked = CBool(anahtar.GetValue("KDVDAHIL").ToString())
            End Using

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try

            baglan.Open()
            komut = New OleDbCommand("select * from TBLSTOK WHERE IND = ?", baglan)
            ' OleDb binds "?" parameters by position, not by name, so the order of Add calls must
            ' match the order of the placeholders.
            komut.Parameters.AddWithValue("?", IND.Text)
            okuyucu = komut.ExecuteReader
            ' If no row matches IND, the loop body never runs, and the registry defaults and
            ' first-entry selections remain. A null column throws on conversion, leaving the
            ' remaining fields of this loop unloaded, and is reported with the IND.
            Do While okuyucu.Read
                TXT_STOKTIPI.Text = okuyucu("STOKTIPI")
                TXT_STOKKODU.Text = okuyucu("STOKKODU")
                TXT_MALINCINSI.Text = okuyucu("MALINCINSI")
                TXT_OZELKOD1.Text = okuyucu("OK1")
                TXT_OZELKOD2.Text = okuyucu("OK2")
                TXT_OZELKOD3.Text = okuyucu("OK3")
                TXT_OZELKOD4.Text = okuyucu("OK4")
                TXT_OZELKOD5.Text = okuyucu("OK5")
                TXT_ISTIHBARAT.Text = okuyucu("ACIKLAMA")
                TXT_KDVDEPARTMANI.Text = okuyucu("KDVDEPARTMANI")
                TXT_OPSIYON.Text = okuyucu("OPSIYON")
                TXT_RAFOMRU.Text = okuyucu("RAFOMRU")
                TXT_GARANTI.Text = okuyucu("GARANTI")
                TXT_TEMINSURESI.Text = okuyucu("TEMINSURESI")
                TXT_PRIM.Text = okuyucu("PRIM")
                TXT_STOKDURUMU.Text = okuyucu("DURUM")
                TXT_URUNALTBASLIK.Text = okuyucu("URUNALTBASLIK")
                TXT_MARKA.Text = okuyucu("MARKA")
                txtN11Urunu.Checked = okuyucu("ET_N11")
                txtGittiGidiyorUrunu.Checked = okuyucu("ET_GG")
                txtHepsiBuradaUrunu.Checked = okuyucu("ET_HB")
                txtAmazonUrunu.Checked = okuyucu("ET_EPTT")
                CHCK_SIPVERILMESIN.Checked = okuyucu("SIPARISVERILMESIN")
                CHCK_SIPALINMASIN.Checked = okuyucu("SIPARISALINMASIN")
                Me.Text = okuyucu("STOKKODU") & " - Stok Kart Düzenle"

                ' A missing or unconvertible ETICARETURUNU column falls back to "False". The value
                ' is applied only inside the unit loop below, after the barcode.
                Try
                    ETICARETURUNU = okuyucu("ETICARETURUNU")
                Catch ex As Exception
                    ETICARETURUNU = "False"
                End Try

                Try
                    ' A missing or null TERAZIMESAJNO is ignored and the field keeps its text.
                    txtTeraziMesajNo.Text = okuyucu("TERAZIMESAJNO")
                Catch ex As Exception

                End Try
                Try
                    ' ToString turns a null GTIP into an empty string, so only a missing column
                    ' reaches this Catch.
                    txtGTIP.Text = okuyucu("GTIP").ToString
                Catch ex As Exception

                End Try

            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
            MsgBox("Stok Bilgisinde Hata Var IND = " & IND.Text & vbNewLine & vbNewLine & ex.ToString, MsgBoxStyle.OkOnly)
        End Try

        Try
            baglan.Open()
            ' Only the unit row flagged VARSAYILAN = 'True' is read. If several rows carry the
            ' flag, each iteration overwrites the fields, so the last row read wins.
            komut = New OleDbCommand("select * from TBLSTOKBIRIM WHERE STOKIND = ? AND VARSAYILAN = 'True'", baglan)
            komut.Parameters.AddWithValue("?", IND.Text)
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read

                TXT_BIRIMADI.Text = okuyucu("BIRIMADI")
                TXT_CARPAN.Text = okuyucu("CARPAN")
                TXT_ALISFIYATI.Text = okuyucu("ALISFIYATI")
                TXT_ALISFIYATIPB.Text = okuyucu("ALISFIYATIPB")
                TXT_ALISKDVORANI.Text = okuyucu("ALISKDV")
                TXT_SATISKDVORANI.Text = okuyucu("SATISKDV")
                TXT_KDVDAHIL.Checked = okuyucu("KDVDAHIL")
                TXT_SATISFIYATI1.Text = okuyucu("SATISFIYATI1")
                TXT_SATISFIYATI2.Text = okuyucu("SATISFIYATI2")
                TXT_SATISFIYATI3.Text = okuyucu("SATISFIYATI3")
                TXT_SATISFIYATI1PB.Text = okuyucu("SATISFIYATI1PB")
                TXT_SATISFIYATI2PB.Text = okuyucu("SATISFIYATI2PB")
                TXT_SATISFIYATI3PB.Text = okuyucu("SATISFIYATI3PB")
                TXT_BARKODSTD.Text = okuyucu("BARKODSTD")
                TXT_BARKOD.Text = okuyucu("BARKOD")
                ' Set after the barcode: the flag refuses a card without one.
                txtETicaretUrunu.Checked = ETICARETURUNU

                TXT_YUKSEKLIK.Text = okuyucu("YUKSEKLIK")
                TXT_EN.Text = okuyucu("EN")
                TXT_BOY.Text = okuyucu("BOY")
                TXT_AGIRLIK.Text = okuyucu("AGIRLIK")
                TXT_ALAN.Text = okuyucu("ALAN")
                TXT_HACIM.Text = okuyucu("HACIM")

                Try
                    ' A missing or null cost falls back to "1".
                    txtMaliyet.Text = okuyucu("MALIYET")
                Catch ex As Exception
                    txtMaliyet.Text = "1"
                End Try

            Loop
            baglan.Close()
        Catch ex As Exception
            baglan.Close()
            MsgBox("Stok Birim Bilgisinde Hata Var IND = " & IND.Text & vbNewLine & vbNewLine & ex.ToString, MsgBoxStyle.OkOnly)
        End Try

        ' These loaders run unconditionally, even when both stock queries above failed and
        ' reported an error.
        KATEGORIBILGILERI()
        MUADILBARKODBILGILERI()
        TEMINEDILENFIRMABILGILERI()
        STOKGORSELBILGILERI()


        ' Close does not leave this method, so the enable check below still runs. The close goes
        ' through FormClosing, which cancels it while KAPATMA is "EVET".
        If IND.Text = "1" Then ' DEFAULT KAYIT
            MessageBox.Show("STOK Stok Kartı Düzenlenemez!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
        End If

        If IND.Text = "0" Then
            ' The status field is locked for IND "0", the same value for which the timer disables
            ' the linked panels.
            TXT_STOKDURUMU.Enabled = False

        Else
            TXT_STOKDURUMU.Enabled = True

        End If

    End Sub
    Private Sub IF_frmStokKarti_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Worked case: with a prefix of "1", the pattern is "1" followed by nine underscores. If the
    ''' highest match is 1000000041, the new code is 1000000042. With no match, l stays 0 and the
    ''' code becomes "1000000001".
    ''' </summary>
    Private Sub btnStokKoduUret_Click(sender As Object, e As EventArgs) Handles btnStokKoduUret.Click
        Dim baglan As OleDbConnection = GetCn()
        Dim komut As OleDbCommand
        Dim okuyucu As OleDbDataReader
        Dim STOKTIPIKOD As String = ""
        Dim karakter As Object
        ' The Decimal holds codes of ten or more digits that would overflow an Integer.
        Dim l As Decimal = 0 'Decimal 0 da başlıyor
        Dim s As String

        ' The prefix is the KOD of the selected type. If no type matches, the prefix stays empty
        ' and the LIKE below matches every nine-character code.
        komut = New OleDbCommand("select * from TBLSTOKTIPLERI WHERE STOKTIPI = ?", baglan)
        komut.Parameters.AddWithValue("?", TXT_STOKTIPI.Text)
        baglan.Open()
        okuyucu = komut.ExecuteReader
        Do While okuyucu.Read
            If okuyucu("STOKTIPI") = TXT_STOKTIPI.Text Then

                STOKTIPIKOD = okuyucu("KOD")
            Else

            End If


        Loop
        baglan.Close()

        ' The prefix and nine characters, as the codes made below, so a type whose KOD begins with
        ' this one's (e.g. "11" and "1") keeps its codes out of this series.
        karakter = STOKTIPIKOD & "_________"

        ' Every match has the same length, so descending text order equals descending numeric
        ' order, and TOP 1 returns the largest number in the series.
        komut = New OleDbCommand("SELECT TOP 1 STOKKODU FROM TBLSTOK WHERE STOKKODU LIKE ? ORDER BY STOKKODU DESC", baglan)
        komut.Parameters.AddWithValue("?", karakter)
        baglan.Open()
        Try
            okuyucu = komut.ExecuteReader
            Do While okuyucu.Read
                ' The code is converted to Decimal. A code with letters throws here; the message
                ' is shown and no code is generated.
                l = okuyucu("STOKKODU")
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            baglan.Close()
        End Try
        ' s is "0" only when no code matched, because l keeps its initial value.
        s = l
        If s = "0" Then
            Dim SONSAYI As String = "000000001"
            TXT_STOKKODU.Text = STOKTIPIKOD & SONSAYI
        Else
            ' The new code is the number plus one, rendered without the prefix string. With a
            ' digit prefix it is carried inside the number itself.
            s = l + 1
            TXT_STOKKODU.Text = s
        End If

        ' After a code is produced, focus moves on to the item name, the next field the save
        ' button requires.
        If TXT_STOKKODU.Text = "" Then
            TXT_STOKKODU.Focus()
        Else
            TXT_MALINCINSI.Focus()
        End If


        s = ""
        l = 0
        STOKTIPIKOD = ""

    End Sub

    ''' <summary>
    ''' The timer re-evaluates these states on every tick, so any Enabled value set elsewhere on
    ''' these controls is overwritten at the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles KAYDETBUTONUAKTIF.Tick
        If TXT_STOKTIPI.Text = "" Then
            btnStokKoduUret.Enabled = False
        Else
            btnStokKoduUret.Enabled = True
        End If

        ' Or evaluates all three checks; saving is enabled only when type, code and name are all
        ' non-empty.
        If TXT_STOKTIPI.Text = "" Or TXT_STOKKODU.Text = "" Or TXT_MALINCINSI.Text = "" Then
            BTN_KAYDET.Enabled = False
        Else
            BTN_KAYDET.Enabled = True
        End If

        ' With IND "0", every panel for linked data (filters, similar items, images, alternate
        ' barcodes, suppliers) and GroupControl6 stay disabled.
        If IND.Text = "0" Then
            pnlBaglantilarFiltre.Enabled = False
            pnlBenzerUrunler.Enabled = False
            pnlGorselBilgiler.Enabled = False
            pnlMuadilBarkodlar.Enabled = False
            pnlTeminEdilenFirmalar.Enabled = False

            GroupControl6.Enabled = False
        Else
            pnlBaglantilarFiltre.Enabled = True
            pnlBenzerUrunler.Enabled = True
            pnlGorselBilgiler.Enabled = True
            pnlMuadilBarkodlar.Enabled = True
            pnlTeminEdilenFirmalar.Enabled = True

            GroupControl6.Enabled = True
        End If

    End Sub

    Private Sub TXT_BIRIMADI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_BIRIMADI.SelectedIndexChanged

    End Sub

End Class
