''' <summary>
''' The stock card jobs, each through the form as the host opens it. Every test gets a fresh
''' database and the HKCU\ILKDESK\StokAyar defaults the card reads; registry values are restored afterwards.
''' </summary>
Public Class StokKartTests
    Implements IDisposable
    ''' <summary>
    ''' Public and NonPublic are both set, so a field such as KAPATMA is found whatever its access
    ''' level.
    ''' </summary>
    Private Const BF = Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    ''' <summary>
    ''' Each entry holds a key path, a value name, and the value before the test wrote it (Nothing
    ''' when absent). Dispose replays them in order.
    ''' </summary>
    Private ReadOnly eskiAyar As New List(Of Tuple(Of String, String, Object))
    ''' <summary>
    ''' The forms the tests create are listed here, so Dispose can release them even when an
    ''' assertion fails first.
    ''' </summary>
    Private ReadOnly acik As New List(Of Form)

    Public Sub New()
        TestDb.Yeni()
        ' These defaults are what a new card shows. For example, SF1PB=USD becomes the first
        ' price's currency and KDVDAHIL=True ticks the VAT-included box.
        Ayarla("ILKDESK\StokAyar", "BIRIM=KG", "SF1PB=USD", "SF2PB=TL", "SF3PB=EUR", "ALISKDVORANI=8", "SATISKDVORANI=18", "KDVDAHIL=True", "FIYATADI=Toptan")
    End Sub

    Private Sub Ayarla(yol As String, ParamArray adDeger() As String)
        ' CreateSubKey opens the key if it exists, or creates it, and returns it writable.
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(yol)
            For Each d In adDeger
                Dim p = d.Split("="c)
                ' GetValue returns Nothing for a missing value. The old value is recorded before
                ' SetValue overwrites it, so the value is stored as a string.
                eskiAyar.Add(Tuple.Create(yol, p(0), k.GetValue(p(0))))
                k.SetValue(p(0), p(1))
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In acik
            f.Dispose()
        Next
        For Each e In eskiAyar
            Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(e.Item1)
                ' A value that did not exist before is deleted, and passing False means no
                ' exception if it is already gone.
                If e.Item3 Is Nothing Then k.DeleteValue(e.Item2, False) Else k.SetValue(e.Item2, e.Item3)
            End Using
        Next
    End Sub

    ' ---- helpers ----
    Private Shared Function V(sql As String) As Object
        ' Counts are compared with Long literals such as 1L, because the scalar comes back as a
        ' Long.
        Return OleHelper.GetDataValue(sql)
    End Function

    ''' <summary>The first row of a query, its values joined by spaces.</summary>
    Private Shared Function Satir(sql As String) As String
        ' Rows(0) throws when the query returns nothing. Each value is formatted by its own
        ' ToString, so the decimals in the expected strings use a comma, as in "12,5".
        Return String.Join(" ", OleHelper.GetDataTable(sql).Rows(0).ItemArray)
    End Function

    ''' <summary>Answers the next file dialog (Mono's own Open/Save window): types the path(s), presses Open/Save.</summary>
    Private Shared Sub DosyaSec(ParamArray yollar() As String)
        ' The timer must be started before the click that opens the dialog, because that click
        ' blocks until the dialog closes.
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               ' The Visible check skips a dialog form that exists but is not
                               ' shown yet.
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm")
                               If d Is Nothing Then Return
                               ' Stopping first keeps a later tick from answering the same dialog
                               ' again while its button click runs. The timer is never started
                               ' again.
                               t.Stop()
                               ' The file-name box is the editable combo box. One path is typed as
                               ' it is; several are each quoted and joined by spaces, e.g. a and b
                               ' become "a" "b".
                               d.Controls.OfType(Of ComboBox).First(Function(k) k.DropDownStyle <> ComboBoxStyle.DropDownList).Text = If(yollar.Length = 1, yollar(0), String.Join(" ", yollar.Select(Function(y) """" & y & """")))
                               ' Matching both captions lets the same helper answer open and save
                               ' dialogs.
                               d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>
    ''' FormIzleyici.Ac, run after the watcher's tick so that the message boxes and dialogs it opens are
    ''' answered too; the form is closed afterwards if the action left it open (or failed).
    ''' </summary>
    Private Shared Sub Ac(Of T As Form)(iz As FormIzleyici, islem As Action(Of T))
        ' BeginInvoke queues the action, so it runs after the watcher's tick has returned. That
        ' lets later ticks answer any message box the action opens. Finally closes the form if it
        ' is still visible, so a failed assertion cannot leave a modal window blocking the test.
        iz.Ac(Of T)(Sub(f) f.BeginInvoke(New MethodInvoker(Sub()
                                                              Try
                                                                  islem(f)
                                                              Finally
                                                                  If f.Visible Then f.Close()
                                                              End Try
                                                          End Sub)))
    End Sub

    ''' <summary>Brings a tab of the card forward and clicks into it.</summary>
    Private Shared Sub Sekme(f As IF_frmStokKarti, ad As String)
        ' The page is both selected and sent through its Click handler, then the UI gets 100 ms.
        C(f, "XtraTabControl1").SelectedTabPage = C(f, ad)
        Cagir(f, ad & "_Click")
        Bekle(100)
    End Sub

    Private Shared Function Satirlar(gw As Object, ParamArray alanlar() As String) As String
        ' gw is late-bound, so DataRowCount and GetRowCellValue are resolved at run time. Fields
        ' are joined with "=" and rows with ",", e.g. "MUADIL=KG,Toptan=KOLI".
        Return String.Join(",", Enumerable.Range(0, gw.DataRowCount).Select(Function(i) String.Join("=", alanlar.Select(Function(a) gw.GetRowCellValue(i, a).ToString()))))
    End Function

    ''' <summary>The stock card as the host opens it: IND, ESKIBILGILERIGETIR, then shown.</summary>
    Private Function Kart(ind As String) As IF_frmStokKarti
        Dim f As New IF_frmStokKarti
        ' The form is listed before loading, so it is disposed even if ESKIBILGILERIGETIR throws.
        acik.Add(f)
        ' ESKIBILGILERIGETIR reads IND, so it must be set first. "0" opens a new card and any
        ' other number loads that row.
        f.IND.Text = ind
        f.ESKIBILGILERIGETIR()
        f.Show()
        Bekle(150)
        Return f
    End Function

    ''' <summary>Card IND 2 "Elma" (code 1000000001) with its default unit and a MUADIL row, as saved by the card.</summary>
    Private Shared Sub OrnekKart()
        ' The fresh database already holds one TBLSTOK row, which is why this card is IND 2 and
        ' why a new card saves as 2.
        OleHelper.ExecSQL("INSERT INTO TBLSTOK (IND, STOKTIPI, STOKKODU, MALINCINSI, URUNALTBASLIK, MARKA, ETICARETURUNU, ET_N11, DURUM) VALUES (2, 'Ticari Mal', '1000000001', 'Elma', 'Kırmızı', 'Bahçe', 'True', 'True', 'Aktif')")
        ' The default unit's area and volume are stored as 2 and 0.01, as the card would compute
        ' them from 30, 20 and 10.
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, ALISFIYATI, ALISFIYATIPB, ALISKDV, SATISKDV, KDVDAHIL, SATISFIYATI1, SATISFIYATI1PB, SATISFIYATI2PB, SATISFIYATI3PB, BARKODSTD, BARKOD, EN, BOY, YUKSEKLIK, ALAN, HACIM, MALIYET) " &
                          "VALUES (2, 'Ana Birim', 'True', 'KG', 1, 10, 'TL', 8, 18, 'True', 15.5, 'TL', 'TL', 'TL', 'Ean 13', '8690000000012', 30, 20, 10, 2, 0.01, 9)")
        ' The MUADIL row carries only a barcode. Its prices are filled in when the card is saved.
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, BARKOD) VALUES (2, 'MUADIL', 'False', 'KG', 1, '2000000000008')")
    End Sub

    ' ---- stock card ----
    <Fact>
    Public Sub YeniKartListelerVarsayilanlarVeKayit()
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            Assert.Equal(8, f.TXT_STOKTIPI.Properties.Items.Count)
            Assert.Equal("Ticari Mal", f.TXT_STOKTIPI.Text)
            Assert.True(C(f, "TXT_KDVDEPARTMANI").Properties.Items.Contains("%18 - Genel"))
            ' Each value comes from the registry defaults set in the constructor.
            Assert.Equal("KG USD 8 18 True", String.Join(" ", f.TXT_BIRIMADI.Text, f.TXT_SATISFIYATI1PB.Text, f.TXT_ALISKDVORANI.Text, f.TXT_SATISKDVORANI.Text, f.TXT_KDVDAHIL.Checked))
            Cagir(f, "btnStokKoduUret_Click")
            ' With no card yet of type Ticari Mal, the generator starts at 1000000001.
            Assert.Equal("1000000001", f.TXT_STOKKODU.Text)
            f.TXT_MALINCINSI.Text = "Armut"
            ' Prices are typed with a comma decimal separator.
            f.TXT_ALISFIYATI.Text = "12,5"
            Bekle(300)
            f.BTN_KAYDET.PerformClick()
            ' No message means the save passed validation. IND becomes 2, after the row already
            ' present.
            Assert.Empty(iz.Mesajlar)
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal("2", f.IND.Text)
            Assert.Equal("1000000001 Armut", Satir("SELECT STOKKODU, MALINCINSI FROM TBLSTOK WHERE IND = 2"))
            Assert.Equal("Ana Birim KG 12,5 True", Satir("SELECT FIYATADI, BIRIMADI, ALISFIYATI, VARSAYILAN FROM TBLSTOKBIRIM WHERE STOKIND = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub YeniKartBosFiyatlaYazilmaz()
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            Cagir(f, "btnStokKoduUret_Click")
            f.TXT_MALINCINSI.Text = "Armut"
            f.TXT_SATISFIYATI2.Text = ""
            Bekle(300)
            f.BTN_KAYDET.PerformClick()
            ' The empty price stops the save with a message before the card row is written.
            Assert.Equal(1, iz.Mesajlar.Count)
            ' The count of 1 is only the row the fresh database already had, so nothing was
            ' inserted.
            Assert.Equal(1L, V("SELECT COUNT(*) FROM TBLSTOK"))
        End Using
    End Sub

    <Fact>
    Public Sub MevcutKartYuklenirVeGeriKaydedilir()
        OrnekKart()
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Assert.Equal("1000000001 - Stok Kart Düzenle", f.Text)
            ' Stored decimals come back with commas: 15.5 shows as "15,5" and 0.01 as "0,01".
            Assert.Equal("Elma Kırmızı Bahçe KG 15,5 8690000000012 2 0,01", String.Join(" ", f.TXT_MALINCINSI.Text, C(f, "TXT_URUNALTBASLIK").Text, C(f, "TXT_MARKA").Text,
                                                      f.TXT_BIRIMADI.Text, f.TXT_SATISFIYATI1.Text, f.TXT_BARKOD.Text, C(f, "TXT_ALAN").Text, C(f, "TXT_HACIM").Text))
            Assert.True(C(f, "txtETicaretUrunu").Checked AndAlso C(f, "txtN11Urunu").Checked)
            Assert.Equal(1, C(f, "MUADILBARKODGW").RowCount)
            f.TXT_ALISFIYATI.Text = "11"
            f.TXT_SATISFIYATI1.Text = "16,25"
            f.TXT_EN.Text = "40"
            f.BTN_KAYDET.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal("Kırmızı Bahçe True True", Satir("SELECT URUNALTBASLIK, MARKA, ETICARETURUNU, ET_N11 FROM TBLSTOK WHERE IND = 2"))
        ' The default unit and the MUADIL row both carry the new prices and sizes; the MUADIL row keeps its barcode.
        Dim t = OleHelper.GetDataTable("SELECT FIYATADI, ALISFIYATI, SATISFIYATI1, EN, ALAN, BARKOD FROM TBLSTOKBIRIM WHERE STOKIND = 2 ORDER BY IND")
        ' The area fits length×width×height/3000. Changing the length from 30 to 40 gives
        ' 40·20·10/3000 ≈ 2,67, written to both rows.
        Assert.Equal({"Ana Birim 11 16,25 40 2,67 8690000000012", "MUADIL 11 16,25 40 2,67 2000000000008"},
                     t.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub KodBaskaKarttaysaReddedilirKodUretimiArtar()
        OrnekKart()
        ' A type whose prefix "11" begins with Ticari Mal's "1" keeps its codes out of that series.
        OleHelper.ExecSQL("INSERT INTO TBLSTOKTIPLERI (STOKTIPI, KOD) VALUES ('Ambalaj', '11')")
        ' Kutu's code begins with "1" but belongs to Ambalaj. The generator still continues from
        ' Elma's 1000000001, giving 1000000002.
        OleHelper.ExecSQL("INSERT INTO TBLSTOK (IND, STOKTIPI, STOKKODU, MALINCINSI, DURUM) VALUES (3, 'Ambalaj', '11000000001', 'Kutu', 'Aktif')")
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            Cagir(f, "btnStokKoduUret_Click")
            Assert.Equal("1000000002", f.TXT_STOKKODU.Text)
            f.TXT_STOKKODU.Text = "1000000001"
            f.TXT_MALINCINSI.Text = "Armut"
            ' The handler is called directly, so the duplicate code is caught by the save itself.
            ' The card stays open.
            Cagir(f, "BTN_KAYDET_Click")
            Assert.Equal({"Stok Kodu Daha Önce Kullanılmış! Farklı Bir Stok Kodu ile Yeniden Deneyin."}, iz.Mesajlar)
            Assert.True(f.Visible)
            ' Another type's prefix starts its own series.
            f.TXT_STOKTIPI.Text = "Hizmet"
            Cagir(f, "btnStokKoduUret_Click")
            ' The expected code shows that Hizmet's series starts at 2000000001.
            Assert.Equal("2000000001", f.TXT_STOKKODU.Text)
        End Using
        ' Three rows remain, the pre-existing one, Elma and Kutu, so the refused save wrote
        ' nothing.
        Assert.Equal(3L, V("SELECT COUNT(*) FROM TBLSTOK"))
    End Sub

    <Fact>
    Public Sub Ind1ReddedilirIptalKapatir()
        Using iz As New FormIzleyici
            ' This card is not added to the list, because loading IND 1 disposes it.
            Dim f As New IF_frmStokKarti
            f.IND.Text = "1"
            f.ESKIBILGILERIGETIR()
            Assert.Equal({"STOK Stok Kartı Düzenlenemez!"}, iz.Mesajlar)
            ' The card is gone before the host's ShowDialog, which then throws into the host's empty Catch.
            Assert.True(f.IsDisposed)
            ' FormClosing keeps the card open while KAPATMA is "EVET"; İptal sets it back and closes.
            Dim g = Kart("0")
            ' KAPATMA is not reachable from outside the form, so it is set through reflection.
            g.GetType().GetField("KAPATMA", BF).SetValue(g, "EVET")
            g.Close()
            ' Close is cancelled, so the card stays visible.
            Assert.True(g.Visible)
            Cagir(g, "BTN_IPTAL_Click")
            Assert.False(g.Visible)
        End Using
    End Sub

    ' ---- barcode ----
    <Fact>
    Public Sub BarkodStandardiVeKontrolHanesi()
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            ' The lambda types a barcode and returns the detected standard plus the generator type
            ' the barcode image now uses.
            Dim std = Function(b As String) As String
                          f.TXT_BARKOD.Text = b
                          Return C(f, "TXT_BARKODSTD").Text & "/" & C(f, "BarkodResim").Symbology.GetType().Name
                      End Function
            ' 9 digits after 8 do not keep EAN-8.
            Assert.Equal({"Ean 8/EAN8Generator", "Code 128/Code128Generator", "UPC/UPCAGenerator", "Gramaj/Code128Generator", "Code 128/Code128Generator", "Code 128/Code128Generator"},
                         {std("12345670"), std("123456789"), std("1234567890"), std("12345"), std("ABC"), std("12345678901234")})
            ' A 13-digit code shows its EAN-13 text, with the right check digit.
            std("1234567890120")
            ' Check digit for 123456789012: odd positions 1+3+5+7+9+1=26, even positions
            ' 3·(2+4+6+8+0+2)=66, total 92, so the digit is 10−2=8.
            Assert.Equal({"1234567890128"}, iz.Mesajlar)
            ' 12 or 7 digits: the status icon appends the check digit (a sum ending in 0 gives 0).
            f.TXT_BARKOD.Text = "869000000001"
            Cagir(f, "BarkodStatus_Click")
            ' For 869000000001: odd positions sum to 17, even positions to 3·7=21, total 38, so 2
            ' is appended.
            Assert.Equal("8690000000012 Ean 13", f.TXT_BARKOD.Text & " " & C(f, "TXT_BARKODSTD").Text)
            f.TXT_BARKOD.Text = "1234567"
            Cagir(f, "BarkodStatus_Click")
            ' For 1234567: 3·(1+3+5+7)+(2+4+6)=60, so 0 is appended.
            Assert.Equal("12345670", f.TXT_BARKOD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub BarkodStokKodundanVeSablonListesi()
        OleHelper.ExecSQL("INSERT INTO TBLBARKODSABLONLARI (SABLONADI) VALUES ('Raf Etiketi')")
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            f.TXT_STOKKODU.Text = "1234567"
            C(f, "StokKodunaGöreÜretToolStripMenuItem").PerformClick()
            ' The stock code 1234567 gets the same EAN-8 check digit, 0.
            Assert.Equal("12345670 Ean 8", f.TXT_BARKOD.Text & " " & C(f, "TXT_BARKODSTD").Text)
            f.TXT_STOKKODU.Text = ""
            C(f, "StokKodunaGöreÜretToolStripMenuItem").PerformClick()
            ' An empty stock code only raises this message.
            Assert.Equal({"Stok Kodu Boş Barkod Üretilemez!"}, iz.Mesajlar)
            Dim sablonlar = ""
            ' The template dialog's action is registered before the menu click that opens it. The
            ' action records the templates the dialog lists.
            Ac(Of IF_frmBarkodUretSablon)(iz, Sub(d)
                                                 sablonlar = Satirlar(C(d, "BARKODSABLONLARIGW"), "SABLONADI")
                                                 C(d, "btnYeni").PerformClick()
                                             End Sub)
            C(f, "ŞablonaGöreÜretToolStripMenuItem").PerformClick()
            Assert.Equal("Raf Etiketi", sablonlar)
        End Using
    End Sub

    ' ---- price calculator, desi / m3, clear buttons ----
    <Fact>
    Public Sub FiyatHesaplamaDesiVeTemizle()
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            f.TXT_ALISFIYATI.Text = "100"
            C(f, "TXT_KARORANI1").Text = "20"
            C(f, "TXT_KARORANI2").Text = "10"
            f.TXT_SATISKDVORANI.Text = "18"
            Dim fiyatlar = Function(kdvDahil As Boolean) As String
                               f.TXT_KDVDAHIL.Checked = kdvDahil
                               Cagir(f, "btnHesapla_Click")
                               Return String.Join(" ", f.TXT_SATISFIYATI1.Text, f.TXT_SATISFIYATI2.Text, f.TXT_SATISFIYATI3.Text)
                           End Function
            ' With VAT included: 100 plus 20% is 120, and ×1.18 gives 141,6. 110×1.18 is 129,8.
            ' The third price has no margin, so 100×1.18 is 118.
            Assert.Equal("141,6 129,8 118", fiyatlar(True))
            ' Without VAT the prices are just cost plus each margin.
            Assert.Equal("120 110 100", fiyatlar(False))
            f.TXT_EN.Text = "30"
            f.TXT_BOY.Text = "20"
            f.TXT_YUKSEKLIK.Text = "10"
            ' 30·20·10 = 6000 gives an area of 6000/3000 = 2,00 and a volume of 6000/1000000 =
            ' 0,006, shown as 0,01.
            Assert.Equal("2,00 0,01", C(f, "TXT_ALAN").Text & " " & C(f, "TXT_HACIM").Text)
            f.TXT_YUKSEKLIK.Text = ""
            ' An empty dimension sets both results to 0.
            Assert.Equal("0 0", C(f, "TXT_ALAN").Text & " " & C(f, "TXT_HACIM").Text)
            For i = 1 To 6
                Dim kutu = C(f, If(i = 6, "TXT_MARKA", "TXT_OZELKOD" & i))
                kutu.Text = "x"
                ' The clear buttons are numbered two above their boxes: SimpleButton3 to 7 for
                ' OZELKOD1 to 5, and SimpleButton8 for MARKA.
                Cagir(f, "SimpleButton" & (i + 2) & "_Click")
                Assert.Equal("", kutu.Text)
            Next
            Assert.Empty(iz.Mesajlar)
        End Using
    End Sub

    ' ---- categories, alternative barcodes, suppliers, images; the first tab click of a new card ----
    <Fact>
    Public Sub YeniKartSekmedeSorulurKabulEdilinceKaydedilir()
        ' The first save question on a new card is answered No.
        Using iz As New FormIzleyici(DialogResult.No)
            Dim f = Kart("0")
            f.TXT_STOKKODU.Text = "1000000007"
            f.TXT_MALINCINSI.Text = "Armut"
            Sekme(f, "tabMuadilBarkodlar")
            ' Declining keeps the card on the price tab, unsaved, with IND still 0.
            Assert.Same(C(f, "tabFiyatBirim"), C(f, "XtraTabControl1").SelectedTabPage)
            Assert.Equal("0", f.IND.Text)
            iz.MesajCevabi = DialogResult.Yes
            Sekme(f, "tabMuadilBarkodlar")
            ' Answering Yes saves the card, which gets IND 2 with its default unit row.
            Assert.Equal("2", f.IND.Text)
            Assert.Equal("Armut Ana Birim True", Satir("SELECT MALINCINSI, FIYATADI, VARSAYILAN FROM TBLSTOK, TBLSTOKBIRIM WHERE TBLSTOK.IND = 2 AND STOKIND = 2"))
            Bekle(300)
            Assert.True(C(f, "pnlMuadilBarkodlar").Enabled)
            ' Saved now: the next tab asks nothing.
            Sekme(f, "tabGorselBilgiler")
            ' Only the two save questions appeared. The third tab asked nothing.
            Assert.Equal(2, iz.Mesajlar.Count)
        End Using
    End Sub

    <Fact>
    Public Sub KategoriEkleSil()
        OrnekKart()
        OleHelper.ExecSQL("INSERT INTO TBLKATEGORI (KATEGORIADI) VALUES ('Meyve'), ('Sebze')")
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Sekme(f, "tabBaglantilarFiltre")
            C(f, "TXT_KATEGORI").Text = "Meyve"
            C(f, "SimpleButton9").PerformClick()
            C(f, "TXT_KATEGORI").Text = "sebze"
            ' The category is typed in lower case, yet the grid shows "Sebze", so it was matched
            ' to the stored name.
            Cagir(f, "TXT_KATEGORI_KeyDown", Nothing, New KeyEventArgs(Keys.Enter))
            Dim gw = C(f, "URUNKATEGORIGW")
            Assert.Equal("Meyve,Sebze", Satirlar(gw, "KATEGORIADI"))
            Assert.Equal("", C(f, "TXT_KATEGORI").Text)
            ' A name that is no category adds no link.
            C(f, "TXT_KATEGORI").Text = "Yok"
            C(f, "SimpleButton9").PerformClick()
            gw.FocusedRowHandle = 0
            ' Ctrl+Delete removes the focused row, Meyve. Any confirmation is answered OK by the
            ' watcher.
            Cagir(f, "URUNKATEGORIGW_KeyDown", Nothing, New KeyEventArgs(Keys.Control Or Keys.Delete))
            Assert.Equal("Sebze", Satirlar(gw, "KATEGORIADI"))
            ' Only Sebze's link is left, and "Yok" added none.
            Assert.Equal(1L, V("SELECT COUNT(*) FROM TBLSTOKKATEGORI WHERE STOKIND = 2"))
        End Using
    End Sub

    <Fact>
    Public Sub MuadilBarkodEkleKullanilaniReddederSil()
        OrnekKart()
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Sekme(f, "tabMuadilBarkodlar")
            ' The first barcode is the default unit's own, so it is refused with a message. The
            ' second is saved, and Finally closes the dialog.
            Ac(Of IF_frmMuadilBarkodEkle)(iz, Sub(m)
                                                 C(m, "TXT_BARKOD").Text = "8690000000012"
                                                 Cagir(m, "BTN_KAYDET_Click")
                                                 C(m, "TXT_BARKOD").Text = "4006381333931"
                                                 Cagir(m, "BTN_KAYDET_Click")
                                             End Sub)
            C(f, "SimpleButton18").PerformClick()
            Assert.Contains("Bu Barkod Daha Önce Başka Bir Stokta Kullanılmış!", iz.Mesajlar)
            Dim gw = C(f, "MUADILBARKODGW")
            Assert.Equal("2000000000008,4006381333931", Satirlar(gw, "BARKOD"))
            ' The new row copies the default unit's prices, with its own barcode and standard.
            Assert.Equal("MUADIL False 15,5 Ean 13", Satir("SELECT FIYATADI, VARSAYILAN, SATISFIYATI1, BARKODSTD FROM TBLSTOKBIRIM WHERE BARKOD = '4006381333931'"))
            ' SimpleButton16 deletes the focused row, the original MUADIL barcode.
            gw.FocusedRowHandle = 0
            C(f, "SimpleButton16").PerformClick()
            Assert.Equal("4006381333931", Satirlar(gw, "BARKOD"))
        End Using
    End Sub

    <Fact>
    Public Sub MuadilBarkodDokuzHaneCode128Olur()
        OrnekKart()
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Sekme(f, "tabMuadilBarkodlar")
            Ac(Of IF_frmMuadilBarkodEkle)(iz, Sub(m)
                                                 C(m, "TXT_BARKOD").Text = "12345678"
                                                 ' Typing eight digits and then nine shows that the
                                                 ' standard is recomputed on each change, not kept
                                                 ' from EAN-8.
                                                 C(m, "TXT_BARKOD").Text = "123456789"
                                                 Cagir(m, "BTN_KAYDET_Click")
                                             End Sub)
            C(f, "SimpleButton18").PerformClick()
            Assert.Equal("Code 128", Satir("SELECT BARKODSTD FROM TBLSTOKBIRIM WHERE BARKOD = '123456789'"))
        End Using
    End Sub

    <Fact>
    Public Sub TeminFirmasiBirKezEklenirSilinir()
        OrnekKart()
        OleHelper.ExecSQL("INSERT INTO TBLCARI (IND, FIRMATIPI, FIRMAKODU, FIRMAUNVANI, DURUM) VALUES (2, 'SATICI', '320.01', 'TEDARİK A.Ş.', 'Aktif'), (3, 'SATICI', '320.02', 'ESKİ LTD', 'Pasif')")
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Sekme(f, "tabTeminEdilenFirmalar")
            Dim liste = ""
            ' Row 1 of the firm list is TEDARİK A.Ş., which the dialog's SimpleButton1 adds. The
            ' inactive ESKİ LTD is not listed.
            Ac(Of IF_frmStokTeminFirmaEkle)(iz, Sub(t)
                                                   Dim gw = C(t, "CARIARAGRIDVIEW")
                                                   liste = Satirlar(gw, "FIRMAUNVANI")
                                                   gw.FocusedRowHandle = 1
                                                   C(t, "SimpleButton1").PerformClick()
                                               End Sub)
            C(f, "BTN_TEFEKLE").PerformClick()
            ' Each click opens a new dialog instance, so the action runs twice. The second add is
            ' refused as a duplicate.
            C(f, "BTN_TEFEKLE").PerformClick()
            Assert.Equal("PEŞİN,TEDARİK A.Ş.", liste)
            Assert.Equal("Bu Firma Daha Önce Bu Stok İçin Tanımlanmış!", iz.Mesajlar.Last())
            Assert.Equal("TEDARİK A.Ş.", Satirlar(C(f, "TEMINEDILENFIRMAGW"), "FIRMAUNVANI"))
            C(f, "BTN_TEFSIL").PerformClick()
            ' Deleting the only firm leaves the table empty.
            Assert.Equal(0L, V("SELECT COUNT(*) FROM TBLSTOKTEMINEDILENFIRMALAR"))
        End Using
    End Sub

    <Fact>
    Public Sub GorselEkleSilGoruntuleJpegKaydet()
        OrnekKart()
        Dim klasor = IO.Path.Combine(TestDb.Klasor, "resim")
        IO.Directory.CreateDirectory(klasor)
        Dim yollar = {"kirmizi.png", "mavi.png", "kopya.jpg", "bozuk.png"}.Select(Function(n) IO.Path.Combine(klasor, n)).ToArray()
        ' Two 6×4 PNG files are real images. kopya.jpg is removed so the save-as must create it,
        ' and bozuk.png holds text only.
        For Each y In yollar.Take(2)
            Using b As New Drawing.Bitmap(6, 4)
                b.Save(y, Drawing.Imaging.ImageFormat.Png)
            End Using
        Next
        IO.File.Delete(yollar(2))
        IO.File.WriteAllText(yollar(3), "resim değil")
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Sekme(f, "tabGorselBilgiler")
            ' Delete with no image in the grid does nothing.
            C(f, "SimpleButton17").PerformClick()
            ' A file that is not an image is skipped with a warning, not stored as a copy of the one before it.
            DosyaSec(yollar(0), yollar(3), yollar(1))
            C(f, "SimpleButton12").PerformClick()
            Dim gw = C(f, "RESIMLERGW")
            ' Only the two images were stored, so the text file was skipped.
            Assert.Equal(2, gw.DataRowCount)
            C(f, "SimpleButton17").PerformClick()
            Assert.Equal(1L, V("SELECT COUNT(*) FROM TBLSTOKGORSEL WHERE STOKIND = 2"))
            Dim boyut As Drawing.Size
            Ac(Of IF_ResimGoruntule)(iz, Sub(r)
                                            boyut = r.RESIM.Image.Size
                                            DosyaSec(yollar(2))
                                            C(r, "ResimFarklıKaydetToolStripMenuItem").PerformClick()
                                        End Sub)
            ' The double-click opens the viewer on the remaining image. Its action records the
            ' size and saves a copy through the save dialog.
            Cagir(f, "RESIMLERGW_DoubleClick")
            Assert.Equal({"8690000000012", "Resim Eklenemedi! Resim Formatını Kontrol Edin veya İsmini Düzeltin."}, iz.Mesajlar) ' the EAN-13 text the loaded barcode shows, then the skipped file
            Assert.Equal(New Drawing.Size(6, 4), boyut)
            ' FF D8 is the JPEG start-of-image marker, so the copy was written as JPEG even though
            ' it came from a PNG.
            Assert.Equal({&HFF, &HD8}, IO.File.ReadAllBytes(yollar(2)).Take(2).Select(Function(b) CInt(b)))
        End Using
    End Sub

    ' ---- units ----
    ''' <summary>Card 2 also gets a second price unit: Toptan, KOLI of 12.</summary>
    Private Shared Sub KoliBirimi()
        ' This unit has a multiplier of 12 and prices in EUR, distinct from the KG default.
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, ALISFIYATI, SATISFIYATI1, SATISFIYATI1PB, BARKOD) VALUES (2, 'Toptan', 'False', 'KOLI', 12, 100, 150, 'EUR', '4006381333931')")
    End Sub

    Private Function TumBirimler(islemTipi As String) As IF_frmTumBirimler
        Dim t As New IF_frmTumBirimler
        acik.Add(t)
        ' The fields are set as the host sets them, before TUMBIRIMLERBILGILERI reads them.
        t.STOKYENIMI.Text = "ESKI"
        t.ISLEMTIPI.Text = islemTipi
        t.STOKIND.Text = "2"
        t.TUMBIRIMLERBILGILERI()
        t.Show()
        Return t
    End Function

    <Fact>
    Public Sub TumBirimlerListelerSecicideDoner()
        OrnekKart()
        KoliBirimi()
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Dim liste = ""
            Ac(Of IF_frmTumBirimler)(iz, Sub(t)
                                             liste = Satirlar(C(t, "TUMBIRIMLERGW"), "FIYATADI")
                                         End Sub)
            C(f, "btnTumBirimleriGoster").PerformClick()
            ' The card's list leaves out the default unit.
            Assert.Equal("MUADIL,Toptan", liste)
        End Using
        ' As an invoice's sale line opens it: every unit; Tamam returns the focused one.
        Dim s = TumBirimler("SATIS")
        Dim gw = C(s, "TUMBIRIMLERGW")
        Assert.Equal("Ana Birim,MUADIL,Toptan", Satirlar(gw, "FIYATADI"))
        gw.FocusedRowHandle = 2
        C(s, "BTN_KAYDET").PerformClick()
        ' Tamam returns the focused Toptan row's IND, unit name, first price and multiplier, and
        ' closes with OK.
        Assert.Equal("4 KOLI 150 12 OK", String.Join(" ", s.retBIRIMIND, s.retBIRIMADI, s.retBIRIMFIYAT, s.retBIRIMMIKTAR, s.DialogResult))
    End Sub

    <Fact>
    Public Sub YeniBirimCarpanTanimdanKullanilanBarkodReddedilir()
        OrnekKart()
        Using iz As New FormIzleyici
            Dim t = TumBirimler("ISLEMTIPI")
            Ac(Of IF_frmYeniBirim)(iz, Sub(y)
                                           C(y, "TXT_BIRIMADI").Text = "KOLI"
                                           C(y, "TXT_SATISFIYATI1").Text = "150"
                                           C(y, "TXT_BARKOD").Text = "8690000000012"
                                           C(y, "SimpleButton1").PerformClick()
                                           C(y, "TXT_BARKOD").Text = "4006381333931"
                                           C(y, "SimpleButton1").PerformClick()
                                       End Sub)
            C(t, "SimpleButton18").PerformClick()
            Assert.Contains("Bu Barkod Daha Önce Başka Bir Birimde Kullanılmış! Farklı Bir Barkodla Tekrar Deneyiniz.", iz.Mesajlar)
            ' The new unit's price name is Toptan, the registry's FIYATADI default. Its multiplier
            ' of 12 was not typed in the dialog.
            Assert.Equal("MUADIL=KG=1=False,Toptan=KOLI=12=False", Satirlar(C(t, "TUMBIRIMLERGW"), "FIYATADI", "BIRIMADI", "CARPAN", "VARSAYILAN"))
            Assert.Equal(150D, V("SELECT SATISFIYATI1 FROM TBLSTOKBIRIM WHERE BARKOD = '4006381333931'"))
        End Using
    End Sub

    <Fact>
    Public Sub BirimDuzenlemeKayitliDegerleriGosterirMuadilDuzenlenmez()
        OrnekKart()
        KoliBirimi()
        Using iz As New FormIzleyici
            Dim t = TumBirimler("ISLEMTIPI")
            Dim gw = C(t, "TUMBIRIMLERGW")
            gw.FocusedRowHandle = 0
            C(t, "SimpleButton16").PerformClick()
            ' The MUADIL row cannot be edited, so no edit dialog opens.
            Assert.Equal({"MUADIL Birim Düzenlenemez!"}, iz.Mesajlar)
            Dim gorulen = ""
            Ac(Of IF_frmYeniBirim)(iz, Sub(y)
                                           gorulen = String.Join(" ", C(y, "TXT_BIRIMADI").Text, C(y, "TXT_CARPAN").Text, C(y, "TXT_SATISFIYATI1").Text, C(y, "TXT_SATISFIYATI1PB").Text)
                                           C(y, "btnHesapla").PerformClick()
                                           gorulen &= " " & y.DialogResult.ToString() ' the calculator leaves the dialog open
                                           C(y, "TXT_SATISFIYATI1").Text = "155"
                                           C(y, "txtFiyatAdi").Text = "Perakende"
                                           C(y, "SimpleButton1").PerformClick()
                                       End Sub)
            gw.FocusedRowHandle = 1
            C(t, "SimpleButton16").PerformClick()
            Assert.Equal("KOLI 12 150 EUR None", gorulen)
            ' The MUADIL price shows 0, and the edited row keeps KOLI and 12 with its new name and
            ' price.
            Assert.Equal("MUADIL=KG=1=0,Perakende=KOLI=12=155", Satirlar(gw, "FIYATADI", "BIRIMADI", "CARPAN", "SATISFIYATI1"))
        End Using
    End Sub

    ' ---- options ----
    <Fact>
    Public Sub SecenekDegerleriListelenirEklenirDuzenlenirSilinir()
        OrnekKart()
        OleHelper.ExecSQL("INSERT INTO TBLSECENEKTANIMLARI (SECENEKADI, SECENEKTIPI) VALUES ('Renk', 'Liste'), ('Beden', 'Liste')")
        ' Beden is the second type inserted, so its SECENEKIND is 2. Renk is 1.
        OleHelper.ExecSQL("INSERT INTO TBLSTOKSECENEKDEGER (STOKIND, BIRIMIND, SECENEKIND, SECENEKDEGERI, MIKTARLI, FIYAT) VALUES (2, 0, 2, 'XL', 0, 5)")
        ' Yes accepts the deletion confirmation in the option values dialog.
        Using iz As New FormIzleyici(DialogResult.Yes)
            Dim f = Kart("2")
            Dim adimlar As New List(Of String)
            Ac(Of IF_frmSecenekDegerleri)(iz, Sub(d)
                                                  Dim gw = C(d, "SECENEKGW")
                                                  adimlar.Add(Satirlar(gw, "SECENEKTIPI", "SECENEKDEGERI"))
                                                  gw.SetFocusedRowCellValue("SECENEKDEGERI", "XXL")
                                                  adimlar.Add(Satirlar(gw, "SECENEKTIPI", "SECENEKDEGERI"))
                                                  ' The new item row: pick the type in its cell, type the value, leave the row.
                                                  gw.AddNewRow()
                                                  gw.FocusedColumn = gw.Columns("SECENEKTIPI")
                                                  gw.ShowEditor()
                                                  gw.ActiveEditor.EditValue = "Renk"
                                                  gw.CloseEditor()
                                                  gw.SetFocusedRowCellValue("SECENEKDEGERI", "Kırmızı")
                                                  gw.FocusedRowHandle = 0
                                                  adimlar.Add(Satirlar(gw, "SECENEKTIPI", "SECENEKDEGERI"))
                                                  Cagir(d, "btnSatirSil_Click")
                                                  adimlar.Add(Satirlar(gw, "SECENEKTIPI", "SECENEKDEGERI"))
                                                  C(d, "BTN_KAYDET").PerformClick()
                                              End Sub)
            Cagir(f, "TXT_SECENEKLER_ButtonClick", Nothing, Nothing)
            ' Each step's grid is recorded: the loaded XL, its edit to XXL, the added Kırmızı row,
            ' and the grid after deleting focused row 0.
            Assert.Equal({"Beden=XL", "Beden=XXL", "Beden=XXL,Renk=Kırmızı", "Renk=Kırmızı"}, adimlar)
        End Using
        Assert.Equal(1L, V("SELECT COUNT(*) FROM TBLSTOKSECENEKDEGER"))
        ' Only the Renk row is saved, and the removed Beden value is gone from the table.
        Assert.Equal("2 0 1 Kırmızı", Satir("SELECT STOKIND, BIRIMIND, SECENEKIND, SECENEKDEGERI FROM TBLSTOKSECENEKDEGER"))
    End Sub

    <Fact>
    Public Sub SecenekTipleriEklenirDuzenlenirSilinir()
        OleHelper.ExecSQL("INSERT INTO TBLSECENEKTANIMLARI (SECENEKADI, SECENEKTIPI) VALUES ('Renk', 'Liste')")
        Using iz As New FormIzleyici(DialogResult.Yes)
            ' As "Seçenek Tipi Tanımları" of the option values opens it.
            Dim t As New IF_frmSecenekTipiTanimlari
            acik.Add(t)
            t.Show()
            Dim gw = C(t, "KARGOSABLONUGW")
            Dim gorulen = ""
            Ac(Of IF_frmSecenekTipiDuzenle)(iz, Sub(d)
                                                    gorulen &= d.IND.Text & ":" & C(d, "txtSecenekAdi").Text & ";"
                                                    C(d, "txtSecenekAdi").Text &= "Beden"
                                                    C(d, "chkZorunlu").Checked = True
                                                    C(d, "btnKAYDET").PerformClick()
                                                End Sub)
            ' SimpleButton2 opens the edit dialog with IND 0 and an empty name, so "Beden" becomes
            ' a new type. The double-click then opens Renk, IND 1, which becomes "RenkBeden".
            C(t, "SimpleButton2").PerformClick()
            gw.FocusedRowHandle = 0
            Cagir(t, "KARGOSABLONUGW_DoubleClick")
            Assert.Equal("0:;1:Renk;", gorulen)
            Assert.Equal("RenkBeden=True,Beden=True", Satirlar(gw, "SECENEKADI", "ZORUNLU"))
            gw.FocusedRowHandle = 1
            ' The focused second row, Beden, is deleted once the watcher answers Yes.
            C(t, "SimpleButton3").PerformClick()
            Assert.Equal("RenkBeden", Satirlar(gw, "SECENEKADI"))
        End Using
    End Sub

    ' ---- inventory and price analysis ----
    <Fact>
    Public Sub EnvanterSubeBasinaGirenEksiCikan()
        OrnekKart()
        OleHelper.ExecSQL("INSERT INTO TBLSTOKHAREKETLERI (STOKIND, SUBE, GIREN, CIKAN) VALUES (2, 'MERKEZ', 10, 3), (2, 'MERKEZ', 5, 0), (2, 'ŞUBE 2', 4, 1.5), (3, 'MERKEZ', 99, 0)")
        ' As the stock search opens it.
        Dim e As New IF_frmStokEnvanter
        acik.Add(e)
        e.STOKIND.Text = "2"
        e.MALINCINSI.Text = "Elma"
        e.BILGILERIGETIR()
        e.Show()
        ' MERKEZ has 10−3+5−0 = 12. ŞUBE 2 has 4−1.5 = 2,5. Stock 3's row is not counted.
        Assert.Equal("MERKEZ=12,ŞUBE 2=2,5", Satirlar(C(e, "STOKENVANTERGW"), "SUBE", "KALAN"))
    End Sub

    <Fact>
    Public Sub FiyatAnaliziYonVeCariSuzgeciSaklanir()
        OrnekKart()
        OleHelper.ExecSQL("INSERT INTO TBLFATBASLIK (IND, BELGETARIHI) VALUES (1, '2024-01-10'), (2, '2024-02-10'), (3, '2024-03-10')")
        OleHelper.ExecSQL("INSERT INTO TBLSTOKHAREKETLERI (STOKIND, CARIIND, BELGEIND, BELGETIPI, BIRIMFIYAT) VALUES (2, 2, 1, 'Alış Faturası', 10), (2, 3, 2, 'Satış Faturası', 15), (2, 2, 3, 'Satış Faturası', 16), (3, 2, 3, 'Satış Faturası', 99)")
        ' The analysis starts unfiltered: all customers and all movement types.
        Ayarla("ILKDESK\Tools", "FYTANALIZ_SECILICARI=False", "FYTANALIZ_HAREKET=Tümü")
        ' As the stock search opens it, for customer 2.
        Dim ac = Function() As IF_frmFiyatAnalizi
                     Dim a As New IF_frmFiyatAnalizi
                     acik.Add(a)
                     C(a, "STOKIND").Text = "2"
                     C(a, "MALINCINSI").Text = "Elma"
                     C(a, "CARIIND").Text = "2"
                     a.BILGILERIGETIR()
                     a.Show()
                     Return a
                 End Function
        Dim f = ac()
        Dim fiyatlar = Function(x As Form) Satirlar(C(x, "FIYATANALIZGW"), "BIRIMFIYAT")
        ' Stock 2's three invoice prices are listed newest first by document date. Stock 3's 99 is
        ' excluded.
        Assert.Equal("16,15,10", fiyatlar(f))
        C(f, "txtHareketTipi").Text = "Giriş"
        Assert.Equal("10", fiyatlar(f))
        C(f, "txtHareketTipi").Text = "Çıkış"
        ' Giriş keeps only the purchase invoice, and Çıkış only the two sales.
        Assert.Equal("16,15", fiyatlar(f))
        C(f, "chckCariHareketleri").Checked = True
        ' The customer filter keeps only customer 2's sale. Customer 2's purchase is already
        ' excluded by Çıkış.
        Assert.Equal("16", fiyatlar(f))
        ' A newly opened window shows the same filtered result, and the registry check below shows
        ' where the filters were saved.
        Assert.Equal("16", fiyatlar(ac()))
        Using k = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK\Tools")
            Assert.Equal("True Çıkış", k.GetValue("FYTANALIZ_SECILICARI") & " " & k.GetValue("FYTANALIZ_HAREKET"))
        End Using
    End Sub

    ' ---- grid layouts ----
    <Fact>
    Public Sub GridDuzenleriKaydedilirGeriGelir()
        OrnekKart()
        Dim eski = Environment.CurrentDirectory
        ' A new empty directory becomes the current directory, so the layout files' relative path
        ' resolves inside it. Finally restores the old directory.
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(TestDb.Klasor, Guid.NewGuid().ToString("N"))).FullName
        Try
            Using iz As New FormIzleyici
                Dim duzen = {"URUNKATEGORIGW SimpleButton19 StokKategori", "MUADILBARKODGW SimpleButton14 StokMuadilBarkod", "TEMINEDILENFIRMAGW SimpleButton11 StokTeminEdilenFirma"}.Select(Function(d) d.Split(" "c))
                Dim f = Kart("2")
                For Each d In duzen
                    C(f, d(0)).Columns("IND").Visible = False
                    Cagir(f, d(1) & "_Click")
                    ' The save button writes the grid's layout, with IND hidden, under
                    ' View/Layout.
                    Assert.True(IO.File.Exists("View/Layout/" & d(2) & ".idll"))
                Next
                Dim g = Kart("2")
                ' A second card reads those layout files back, so IND stays hidden in every grid.
                Assert.All(duzen, Sub(d) Assert.False(C(g, d(0)).Columns("IND").Visible))
            End Using
        Finally
            Environment.CurrentDirectory = eski
        End Try
    End Sub
End Class
