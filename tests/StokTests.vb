''' <summary>
''' The stock card jobs (issue 6), each through the form as the host opens it. Every test gets a fresh
''' database and the HKCU\ILKDESK\StokAyar defaults the card reads (restored afterwards).
''' </summary>
Public Class StokKartTests
    Implements IDisposable
    Private Const BF = Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Private ReadOnly ayar As New Dictionary(Of String, Object)
    Private ReadOnly acik As New List(Of Form)

    Public Sub New()
        AddHandler Application.ThreadException, Sub(s, e) Console.WriteLine("TE: " & e.Exception.ToString()) 'DEBUG
        TestDb.Yeni()
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ILKDESK\StokAyar")
            For Each d In {"BIRIM=KG", "SF1PB=USD", "SF2PB=TL", "SF3PB=EUR", "ALISKDVORANI=8", "SATISKDVORANI=18", "KDVDAHIL=True", "FIYATADI=Toptan"}
                Dim p = d.Split("="c)
                ayar(p(0)) = k.GetValue(p(0))
                k.SetValue(p(0), p(1))
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In acik
            f.Dispose()
        Next
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ILKDESK\StokAyar")
            For Each e In ayar
                If e.Value Is Nothing Then k.DeleteValue(e.Key, False) Else k.SetValue(e.Key, e.Value)
            Next
        End Using
    End Sub

    ' ---- helpers: members by name (the forms' controls and handlers are Friend or Private) ----
    Private Shared Function C(o As Object, ad As String) As Object
        Dim p = o.GetType().GetProperty(ad, BF)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(ad, BF).GetValue(o))
    End Function

    ''' <summary>Runs a Sub by name; a handler gets (Nothing, EventArgs.Empty) unless arguments are given.</summary>
    Private Shared Sub Cagir(o As Object, ad As String, ParamArray a() As Object)
        Dim m = o.GetType().GetMethod(ad, BF)
        m.Invoke(o, If(a.Length = 0 AndAlso m.GetParameters().Length = 2, New Object() {Nothing, EventArgs.Empty}, a))
    End Sub

    Private Shared Sub Bekle(ms As Integer)
        Dim t = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < t
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Shared Function V(sql As String) As Object
        Return OleHelper.GetDataValue(sql)
    End Function

    ''' <summary>The stock card as the host opens it: IND, ESKIBILGILERIGETIR, then shown.</summary>
    Private Function Kart(ind As String) As IF_frmStokKarti
        Dim f As New IF_frmStokKarti
        acik.Add(f)
        f.IND.Text = ind
        f.ESKIBILGILERIGETIR()
        f.Show()
        Bekle(150)
        Return f
    End Function

    ''' <summary>Card IND 2 "Elma" (code 1000000001) with its default unit and a MUADIL row, as saved by the card.</summary>
    Private Shared Sub OrnekKart()
        OleHelper.ExecSQL("INSERT INTO TBLSTOK (IND, STOKTIPI, STOKKODU, MALINCINSI, URUNALTBASLIK, MARKA, ETICARETURUNU, ET_N11, DURUM) VALUES (2, 'Ticari Mal', '1000000001', 'Elma', 'Kırmızı', 'Bahçe', 'True', 'True', 'Aktif')")
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, ALISFIYATI, ALISFIYATIPB, ALISKDV, SATISKDV, KDVDAHIL, SATISFIYATI1, SATISFIYATI1PB, SATISFIYATI2PB, SATISFIYATI3PB, BARKODSTD, BARKOD, EN, BOY, YUKSEKLIK, ALAN, HACIM, MALIYET) " &
                          "VALUES (2, 'Ana Birim', 'True', 'KG', 1, 10, 'TL', 8, 18, 'True', 15.5, 'TL', 'TL', 'TL', 'Ean 13', '8690000000018', 30, 20, 10, 2, 0.01, 9)")
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, BARKOD) VALUES (2, 'MUADIL', 'False', 'KG', 1, '2000000000008')")
    End Sub

    ' ---- 1. stock card ----
    <Fact>
    Public Sub YeniKartListelerVarsayilanlarVeKayit()
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            Assert.Equal(8, f.TXT_STOKTIPI.Properties.Items.Count)
            Assert.Equal("Ticari Mal", f.TXT_STOKTIPI.Text)
            Assert.True(C(f, "TXT_KDVDEPARTMANI").Properties.Items.Contains("%18 - Genel"))
            Assert.Equal("KG USD 8 18 True", String.Join(" ", f.TXT_BIRIMADI.Text, f.TXT_SATISFIYATI1PB.Text, f.TXT_ALISKDVORANI.Text, f.TXT_SATISKDVORANI.Text, f.TXT_KDVDAHIL.Checked))
            Cagir(f, "btnStokKoduUret_Click")
            Assert.Equal("1000000001", f.TXT_STOKKODU.Text)
            f.TXT_MALINCINSI.Text = "Armut"
            f.TXT_ALISFIYATI.Text = "12,5"
            Bekle(300)
            f.BTN_KAYDET.PerformClick()
            Assert.Empty(iz.Mesajlar)
            Assert.Equal(DialogResult.OK, f.DialogResult)
            Assert.Equal("2", f.IND.Text)
            Assert.Equal("Armut", V("SELECT MALINCINSI FROM TBLSTOK WHERE IND = 2 AND STOKKODU = '1000000001'"))
            Assert.Equal("Ana Birim KG 12,5 True", String.Join(" ", V("SELECT FIYATADI FROM TBLSTOKBIRIM WHERE STOKIND = 2"), V("SELECT BIRIMADI FROM TBLSTOKBIRIM WHERE STOKIND = 2"),
                                                      V("SELECT ALISFIYATI FROM TBLSTOKBIRIM WHERE STOKIND = 2"), V("SELECT VARSAYILAN FROM TBLSTOKBIRIM WHERE STOKIND = 2")))
        End Using
    End Sub
    <Fact>
    Public Sub MevcutKartYuklenirVeGeriKaydedilir()
        OrnekKart()
        Using iz As New FormIzleyici
            Dim f = Kart("2")
            Assert.Equal("1000000001 - Stok Kart Düzenle", f.Text)
            Assert.Equal("Elma Kırmızı Bahçe KG 15,5 8690000000018 2 0,01", String.Join(" ", f.TXT_MALINCINSI.Text, C(f, "TXT_URUNALTBASLIK").Text, C(f, "TXT_MARKA").Text,
                                                      f.TXT_BIRIMADI.Text, f.TXT_SATISFIYATI1.Text, f.TXT_BARKOD.Text, C(f, "TXT_ALAN").Text, C(f, "TXT_HACIM").Text))
            Assert.True(C(f, "txtETicaretUrunu").Checked AndAlso C(f, "txtN11Urunu").Checked)
            Assert.Equal(1, C(f, "MUADILBARKODGW").RowCount)
            f.TXT_ALISFIYATI.Text = "11"
            f.TXT_SATISFIYATI1.Text = "16,25"
            f.TXT_EN.Text = "40"
            f.BTN_KAYDET.PerformClick()
            Assert.Equal(DialogResult.OK, f.DialogResult)
        End Using
        Assert.Equal("Kırmızı Bahçe True True", String.Join(" ", V("SELECT URUNALTBASLIK FROM TBLSTOK WHERE IND = 2"), V("SELECT MARKA FROM TBLSTOK WHERE IND = 2"),
                                                      V("SELECT ETICARETURUNU FROM TBLSTOK WHERE IND = 2"), V("SELECT ET_N11 FROM TBLSTOK WHERE IND = 2")))
        ' The default unit and the MUADIL row both carry the new prices and sizes; the MUADIL row keeps its barcode.
        Dim t = OleHelper.GetDataTable("SELECT FIYATADI, ALISFIYATI, SATISFIYATI1, EN, ALAN, BARKOD FROM TBLSTOKBIRIM WHERE STOKIND = 2 ORDER BY IND")
        Assert.Equal({"Ana Birim 11 16,25 40 2,67 8690000000018", "MUADIL 11 16,25 40 2,67 2000000000008"},
                     t.Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub KodBaskaKarttaysaReddedilirKodUretimiArtar()
        OrnekKart()
        Using iz As New FormIzleyici
            Dim f = Kart("0")
            Cagir(f, "btnStokKoduUret_Click")
            Assert.Equal("1000000002", f.TXT_STOKKODU.Text)
            f.TXT_STOKKODU.Text = "1000000001"
            f.TXT_MALINCINSI.Text = "Armut"
            Cagir(f, "BTN_KAYDET_Click")
            Assert.Equal({"Stok Kodu Daha Önce Kullanılmış! Farklı Bir Stok Kodu ile Yeniden Deneyin."}, iz.Mesajlar)
            Assert.True(f.Visible)
            ' Another type's prefix starts its own series.
            f.TXT_STOKTIPI.Text = "Hizmet"
            Cagir(f, "btnStokKoduUret_Click")
            Assert.Equal("2000000001", f.TXT_STOKKODU.Text)
        End Using
        Assert.Equal(2L, V("SELECT COUNT(*) FROM TBLSTOK"))
    End Sub

    <Fact>
    Public Sub Ind1ReddedilirIptalKapatir()
        Using iz As New FormIzleyici
            Dim f As New IF_frmStokKarti
            f.IND.Text = "1"
            f.ESKIBILGILERIGETIR()
            Assert.Equal({"STOK Stok Kartı Düzenlenemez!"}, iz.Mesajlar)
            ' The card is gone before the host's ShowDialog, which then throws into the host's empty Catch.
            Assert.Throws(Of ObjectDisposedException)(Function() f.ShowDialog())
            ' FormClosing keeps the card open while KAPATMA is "EVET"; İptal sets it back and closes.
            Dim g = Kart("0")
            g.GetType().GetField("KAPATMA", BF).SetValue(g, "EVET")
            g.Close()
            Assert.True(g.Visible)
            Cagir(g, "BTN_IPTAL_Click")
            Assert.False(g.Visible)
        End Using
    End Sub
End Class
