''' <summary>
''' Shared by the customer tests (issue 8): a fresh database per test, members by name (the forms'
''' controls are Friend), clicks, waiting on the forms' timers, and SQL with "?" parameters.
''' </summary>
Public MustInherit Class CariTestTemeli
    Implements IDisposable
    Protected Const BF = Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    Protected Const AYAR = "ILKDESK\BelgeAyarlari"
    Protected ReadOnly acik As New List(Of Form)
    Private ReadOnly eskiAyar As New Dictionary(Of String, Object)

    ' The voucher and transfer defaults come from HKCU\ILKDESK\BelgeAyarlari: each test starts from
    ' series CRB and currency TL alone, and the values found there are put back afterwards.
    Public Sub New()
        TestDb.Yeni()
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(AYAR)
            For Each ad In k.GetValueNames()
                eskiAyar(ad) = k.GetValue(ad)
                k.DeleteValue(ad)
            Next
            k.SetValue("CRBSERI", "CRB")
            k.SetValue("DEFPB", "TL")
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In acik
            f.Dispose()
        Next
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(AYAR)
            For Each ad In k.GetValueNames()
                k.DeleteValue(ad)
            Next
            For Each e In eskiAyar
                k.SetValue(e.Key, e.Value)
            Next
        End Using
    End Sub

    Protected Shared Function C(o As Object, ad As String) As Object
        Dim p = o.GetType().GetProperty(ad, BF)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(ad, BF).GetValue(o))
    End Function

    ''' <summary>Clicks a button or a menu item by name.</summary>
    Protected Shared Sub Tikla(f As Object, ad As String)
        Dim o = C(f, ad)
        If TypeOf o Is ToolStripItem Then CType(o, ToolStripItem).PerformClick() Else CType(o, Button).PerformClick()
    End Sub

    ''' <summary>Lets the message loop (and the forms' timers) run until kosul holds.</summary>
    Protected Shared Function Bekle(kosul As Func(Of Boolean), Optional ms As Integer = 3000) As Boolean
        Dim son = Date.Now.AddMilliseconds(ms)
        Do Until kosul() OrElse Date.Now > son
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return kosul()
    End Function

    ' A command of the library's OleDb stand-in (the test project also sees the framework's OleDb).
    Protected Shared Function Komut(sql As String, p() As Object) As Object
        Dim a = GetType(OleHelper).Assembly
        Dim k = Activator.CreateInstance(a.GetType("System.Data.OleDb.OleDbCommand"), sql, Activator.CreateInstance(a.GetType("System.Data.OleDb.OleDbConnection"), "File Name = " & OleHelper.UDLFile))
        For Each d In p
            k.Parameters.AddWithValue("?", d)
        Next
        Return k
    End Function

    Protected Shared Function Yaz(sql As String, ParamArray p() As Object) As Object
        Dim k = Komut(sql, p)
        k.Connection.Open()
        Try
            Return k.ExecuteScalar()
        Finally
            k.Connection.Close()
        End Try
    End Function

    ' The rows as "a|b / c|d".
    Protected Shared Function Satir(sql As String, ParamArray p() As Object) As String
        Dim dt As New DataTable
        Activator.CreateInstance(GetType(OleHelper).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"), Komut(sql, p)).Fill(dt)
        Return String.Join(" / ", dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
    End Function

    ' A combo's items as "a,b".
    Protected Shared Function Liste(combo As Object) As String
        Return String.Join(",", CType(combo.Properties.Items, IEnumerable).Cast(Of Object))
    End Function

    ' The first failure inside a window's action; the window is closed so the test goes on and fails.
    Protected hata As Exception

    Protected Sub Ac(Of T As Form)(iz As FormIzleyici, islem As Action(Of T))
        iz.Ac(Of T)(Sub(f)
                        Try
                            islem(f)
                        Catch ex As Exception
                            If hata Is Nothing Then hata = ex
                            f.Close()
                        End Try
                    End Sub)
    End Sub

    ' Runs islem after the current message (so a window it opens is answered by the FormIzleyici timer,
    ' which does not tick inside its own handler), with Ac's failure handling.
    Protected Sub Sonra(f As Form, islem As Action)
        f.BeginInvoke(New MethodInvoker(Sub()
                                            Try
                                                islem()
                                            Catch ex As Exception
                                                If hata Is Nothing Then hata = ex
                                                f.Close()
                                            End Try
                                        End Sub))
    End Sub

    Protected Sub HataVarsa()
        If hata IsNot Nothing Then Throw New Exception("Pencerede hata", hata)
    End Sub

    ' Presses a ButtonEdit's button.
    Protected Shared Sub Dugme(edit As Object)
        edit.GetType().GetMethod("OnButtonPressed", BF).Invoke(edit, Nothing)
    End Sub

    ' Focuses the grid row whose IND is ind.
    Protected Shared Sub Odakla(gw As DevExpress.XtraGrid.Views.Grid.GridView, ind As Integer)
        gw.FocusedRowHandle = Enumerable.Range(0, gw.DataRowCount).First(Function(i) CInt(gw.GetRowCellValue(i, "IND")) = ind)
    End Sub

    ' A customer card as the card form writes one; returns its IND.
    Protected Shared Function YeniCari(unvan As String, Optional tip As String = "MÜŞTERİ", Optional pb As String = "TL") As Integer
        Return CInt(Yaz("INSERT INTO TBLCARI (ULKE,FIRMATIPI,FIRMAKODU,FIRMAUNVANI,YETKILI,FATURAADRESI,SEVKADRESI,VERGIDAIRESI,VERGINO,TSN,MERSISNO,TELEFON1,TELEFON2,GSM,FAKS,EPOSTA,WEBSITE,SEHIR,ILCE,ACIKLAMA,PARABIRIMI,PERSONEL,OK1,OK2,OK3,SERMAYE,ACIKHESAPLIMITI,TEMINATLIHESAPLIMITI,OPSIYON,ISK1,ISK2,ISK3,GECIKMEFAIZI,UYAR,IZINVERME,DURUM,efaturaTESLIMTIPI,efaturaBELGETIPI,efaturaALIAS) " &
                        "VALUES ('TÜRKİYE',?,?,?,'','','','BİREYSEL','','','','','','','','','','ANKARA','ÇANKAYA','',?,'','','','',0,0,0,0,0,0,0,0,'False','False','Aktif','ELEKTRONIK','EARSIVFATURA',''); SELECT SCOPE_IDENTITY()",
                        tip, "K" & unvan.Length & Guid.NewGuid().ToString("N").Substring(0, 6), unvan, pb))
    End Function

    ''' <summary>The picker as the host opens it: ShowList(type), then shown.</summary>
    Protected Function Secici(tip As String) As IF_frmCariKartAra
        Dim f As New IF_frmCariKartAra
        acik.Add(f)
        f.ShowList(tip)
        f.Show()
        Application.DoEvents()
        Return f
    End Function
End Class

Public Class CariKartTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub YeniKartSecicidenKodUretilipKaydedilir()
        Dim ara = Secici("Belge Kopyala")
        Dim gw As DevExpress.XtraGrid.Views.Grid.GridView = C(ara, "CARIKARTARAGW")
        Assert.Equal(1, gw.RowCount)
        Dim gorulen As String = Nothing
        Using iz As New FormIzleyici
            Ac(Of IF_frmCariKart)(iz, Sub(k)
                                         gorulen = C(k, "TXT_CARITIPI").Text & " " & C(k, "TXT_PARABIRIMI").Text
                                         C(k, "TXT_SEHIR").Text = "İSTANBUL"
                                         gorulen &= " " & Liste(C(k, "TXT_ILCE")) & " " & C(k, "TXT_ILCE").Text
                                         C(k, "TXT_ILCE").Text = "KADIKÖY"
                                         Tikla(k, "BTN_FIRMAKODUURET")
                                         Bekle(Function() C(k, "TXT_FIRMAKODU").Text <> "")
                                         C(k, "TXT_FIRMAUNVANI").Text = "DENEME LTD"
                                         Bekle(Function() C(k, "BTN_KAYDET").Enabled)
                                         Tikla(k, "BTN_KAYDET")
                                     End Sub)
            Tikla(ara, "SimpleButton1")
        End Using
        HataVarsa()
        Assert.Equal("MÜŞTERİ TL İSTANBUL,KADIKÖY İSTANBUL", gorulen)
        Assert.Equal("MÜŞTERİ|120.3402.0001|DENEME LTD|İSTANBUL|KADIKÖY|BİREYSEL|TL|Aktif", Satir("SELECT FIRMATIPI, FIRMAKODU, FIRMAUNVANI, SEHIR, ILCE, VERGIDAIRESI, PARABIRIMI, DURUM FROM TBLCARI WHERE IND > 1"))
        Assert.Equal("MÜŞTERİ|İSTANBUL|KADIKÖY|120|34|02|0001", Satir("SELECT FIRMATIPI, SEHIRADI, ILCEADI, FIRMATIPIKODU, SEHIRKODU, ILCEKODU, SONSERINO FROM TBLCARIKARTSERISI"))
        Assert.Equal(2, gw.RowCount)
    End Sub
End Class

Public Class CariBordroTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub YeniGirisBordrosuNakitSatir()
        Dim cari = YeniCari("ALICI A.Ş.")
        Dim gorulen As String = Nothing
        Using iz As New FormIzleyici
            Ac(Of IF_frmCariBordro)(iz, Sub(b)
                                            gorulen = b.Text & " " & C(b, "txtBelgeSeri").Text & C(b, "txtBelgeNo").Text & " " & C(b, "txtCariAdi").Text
                                            C(b, "txtSube").Text = "MERKEZ"
                                            gorulen &= " " & C(b, "txtKasa").Text
                                            Sonra(b, Sub()
                                                         Tikla(b, "YeniSatırEkleToolStripMenuItem")
                                                         gorulen &= " " & CType(C(b, "FATURAGRIDVIEW"), DevExpress.XtraGrid.Views.Grid.GridView).DataRowCount & " " & C(b, "txtAnaToplam").Text
                                                         b.Close()
                                                     End Sub)
                                        End Sub)
            Ac(Of IF_BordroHareketEkle)(iz, Sub(h)
                                                C(h, "txtIslemTipi").Text = "Nakit"
                                                C(h, "txtTutar").Text = "150,00"
                                                Tikla(h, "SimpleButton1")
                                            End Sub)
            Belge.ShowBelge("Cari Giriş Bordrosu", 0, cari)
        End Using
        HataVarsa()
        Assert.Equal("Cari Giriş Bordrosu CRB" & Date.Now.Year & "00000001 ALICI A.Ş. MERKEZ 1 150,00", gorulen)
    End Sub
End Class

Public Class CariVirmanTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub SecicidenYeniVirmanHedefGeriVerilirKaydedilir()
        Dim kaynak = YeniCari("KAYNAK"), hedef = YeniCari("HEDEF")
        Dim ara = Secici("Cari Virman Çıkış Carisi")
        Odakla(C(ara, "CARIKARTARAGW"), kaynak)
        Dim gorulen As String = Nothing
        Using iz As New FormIzleyici
            Ac(Of IF_frmCariVirman)(iz, Sub(v)
                                            gorulen = Liste(C(v, "txtParaBirimi")) & " " & C(v, "txtParaBirimi").Text & " " & C(v, "txtBelgeTarihi").Text & " " & C(v, "txtBelgeSeri").Text & C(v, "txtBelgeNo").Text & " " & C(v, "txtCikisCariAdi").Text
                                            Sonra(v, Sub()
                                                         Dugme(C(v, "txtGirisCariKodu"))
                                                         gorulen &= " " & C(v, "txtGirisCariAdi").Text & " " & Application.OpenForms.OfType(Of IF_frmCariVirman).Count()
                                                         C(v, "txtNakitTutar").Text = "250,00"
                                                         Tikla(v, "BelgeKaydetToolStripMenuItem")
                                                     End Sub)
                                        End Sub)
            Ac(Of IF_frmCariKartAra)(iz, Sub(p)
                                             If Not TypeOf p.Owner Is IF_frmCariVirman Then Return
                                             Odakla(C(p, "CARIKARTARAGW"), hedef)
                                             Tikla(p, "btnTamam")
                                         End Sub)
            Tikla(ara, "btnTamam")
        End Using
        HataVarsa()
        Assert.Equal("TL,USD,EUR TL " & Date.Now.ToString("dd.MM.yyyy") & " VRM" & Date.Now.Year & "00000001 KAYNAK HEDEF 1", gorulen)
        Assert.False(ara.Visible)
        Assert.Equal("Cari Virman|VRM" & Date.Now.Year & "00000001|250|" & hedef & "|HEDEF|" & kaynak & "|KAYNAK", Satir("SELECT BELGETIPI, BELGENO, TUTAR, GIRIS_CARIIND, GIRIS_CARIADI, CIKIS_CARIIND, CIKIS_CARIADI FROM TBLCARIVIRMANHAREKET"))
        Assert.Equal(kaynak & "|0|250 / " & hedef & "|250|0", Satir("SELECT CARIIND, BORC, ALACAK FROM TBLCARIHAREKETLERI WHERE BELGETIPI = 'Cari Virman' ORDER BY IND"))
    End Sub
End Class
