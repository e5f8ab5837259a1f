''' <summary>
''' Sets values under HKCU\yol for one test, then puts back what was there (removes the key when the
''' test created it).
''' </summary>
Friend NotInheritable Class Kayit
    Implements IDisposable
    Private ReadOnly yol As String
    Private ReadOnly eski As New Dictionary(Of String, Object)
    ''' <summary>
    ''' Holds the topmost key that was missing before the constructor ran: "ILKDESK" when the root
    ''' was absent, else yol when only it was absent, else Nothing. For example, with ILKDESK
    ''' present and ILKDESK\Settings absent it is "ILKDESK\Settings", so Dispose removes only that
    ''' subtree.
    ''' </summary>
    Private ReadOnly yoktu As String

    ''' <summary>
    ''' adDeger is read as name, value pairs, so it needs an even count; an odd count fails on
    ''' adDeger(i + 1).
    ''' </summary>
    Public Sub New(yol As String, ParamArray adDeger() As String)
        Me.yol = yol
        yoktu = If(Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK") Is Nothing, "ILKDESK", If(Microsoft.Win32.Registry.CurrentUser.OpenSubKey(yol) Is Nothing, yol, Nothing))
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(yol)
            For i = 0 To adDeger.Length - 1 Step 2
                ' The old value is read before SetValue overwrites it; GetValue gives Nothing for
                ' a name that did not exist, and Dispose uses that Nothing to delete the name
                ' rather than restore it.
                eski(adDeger(i)) = k.GetValue(adDeger(i))
                k.SetValue(adDeger(i), adDeger(i + 1))
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Deleting the created key removes every value set under it, so nothing needs restoring
        ' one by one, and Return skips the loop.
        If yoktu IsNot Nothing Then Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(yoktu) : Return
        ' CreateSubKey opens the key writable, and it recreates the key if the test removed it.
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(yol)
            For Each e In eski
                ' Passing False to DeleteValue means no exception when the value is already gone,
                ' as in the display format test, which deletes it itself.
                If e.Value Is Nothing Then k.DeleteValue(e.Key, False) Else k.SetValue(e.Key, e.Value)
            Next
        End Using
    End Sub
End Class

Public Class OleHelperTests
    <Fact>
    Public Sub GetDataTableSatirlariVerir()
        TestDb.Yeni()
        Dim dt = OleHelper.GetDataTable("SELECT DOVIZSEMBOLU FROM TBLDOVIZLER ORDER BY IND", "Dovizler")
        Assert.Equal("Dovizler", dt.TableName)
        ' ORDER BY IND fixes the row order the sequence comparison depends on.
        Assert.Equal({"TL", "USD", "EUR"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()))
    End Sub

    <Fact>
    Public Sub GetDataValueDegerSatirYokVeNull()
        TestDb.Yeni()
        Assert.Equal("ADMIN", OleHelper.GetDataValue("SELECT KULLANICI_ADI FROM TBLUSERS"))
        ' Three outcomes stay distinct: a value, Nothing when no row comes back, and DBNull.Value
        ' when the row exists but its column is null.
        Assert.Null(OleHelper.GetDataValue("SELECT IND FROM TBLUSERS WHERE IND = 99"))
        Assert.Equal(DBNull.Value, OleHelper.GetDataValue("SELECT efaturaBELGETIPI FROM TBLCARI WHERE IND = 1"))
    End Sub

    <Fact>
    Public Sub ExecSQLYalnizSatirEtkilenirseTrue()
        TestDb.Yeni()
        ' The second update matches no row, so False marks zero affected rows rather than an
        ' error.
        Assert.True(OleHelper.ExecSQL("UPDATE TBLUSERS SET SIFRE = '4321' WHERE IND = 1"))
        Assert.False(OleHelper.ExecSQL("UPDATE TBLUSERS SET SIFRE = '4321' WHERE IND = 99"))
        Assert.Equal("4321", OleHelper.GetDataValue("SELECT SIFRE FROM TBLUSERS WHERE IND = 1"))
    End Sub

    <Fact>
    Public Sub KullaniciVarkenHerSorguOnceLogaYazilir()
        TestDb.Yeni()
        OleHelper.UserName = "ADMIN"
        OleHelper.GetDataValue("SELECT IND FROM TBLUSERS WHERE KULLANICI_ADI = 'ADMIN'")
        ' The entry is written before the command runs, so a failing command still leaves it.
        Assert.ThrowsAny(Of Exception)(Function() OleHelper.ExecSQL("UPDATE YOKTABLO SET A = 1"))
        ' With UserName cleared, the log read below is not logged itself, so exactly the two
        ' earlier commands are expected.
        OleHelper.UserName = ""
        Dim log = OleHelper.GetDataTable("SELECT KULLANICI, ISLEMTIPI, ACIKLAMA FROM TBLLOG ORDER BY IND")
        ' The single quotes around ADMIN in the query are expected to appear as slashes in the
        ' stored text.
        Assert.Equal({"SELECT IND FROM TBLUSERS WHERE KULLANICI_ADI = /ADMIN/", "UPDATE YOKTABLO SET A = 1"}, log.Rows.Cast(Of DataRow).Select(Function(r) r("ACIKLAMA").ToString()))
        Assert.All(log.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("ADMIN GetSQL", r("KULLANICI") & " " & r("ISLEMTIPI")))
    End Sub

    <Fact>
    Public Sub LogEnYeni10000SatiriTutar()
        TestDb.Yeni()
        ' UserName is empty here, so only the 10005 seeded rows (IND 1 to 10005) go in and this
        ' statement adds no entry of its own.
        OleHelper.ExecSQL("WITH RECURSIVE n(x) AS (SELECT 1 UNION ALL SELECT x + 1 FROM n WHERE x < 10005) INSERT INTO TBLLOG (KULLANICI) SELECT 'ESKI' FROM n")
        OleHelper.UserName = "ADMIN"
        ' This logged write trims the log to its newest 10000 rows, dropping IND 1 to 5, then adds
        ' its own row as IND 10006; hence a count of 10001 and a minimum of 6.
        OleHelper.ExecSQL("UPDATE TBLUSERS SET SIFRE = '1234' WHERE IND = 1")
        OleHelper.UserName = ""
        ' The newest 10000 (IND 6 to 10005) and the new entry.
        Assert.Equal(10001, CInt(OleHelper.GetDataValue("SELECT COUNT(*) FROM TBLLOG")))
        Assert.Equal(6, CInt(OleHelper.GetDataValue("SELECT MIN(IND) FROM TBLLOG")))
        Assert.Equal("ADMIN", OleHelper.GetDataValue("SELECT KULLANICI FROM TBLLOG WHERE IND = 10006"))
    End Sub

    <Fact>
    Public Sub FirmaBilgileriniAlAlanlariDoldururKullaniciyiSiler()
        TestDb.Yeni()
        OleHelper.UserName = "ADMIN"
        ' The expected values show that the call clears UserName and that its lookups add no log
        ' rows.
        OleHelper.FirmaBilgileriniAl()
        Assert.Equal({"DEMO FIRMA", "1111111111", "demo", "demo", "urn:mail:defaultgb@demo.com.tr", ""},
                     {OleHelper.FirmaAdi, OleHelper.VergiNo, OleHelper.efaturaUserName, OleHelper.efaturaPassword, OleHelper.efaturaGB, OleHelper.UserName})
        Assert.Equal(0, CInt(OleHelper.GetDataValue("SELECT COUNT(*) FROM TBLLOG")))
    End Sub

    <Fact>
    Public Sub ConvertToDecimalSQLNoktaKullanir()
        ' The expected text has a period as decimal separator and no grouping, whatever the
        ' current culture.
        Assert.Equal("-1234.5", OleHelper.ConvertToDecimalSQL(-1234.5D))
    End Sub

    <Fact>
    Public Sub GetDisplayFormatKayittanYoksaN2()
        Using New Kayit("ILKDESK\Settings", "KurusSeviyesi", "n4")
            Assert.Equal("n4", OleHelper.getDisplayFormat())
            ' The value is removed while the Kayit is still open, so the fallback can be checked
            ' before Dispose restores anything.
            Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK\Settings", True).DeleteValue("KurusSeviyesi")
            Assert.Equal("n2", OleHelper.getDisplayFormat())
        End Using
    End Sub

    <Fact>
    Public Sub GetXmlDataTableDosyadanOkur()
        Dim dosya = IO.Path.GetTempFileName()
        IO.File.WriteAllText(dosya, "<Liste><Satir><Kod>A1</Kod></Satir><Satir><Kod>B2</Kod></Satir></Liste>")
        ' The expected table name "Sonuclar" does not come from the XML, whose root is Liste.
        Dim dt = OleHelper.GetXmlDataTable(dosya)
        IO.File.Delete(dosya)
        Assert.Equal("Sonuclar", dt.TableName)
        Assert.Equal({"A1", "B2"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("Kod").ToString()))
    End Sub

    <Fact>
    Public Sub SetColumnDisplayFormatTipiUyanSutunlara()
        Dim dt As New DataTable
        dt.Columns.Add("Ad", GetType(String))
        dt.Columns.Add("Tutar", GetType(Decimal))
        Dim grid As New DevExpress.XtraGrid.GridControl
        Dim view As New DevExpress.XtraGrid.Views.Grid.GridView
        grid.MainView = view
        grid.DataSource = dt
        ' Columns are picked by type name, so only Tutar gets the format and the string column Ad
        ' keeps none.
        OleHelper.setColumnDisplayFormat(view, "Decimal", "n3")
        Assert.Equal(DevExpress.Utils.FormatType.Numeric, view.Columns("Tutar").DisplayFormat.FormatType)
        Assert.Equal("n3", view.Columns("Tutar").DisplayFormat.FormatString)
        ' If(..., "") lets an unset format string, whether Nothing or empty, compare equal to "".
        Assert.Equal("", If(view.Columns("Ad").DisplayFormat.FormatString, ""))
    End Sub
End Class

Public Class KullaniciTests
    <Fact>
    Public Sub GirisYapKullaniciIndVerir()
        TestDb.Yeni()
        ' Login returns the user's IND as text and, as the next assertion checks, also stores it
        ' in OleHelper.UserIND.
        Assert.Equal("1", Kullanici.GirisYap("ADMIN", "1234"))
        Assert.Equal("1", OleHelper.UserIND)
    End Sub

    <Fact>
    Public Sub GirisYapYanlisSifreSifir()
        TestDb.Yeni()
        Assert.Equal("0", Kullanici.GirisYap("ADMIN", "9999"))
    End Sub

    <Fact>
    Public Sub GirisYapAcilamayanVeritabaniHata()
        ' TestDb.Yeni returns the database path; deleting the file makes opening fail, and the
        ' result is "0 - " followed by the error text.
        IO.File.Delete(TestDb.Yeni())
        Assert.StartsWith("0 - ", Kullanici.GirisYap("ADMIN", "1234"))
    End Sub

    <Fact>
    Public Sub GirisYapSorguHatasindanSonraCalisir()
        TestDb.Yeni()
        OleHelper.ExecSQL("DROP TABLE TBLUSERS")
        Assert.StartsWith("0 - ", Kullanici.GirisYap("ADMIN", "1234"))
        ' A new database after a failed query must allow a normal login, so the failure leaves no
        ' state that blocks later calls.
        TestDb.Yeni()
        Assert.Equal("1", Kullanici.GirisYap("ADMIN", "1234"))
    End Sub

    <Fact>
    Public Sub YetkiKontrolIkinciCagridaDaCalisir()
        TestDb.Yeni()
        Assert.Equal(1, Kullanici.YetkiKontrol(1).Rows.Count)
        ' A second identical call must give the same single row.
        Assert.Equal(1, Kullanici.YetkiKontrol(1).Rows.Count)
    End Sub
End Class

Public Class StokTests
    <Fact>
    Public Sub YeniStokKartVarsayilanBirimVeBarkodStandardi()
        TestDb.Yeni()
        Dim barkodlar = {"12345678", "1234567890123", "1234567890", "12345", ""}
        ' Paired with barkodlar by position: 8 digits gives Ean 8, 13 gives Ean 13, 10 gives UPC,
        ' 5 gives Code 128, and an empty barcode gives [Hiçbiri].
        Dim standartlar = {"Ean 8", "Ean 13", "UPC", "Code 128", "[Hiçbiri]"}
        For i = 0 To barkodlar.Length - 1
            Dim ind = Stok.YeniStokKart("0", "K" & i, "Ürün " & i, barkodlar(i))
            Assert.Equal("Ticari Mal", OleHelper.GetDataTable("SELECT IND, STOKTIPI FROM TBLSTOK").Select("IND = " & ind)(0)("STOKTIPI"))
            ' Single fails unless the new card got exactly one unit row.
            Dim birim = OleHelper.GetDataTable("SELECT * FROM TBLSTOKBIRIM").Select("STOKIND = " & ind).Single()
            Assert.Equal({"True", "ADET", "Ana Birim", barkodlar(i), standartlar(i)},
                         {birim("VARSAYILAN").ToString(), birim("BIRIMADI"), birim("FIYATADI"), birim("BARKOD"), birim("BARKODSTD")})
        Next
    End Sub

    <Fact>
    Public Sub YeniStokKartKullanilmisKodVeEksikAlanHata()
        TestDb.Yeni()
        Assert.StartsWith("0 - Stok Kodu Daha Önce", Stok.YeniStokKart("0", "STOK", "Başka"))
        Assert.StartsWith("0 - Lütfen Zorunlu", Stok.YeniStokKart("0", "YENI", ""))
        ' The seed card uses the code "STOK", and the count stays at its single row, so neither
        ' rejected call inserted anything.
        Assert.Equal(1, CInt(OleHelper.GetDataValue("SELECT COUNT(*) FROM TBLSTOK")))
    End Sub
End Class

Public Class CariTests
    <Fact>
    Public Sub YeniCariKartIlceYoksaSehir()
        TestDb.Yeni()
        ' With an empty district, the city is expected to be copied into ILCE.
        Dim ind = Cari.YeniCariKart("MÜŞTERİ", "120.34.0001", "DENEME LTD", "ANKARA", "")
        Dim kart = OleHelper.GetDataTable("SELECT IND, FIRMAUNVANI, SEHIR, ILCE, DURUM FROM TBLCARI").Select("IND = " & ind).Single()
        Assert.Equal({"DENEME LTD", "ANKARA", "ANKARA", "Aktif"}, {kart("FIRMAUNVANI"), kart("SEHIR"), kart("ILCE"), kart("DURUM")})
    End Sub

    <Fact>
    Public Sub YeniCariKartEksikAlanHata()
        TestDb.Yeni()
        Assert.StartsWith("0 - Lütfen Zorunlu", Cari.YeniCariKart("MÜŞTERİ", "", "DENEME LTD", "ANKARA", "ÇANKAYA"))
        Assert.Equal(1, CInt(OleHelper.GetDataValue("SELECT COUNT(*) FROM TBLCARI")))
    End Sub
End Class

Public Class BelgeTests
    <Fact>
    Public Sub BelgeSeriBilgileriSubedenOkur()
        TestDb.Yeni()
        Belge.BelgeSeriBilgileri("MERKEZ")
        Assert.Equal({"EFA", "EAR", "EIR"}, {Belge.efaturaBELGESERI, Belge.earsivBELGESERI, Belge.eirsaliyeBELGESERI})
        ' An unknown branch must reset all three series to empty rather than keep MERKEZ's values.
        Belge.BelgeSeriBilgileri("YOK")
        Assert.Equal({"", "", ""}, {Belge.efaturaBELGESERI, Belge.earsivBELGESERI, Belge.eirsaliyeBELGESERI})
    End Sub

    <Fact>
    Public Sub BelgeSeriBulKayittan()
        TestDb.Yeni()
        Using New Kayit("ILKDESK\BelgeAyarlari", "FATSERI", "F", "IRSSERI", "I", "FISSERI", "S", "SIPSERI", "P", "TEKSERI", "T")
            ' Both Giriş Fişi and Peşin Satış Faturası are expected to take the FISSERI value "S".
            Assert.Equal({"F", "I", "S", "P", "T", "S"},
                         {"Satış Faturası", "Alış İrsaliyesi", "Giriş Fişi", "Alınan Sipariş", "Verilen Teklif", "Peşin Satış Faturası"}.Select(Function(t) Belge.BELGESERIBUL(t, 1, "MERKEZ")))
        End Using
    End Sub

    <Fact>
    Public Sub BelgeSeriBulEFaturadaSubedenCariTipiyle()
        TestDb.Yeni()
        ' With e-invoicing switched on, sales documents take the branch series; cari 1 has no
        ' efaturaBELGETIPI yet, so a sales invoice gets the e-archive series EAR.
        OleHelper.ExecSQL("UPDATE TBLFIRMA SET EFATURA = 1")
        Using New Kayit("ILKDESK\BelgeAyarlari", "FATSERI", "F")
            Assert.Equal("EAR", Belge.BELGESERIBUL("Satış Faturası", 1, "MERKEZ"))
            Assert.Equal("EIR", Belge.BELGESERIBUL("Satış İrsaliyesi", 1, "MERKEZ"))
            ' A purchase invoice still reads FATSERI from the registry even with e-invoicing on.
            Assert.Equal("F", Belge.BELGESERIBUL("Alış Faturası", 1, "MERKEZ"))
            ' Marking the cari as EFATURA switches the same sales invoice to the e-invoice series
            ' EFA.
            OleHelper.ExecSQL("UPDATE TBLCARI SET efaturaBELGETIPI = 'EFATURA' WHERE IND = 1")
            Assert.Equal("EFA", Belge.BELGESERIBUL("Satış Faturası", 1, "MERKEZ"))
            ' A branch with no row gives no series, not an error text stored as one.
            Assert.Equal("", Belge.BELGESERIBUL("Satış Faturası", 1, "YOK"))
        End Using
    End Sub
End Class
