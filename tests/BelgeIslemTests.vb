''' <summary>
''' The document jobs, each run as the library's callers run them: Belge.ShowBelge opens
''' IF_frmStokBelge modally and the test acts on it through FormIzleyici. Every test gets a fresh
''' database, the HKCU\ILKDESK\BelgeAyarlari values the documents read (restored afterwards) and a
''' working folder with the View, Design and Plugins folders the documents reach by relative paths.
''' </summary>
Public Class BelgeIslemTests
    Implements IDisposable
    Private ReadOnly eskiAyar As New List(Of Tuple(Of String, Object))
    Private ReadOnly eskiKlasor As String = Environment.CurrentDirectory
    Private ReadOnly klasor As String = IO.Path.Combine(TestDb.Klasor, "belge" & Guid.NewGuid().ToString("N"))
    Private ReadOnly yil As String = Date.Now.ToString("yyyy")

    Public Sub New()
        hatalar.Clear()
        TestDb.Yeni()
        Ayarla("FATSERI=SF", "IRSSERI=IR", "FISSERI=FS", "SIPSERI=SP", "TEKSERI=TK", "DEFPB=TL", "DEFSUBE=MERKEZ", "DEFISLEMTIPI=Toptan", "ALISKARZARARDIZAYN=", "SATISKARZARARDIZAYN=")
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ILKDESK\Tools").Close() ' as the host does
        For Each k In {"View/Layout", "View/Import", "Design/satisfaturasi", "Plugins/satisfaturasi"}
            IO.Directory.CreateDirectory(IO.Path.Combine(klasor, k))
        Next
        Environment.CurrentDirectory = klasor
        ' Two cards: "Elma" (one unit, barcode 8690000000012) and "Armut" (a unit and a box of 12).
        OleHelper.ExecSQL("INSERT INTO TBLCARI (IND, FIRMAKODU, FIRMAUNVANI, ISK1, ISK2, ISK3, DURUM) VALUES (2, '120.01', 'ALICI AŞ', 10, 5, 0, 'Aktif')")
        OleHelper.ExecSQL("INSERT INTO TBLSTOK (IND, STOKTIPI, STOKKODU, MALINCINSI, DURUM) VALUES (2, 'Ticari Mal', 'ELM', 'Elma', 'Aktif')")
        OleHelper.ExecSQL("INSERT INTO TBLSTOK (IND, STOKTIPI, STOKKODU, MALINCINSI, DURUM) VALUES (3, 'Ticari Mal', 'ARM', 'Armut', 'Aktif')")
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (IND, STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, ALISFIYATI, ALISKDV, SATISKDV, KDVDAHIL, SATISFIYATI1, SATISFIYATI2, SATISFIYATI3, BARKOD, MALIYET) " &
                          "VALUES (2, 2, 'Ana Birim', 'True', 'KG', 1, 8, 18, 18, 'False', 10, 11, 12, '8690000000012', 7)")
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (IND, STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, ALISFIYATI, ALISKDV, SATISKDV, KDVDAHIL, SATISFIYATI1, SATISFIYATI2, SATISFIYATI3, BARKOD, MALIYET) " &
                          "VALUES (3, 3, 'Ana Birim', 'True', 'ADET', 1, 4, 8, 8, 'False', 5, 6, 7, '8690000000029', 3)")
        OleHelper.ExecSQL("INSERT INTO TBLSTOKBIRIM (IND, STOKIND, FIYATADI, VARSAYILAN, BIRIMADI, CARPAN, ALISFIYATI, ALISKDV, SATISKDV, KDVDAHIL, SATISFIYATI1, SATISFIYATI2, SATISFIYATI3, BARKOD, MALIYET) " &
                          "VALUES (4, 3, 'Koli', 'False', 'KOLI', 12, 48, 8, 8, 'False', 60, 66, 72, '8690000000036', 36)")
    End Sub

    Private Sub Ayarla(ParamArray adDeger() As String)
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ILKDESK\BelgeAyarlari")
            For Each d In adDeger
                Dim p = d.Split("="c)
                If Not eskiAyar.Any(Function(e) e.Item1 = p(0)) Then eskiAyar.Add(Tuple.Create(p(0), k.GetValue(p(0))))
                k.SetValue(p(0), p(1))
            Next
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ILKDESK\BelgeAyarlari")
            For Each e In eskiAyar
                If e.Item2 Is Nothing Then k.DeleteValue(e.Item1, False) Else k.SetValue(e.Item1, e.Item2)
            Next
        End Using
        Environment.CurrentDirectory = eskiKlasor
    End Sub

    ' ---- helpers ----
    ''' <summary>The Text of the named controls (the forms' controls are Friend), joined by spaces.</summary>
    Private Shared Function X(f As Object, ParamArray adlar() As String) As String
        Return String.Join(" ", adlar.Select(Function(a) CStr(C(f, a).Text)))
    End Function

    Private Shared Function V(sql As String) As Object
        Return OleHelper.GetDataValue(sql)
    End Function

    ''' <summary>The rows of a query, each as its values joined by spaces.</summary>
    Private Shared Function S(sql As String) As String()
        Return OleHelper.GetDataTable(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
    End Function

    ''' <summary>Failures inside the actions on modal forms; the form is closed and the test fails at the end.</summary>
    Private Shared ReadOnly hatalar As New List(Of String)

    ''' <summary>FormIzleyici.Ac, run after the watcher's tick so that the dialogs the action opens are answered too.</summary>
    Private Shared Sub Ac(Of T As Form)(iz As FormIzleyici, islem As Action(Of T))
        iz.Ac(Of T)(Sub(f) f.BeginInvoke(New MethodInvoker(Sub()
                                                                Try
                                                                    islem(f)
                                                                Catch ex As Exception
                                                                    hatalar.Add(GetType(T).Name & ": " & ex.Message)
                                                                    If f.Visible Then f.Close()
                                                                End Try
                                                            End Sub)))
    End Sub

    ''' <summary>Runs the action from the message loop once the condition holds (not nested inside the dialog that is being waited for).</summary>
    Private Shared Sub Sonra(kosul As Func(Of Boolean), islem As Action)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Not kosul() Then Return
                               t.Stop()
                               Try
                                   islem()
                               Catch ex As Exception
                                   hatalar.Add(ex.Message)
                               End Try
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Answers the next file dialog (Mono's own Open/Save window): types the path, presses Open/Save.</summary>
    Private Shared Sub DosyaSec(yol As String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Visible AndAlso x.GetType().FullName = "System.Windows.Forms.CommonDialog+DialogForm")
                               If d Is Nothing Then Return
                               t.Stop()
                               d.Controls.OfType(Of ComboBox).First(Function(k) k.DropDownStyle <> ComboBoxStyle.DropDownList).Text = yol
                               d.Controls.OfType(Of Button).First(Function(b) b.Text = "Open" OrElse b.Text = "Save").PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Opens a document as the host does (Belge.ShowBelge) and runs the action on it; the action closes it.</summary>
    Private Shared Sub Belgede(iz As FormIzleyici, tip As String, ind As Integer, cari As Integer, islem As Action(Of IF_frmStokBelge))
        Ac(Of IF_frmStokBelge)(iz, Sub(f)
                                       Bekle(100)
                                       islem(f)
                                       If f.Visible Then f.Close()
                                   End Sub)
        Belge.ShowBelge(tip, ind, cari)
        Assert.True(hatalar.Count = 0, String.Join(vbLf, hatalar))
    End Sub

    ''' <summary>A document with the given lines (stock unit IND, quantity, price) made through Belge.StokBelgeOlustur,
    ''' as the copy and conversion jobs make them; the new document opens and closes by itself.</summary>
    Private Shared Function Olustur(tip As String, cari As Integer, ParamArray satirlar() As Decimal) As Integer
        Dim list As New List(Of Model_StokBelgeHareket)
        For i = 0 To satirlar.Length - 1 Step 3
            Dim b = S("SELECT STOKIND, BIRIMADI, SATISKDV FROM TBLSTOKBIRIM WHERE IND = " & satirlar(i))(0).Split(" "c)
            list.Add(New Model_StokBelgeHareket With {.STOKIND = CInt(b(0)), .BIRIMIND = CInt(satirlar(i)), .BIRIM = b(1), .KDV = CDec(b(2)), .MIKTAR = satirlar(i + 1), .BIRIMFIYAT = satirlar(i + 2), .BIRIMMIKTAR = 1,
                     .STOKKODU = V("SELECT STOKKODU FROM TBLSTOK WHERE IND = " & b(0)).ToString(), .MALINCINSI = V("SELECT MALINCINSI FROM TBLSTOK WHERE IND = " & b(0)).ToString()})
        Next
        Return Belge.StokBelgeOlustur(list, tip, Date.Today, cari, "", "MERKEZ", False)
    End Function

    ''' <summary>Types text into a line cell of the focused column and presses Enter, which searches the stock by that column.</summary>
    Private Shared Sub StokAra(f As IF_frmStokBelge, alan As String, metin As String)
        Dim gw = C(f, "FATURAGRIDVIEW")
        gw.FocusedColumn = gw.Columns(alan)
        gw.ShowEditor()
        gw.EditingValue = metin
        Cagir(f, "btnStokSec_KeyDown", Nothing, New KeyEventArgs(Keys.Enter))
    End Sub

    ' ---- new and existing documents, closing them ----
    <Fact>
    Public Sub YeniBelgeListelerCariSeriVeBaslik()
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f)
                Assert.Equal("Satış Faturası", f.Text)
                Assert.Equal("120.01 ALICI AŞ 10 5 0", X(f, "txtCariKodu", "txtCariAdi", "CARIISK1", "CARIISK2", "CARIISK3"))
                Assert.True(C(f, "txtSube").Properties.Items.Contains("MERKEZ") AndAlso C(f, "txtParaBirimi").Properties.Items.Count > 0)
                Assert.Equal("SF " & yil & "000000001 MERKEZ TL Toptan", X(f, "txtBelgeSeri", "txtBelgeNo", "txtSube", "txtParaBirimi", "txtIslemTipi"))
                Assert.Equal({X(f, "IND") & " Satış Faturası Normal SF " & yil & "000000001 2 120.01 MERKEZ"},
                             S("SELECT IND, FATURATIPI, EVRAKTIPI, BELGESERI, BELGESERINO, CARIIND, CARIKODU, SUBE FROM TBLFATBASLIK"))
                Assert.Equal({"2 Satış Faturası SF" & yil & "000000001"}, S("SELECT CARIIND, BELGETIPI, BELGENO FROM TBLCARIHAREKETLERI WHERE BELGEIND = " & X(f, "IND")))
            End Sub)
        End Using
        ' Closed without lines, the document and its ledger row are gone.
        Assert.Equal(0L, V("SELECT COUNT(*) FROM TBLFATBASLIK"))
        Assert.Equal(0L, V("SELECT COUNT(*) FROM TBLCARIHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub PesinBelgeBaslikTablosunaYazilir()
        Using iz As New FormIzleyici
            Belgede(iz, "Peşin Satış Faturası", 0, 1, Sub(f)
                Assert.Equal("Peşin Satış Faturası", f.Text)
                Assert.Equal({"Peşin Satış Faturası FS"}, S("SELECT FATURATIPI, BELGESERI FROM TBLPESFATBASLIK WHERE IND = " & X(f, "IND")))
            End Sub)
            Assert.Empty(iz.Mesajlar)
        End Using
    End Sub

    <Fact>
    Public Sub IadeBelgesiKapanistaCariVeStokHareketiAlir()
        Dim ind As Integer
        Using iz As New FormIzleyici
            ' Opened as the host does: the customer picker for the İade type, a card chosen, Tamam; a line added.
            Ac(Of IF_frmStokBelge)(iz, Sub(f)
                                           Bekle(100)
                                           StokAra(f, "BARKOD", "8690000000012")
                                           ind = CInt(X(f, "IND"))
                                           f.Close()
                                       End Sub)
            Ac(Of IF_frmCariKartAra)(iz, Sub(k)
                                             Dim gw = C(k, "CARIKARTARAGW")
                                             gw.FocusedRowHandle = Enumerable.Range(0, gw.RowCount).First(Function(i) gw.GetRowCellValue(i, "IND").ToString() = "2")
                                             C(k, "btnTamam").PerformClick()
                                         End Sub)
            Dim secici As New IF_frmCariKartAra
            secici.ShowList("Satış Faturası (İade)")
            secici.ShowDialog()
            Assert.Empty(iz.Mesajlar)
        End Using
        Assert.True(hatalar.Count = 0, String.Join(vbLf, hatalar))
        Assert.Equal({"Satış Faturası (İade) İade"}, S("SELECT FATURATIPI, EVRAKTIPI FROM TBLFATBASLIK WHERE IND = " & ind))
        ' A sales return credits the customer (at the purchase price, 8 + 18 % KDV) and brings the stock in.
        Assert.Equal({"0 9,44"}, S("SELECT BORC, ALACAK FROM TBLCARIHAREKETLERI WHERE BELGETIPI = 'Satış Faturası (İade)' AND BELGEIND = " & ind))
        Assert.Equal({"2 1 0"}, S("SELECT STOKIND, GIREN, CIKAN FROM TBLSTOKHAREKETLERI WHERE BELGETIPI = 'Satış Faturası (İade)' AND BELGEIND = " & ind))
    End Sub

    <Fact>
    Public Sub EFaturaSerileriSubedenCariyeGore()
        OleHelper.ExecSQL("UPDATE TBLFIRMA SET EFATURA = 'True'")
        OleHelper.ExecSQL("UPDATE TBLCARI SET efaturaBELGETIPI = 'TEMELFATURA' WHERE IND = 2")
        Dim seri As New List(Of String)
        Using iz As New FormIzleyici
            ' An e-invoice customer takes the branch's e-invoice series, any other the e-archive one; the
            ' number comes on close.
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f) seri.Add(X(f, "txtBelgeSeri", "txtBelgeNo")))
            Belgede(iz, "Satış Faturası", 0, 1, Sub(f) seri.Add(X(f, "txtBelgeSeri", "txtBelgeNo")))
            ' A purchase keeps the registry series.
            Belgede(iz, "Alış Faturası", 0, 2, Sub(f) seri.Add(X(f, "txtBelgeSeri")))
            Assert.Empty(iz.Mesajlar)
        End Using
        Assert.Equal({"EFA ", "EAR ", "SF"}, seri)
        ' A waybill made without a number gets the e-waybill series and the first number on close.
        Dim irs = Olustur("Satış İrsaliyesi", 2, 2, 1, 10)
        Assert.Equal({"EIR " & yil & "000000001"}, S("SELECT BELGESERI, BELGESERINO FROM TBLIRSBASLIK WHERE IND = " & irs))
    End Sub

    ' ---- lines ----
    <Fact>
    Public Sub SatirlarStokAramasiylaEklenir()
        Using iz As New FormIzleyici(DialogResult.No)
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f)
                Dim gw = C(f, "FATURAGRIDVIEW")
                ' Typed into a cell, Enter searches the focused column: one barcode hit is added at once.
                StokAra(f, "BARKOD", "8690000000012")
                ' Two units match "arm": the box is checked and added with Tamam.
                Ac(Of IF_frmFaturaStokAra)(iz, Sub(x)
                                                   Dim sw = C(x, "STOKARAGRIDVIEW")
                                                   Assert.Equal(2, CInt(sw.RowCount))
                                                   sw.FocusedRowHandle = If(sw.GetRowCellValue(0, "BIRIMADI") = "KOLI", 0, 1)
                                                   C(x, "BTN_TAMAM").PerformClick()
                                               End Sub)
                StokAra(f, "MALINCINSI", "arm")
                ' No hit offers a new card (answered No); the list stays empty.
                Ac(Of IF_frmFaturaStokAra)(iz, Sub(x)
                                                   Assert.Equal(0, CInt(C(x, "STOKARAGRIDVIEW").RowCount))
                                                   x.Close()
                                               End Sub)
                StokAra(f, "STOKKODU", "YOK")
                Assert.Equal({"YOK Stoğu Bulunamadı! Yeni Stok Kartı Açılsın mı ?"}, iz.Mesajlar)
                Assert.Equal(2, CInt(gw.DataRowCount))
                ' Lines carry the sale price and the customer's discounts; stock leaves in base units.
                Assert.Equal({"2 2 KG 1 10 10 10 5 0", "3 4 KOLI 1 60 60 10 5 0"},
                             S("SELECT STOKIND, BIRIMIND, BIRIM, MIKTAR, BIRIMFIYAT, TUTAR, ISK1, ISK2, ISK3 FROM TBLFATHAREKET WHERE BELGEIND = " & X(f, "IND") & " ORDER BY IND"))
                Assert.Equal({"2 2 0 1 Satış Faturası", "2 3 0 12 Satış Faturası"},
                             S("SELECT CARIIND, STOKIND, GIREN, CIKAN, BELGETIPI FROM TBLSTOKHAREKETLERI WHERE BELGEIND = " & X(f, "IND") & " ORDER BY IND"))
            End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub InsertTusuylaEklenenSatirBuBelgeye()
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f)
                ' The key acts only while the Evrak Tipi box is enabled; the designer disables it and no code
                ' enables it, so the box is enabled here to reach the search the key opens.
                C(f, "txtEvrakTipi").Enabled = True
                Bekle(300)
                ' Insert opens a blank stock card first (closed here), then the search.
                Ac(Of IF_frmStokKarti)(iz, Sub(k) C(k, "BTN_IPTAL").PerformClick())
                Ac(Of IF_frmFaturaStokAra)(iz, Sub(x)
                                                   Dim sw = C(x, "STOKARAGRIDVIEW")
                                                   C(x, "BTNNOFILTER").PerformClick()
                                                   sw.FocusedRowHandle = Enumerable.Range(0, sw.RowCount).First(Function(i) sw.GetRowCellValue(i, "BIRIMIND").ToString() = "2")
                                                   C(x, "BTN_TAMAM").PerformClick()
                                               End Sub)
                Cagir(f, "FATURAGRIDVIEW_KeyDown", Nothing, New KeyEventArgs(Keys.Insert))
                Assert.Equal({X(f, "IND") & " Elma"}, S("SELECT BELGEIND, MALINCINSI FROM TBLFATHAREKET"))
                Assert.Equal({"2 " & X(f, "IND") & " 1"}, S("SELECT CARIIND, BELGEIND, CIKAN FROM TBLSTOKHAREKETLERI"))
                Assert.Equal(1, CInt(C(f, "FATURAGRIDVIEW").DataRowCount))
            End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub SatirDuzenlemeHesaplarVeAlisFiyatiniGunceller()
        Dim ind = Olustur("Alış Faturası", 2, 3, 2, 4)
        Using iz As New FormIzleyici
            Belgede(iz, "Alış Faturası", ind, 2, Sub(f)
                Dim gw = C(f, "FATURAGRIDVIEW")
                gw.FocusedRowHandle = 0
                ' A discount over 100 is caught when the next cell of the row changes, and reset to 0.
                gw.SetRowCellValue(0, "ISK1", 150)
                gw.SetRowCellValue(0, "BIRIMFIYAT", 5)
                Assert.Equal({"İskonto Alanına 0 dan Küçük 100 den Büyük Değer Giremezsiniz!"}, iz.Mesajlar.Distinct())
                gw.SetRowCellValue(0, "ISK1", 10)
                ' At a rate of 0 the line cannot be stored: that is said, and its stock movement and prices stay.
                iz.Mesajlar.Clear()
                C(f, "txtKurORJ").Text = "0"
                gw.SetRowCellValue(0, "MIKTAR", 5)
                Assert.NotEmpty(iz.Mesajlar)
            End Sub)
        End Using
        ' 2 × 5 less 10 %: net price 4,5, real total 9; the stock enters 2.
        Assert.Equal({"2 5 10 10 4,5 9"}, S("SELECT MIKTAR, BIRIMFIYAT, TUTAR, ISK1, NETFIYAT, GERCEKTOPLAM FROM TBLFATHAREKET"))
        Assert.Equal({"2 0 Alış Faturası"}, S("SELECT GIREN, CIKAN, BELGETIPI FROM TBLSTOKHAREKETLERI"))
        ' A purchase sets the purchase price and cost of every unit of the card, by its multiplier.
        Assert.Equal({"ADET 5 4,5", "KOLI 60 4,5"}, S("SELECT BIRIMADI, ALISFIYATI, MALIYET FROM TBLSTOKBIRIM WHERE STOKIND = 3 ORDER BY IND"))
    End Sub

    <Fact>
    Public Sub SatirBirimiDegerYaymaFiyatUygulamaVeSilme()
        Dim ind = Olustur("Satış Faturası", 2, 2, 3, 9, 3, 2, 5)
        Using iz As New FormIzleyici(DialogResult.Yes)
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                Dim gw = C(f, "FATURAGRIDVIEW")
                ' The second line's unit becomes the box, chosen in IF_frmTumBirimler.
                Ac(Of IF_frmTumBirimler)(iz, Sub(b)
                                                 Dim bw = C(b, "TUMBIRIMLERGW")
                                                 bw.FocusedRowHandle = Enumerable.Range(0, bw.RowCount).First(Function(i) bw.GetRowCellValue(i, "BIRIMADI").ToString() = "KOLI")
                                                 C(b, "BTN_KAYDET").PerformClick()
                                             End Sub)
                gw.FocusedRowHandle = 1
                Cagir(f, "btnBirimSec_ButtonClick", Nothing, Nothing)
                Assert.Equal({"ARM 4 KOLI 60 12"}, S("SELECT STOKKODU, BIRIMIND, BIRIM, BIRIMFIYAT, BIRIMMIKTAR FROM TBLFATHAREKET WHERE STOKIND = 3"))
                ' The focused cell's value (a discount edited on the second line) spreads to every line, and the
                ' line totals, the document's totals and its ledger row follow.
                gw.FocusedRowHandle = 1
                gw.SetRowCellValue(1, "ISK2", 5)
                gw.FocusedColumn = gw.Columns("ISK2")
                C(f, "SeçiliDeğeriYayToolStripMenuItem").PerformClick()
                Assert.Equal({"5 25,65", "5 114"}, S("SELECT ISK2, GERCEKTOPLAM FROM TBLFATHAREKET ORDER BY IND"))
                Assert.Equal({"139,65 13,74 153,39"}, S("SELECT ARATOPLAM, TOPLAMKDV, GENELTOPLAM FROM TBLFATBASLIK"))
                Assert.Equal({"153,39"}, S("SELECT BORC FROM TBLCARIHAREKETLERI"))
                ' A delivery term spreads to the stored lines too.
                gw.SetRowCellValue(1, "TESLIMSARTI", "FOB")
                gw.FocusedColumn = gw.Columns("TESLIMSARTI")
                C(f, "SeçiliDeğeriYayToolStripMenuItem").PerformClick()
                Assert.Equal({"FOB", "FOB"}, S("SELECT TESLIMSARTI FROM TBLFATHAREKET ORDER BY IND"))
                ' The first sale price stored on each line (the box line keeps its old unit's) goes to the selected lines.
                C(f, "TümSatırlarıSeçToolStripMenuItem").PerformClick()
                C(f, "FiyatUygulaToolStripMenuItem").PerformClick()
                Assert.Equal({"10 30", "5 10"}, S("SELECT BIRIMFIYAT, TUTAR FROM TBLFATHAREKET ORDER BY IND"))
                ' The selected line and its stock movement are deleted.
                gw.ClearSelection()
                gw.SelectRow(1)
                C(f, "SeçiliSatırlarıSilToolStripMenuItem").PerformClick()
                Assert.Equal(1, CInt(gw.DataRowCount))
            End Sub)
        End Using
        Assert.Equal({"ELM"}, S("SELECT STOKKODU FROM TBLFATHAREKET"))
        Assert.Equal({"2"}, S("SELECT STOKIND FROM TBLSTOKHAREKETLERI"))
    End Sub

    ' ---- header edits and type switches ----
    <Fact>
    Public Sub BaslikDegisikligiToplamlarlaKaydedilir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 3, 10)
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                ' Enter in the bottom discount amount works out its rate; the next header edit saves it.
                C(f, "txtAltIskTutar").Text = "3"
                Cagir(f, "txtAltIskTutar_KeyDown", Nothing, New KeyEventArgs(Keys.Enter))
                Assert.Equal("10,00", X(f, "txtAltIskOran"))
                C(f, "TXT_ALTACIKLAMA").Text = "not"
                C(f, "txtParaBirimi").Text = "USD"
                Assert.Equal("30,00 27,00 4,86 31,86", X(f, "txtAnaToplam", "txtAraToplam", "txtToplamKDV", "txtGenelToplam"))
                C(f, "txtKurORJ").Text = "1.234,5"
                ' A total box left empty stops the save, and that is said.
                C(f, "txtAltMasraf").Text = ""
                C(f, "TXT_ALTACIKLAMA").Text = "not 2"
                Assert.Equal(1, iz.Mesajlar.Count)
                C(f, "txtAltMasraf").Text = "0,00"
                C(f, "TXT_ALTACIKLAMA").Text = "not"
            End Sub)
        End Using
        Assert.Equal({"USD not 30 10 3 27 4,86 31,86 1234,5"}, S("SELECT PARABIRIMI, ACIKLAMA, TOPLAM, ALTISKORAN, ALTISKTUTAR, ARATOPLAM, TOPLAMKDV, GENELTOPLAM, BELGEKURU FROM TBLFATBASLIK"))
        ' A sale debits the customer with the grand total, at the document's rate.
        Assert.Equal({"31,86 0 USD not 1234,5"}, S("SELECT BORC, ALACAK, PARABIRIMI, ACIKLAMA, KUR FROM TBLCARIHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub IslemVeVergiTipiDegisir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 3, 10)
        Using iz As New FormIzleyici(DialogResult.Yes)
            ' Toptan to Perakende, after a click on the box, adds each line's VAT to its price.
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                Cagir(f, "txtIslemTipi_Click")
                C(f, "txtIslemTipi").Text = "Perakende"
            End Sub)
            Assert.Equal({"11,8 35,4"}, S("SELECT BIRIMFIYAT, TUTAR FROM TBLFATHAREKET"))
            Assert.Equal({"Perakende"}, S("SELECT ISLEMTIPI FROM TBLFATBASLIK"))
            ' Tax type G, on a document without lines, turns a sales invoice into an exit slip (the series stays).
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f)
                Cagir(f, "txtVergiTipi_Click")
                C(f, "txtVergiTipi").Text = "G"
                Assert.Equal("Çıkış Fişi", f.Text)
                Assert.Equal({"Çıkış Fişi G SF"}, S("SELECT FATURATIPI, VERGITIPI, BELGESERI FROM TBLFATBASLIK WHERE IND = " & X(f, "IND")))
            End Sub)
            Assert.Equal({"KDV Oranları Sıfırlansın mı?"}, iz.Mesajlar)
        End Using
    End Sub

    ' ---- delete, copy, convert, linked documents, close by payment ----
    <Fact>
    Public Sub BelgeSilinir()
        Dim ind = Olustur("Alış Faturası", 2, 2, 1, 8)
        Using iz As New FormIzleyici(DialogResult.Yes)
            Belgede(iz, "Alış Faturası", ind, 2, Sub(f)
                C(f, "BelgeyiİptalEtToolStripMenuItem").PerformClick()
                Assert.False(f.Visible)
            End Sub)
            Assert.Equal({"Belgeyi Silmek İstediğinizden Emin misiniz?"}, iz.Mesajlar)
        End Using
        For Each t In {"TBLFATBASLIK", "TBLFATHAREKET", "TBLCARIHAREKETLERI", "TBLSTOKHAREKETLERI"}
            Assert.Equal(0L, V("SELECT COUNT(*) FROM " & t))
        Next
    End Sub

    <Fact>
    Public Sub BelgeBaskaTipVeCariyeKopyalanir()
        Dim ind = Olustur("Satış Faturası", 1, 2, 3, 10, 4, 1, 60)
        Using iz As New FormIzleyici(DialogResult.No)
            Belgede(iz, "Satış Faturası", ind, 1, Sub(f)
                Ac(Of IF_frmStokBelge)(iz, Sub(g) Return) ' the copy opens minimized and closes by itself
                Ac(Of IF_frmCariKartAra)(iz, Sub(k)
                                                 Dim gw = C(k, "CARIKARTARAGW")
                                                 gw.FocusedRowHandle = Enumerable.Range(0, gw.RowCount).First(Function(i) gw.GetRowCellValue(i, "IND").ToString() = "2")
                                                 C(k, "btnTamam").PerformClick()
                                             End Sub)
                Ac(Of IF_frmBelgeKopyala)(iz, Sub(k)
                                                  C(k, "txtOlusturulacakBelgeTipi").Text = "Alınan Sipariş"
                                                  Cagir(k, "txtOlusturulacakBelgeCari_ButtonClick", Nothing, Nothing)
                                                  Assert.Equal("ALICI AŞ", CStr(C(k, "txtOlusturulacakBelgeCari").Text))
                                                  C(k, "SimpleButton1").PerformClick()
                                              End Sub)
                C(f, "BelgeKopyalaToolStripMenuItem").PerformClick()
            End Sub)
            Assert.Equal({"Belge Başarıyla Oluşturuldu Görüntülemek İster misiniz?"}, iz.Mesajlar)
        End Using
        Assert.Equal({"Alınan Sipariş 2 120.01 SP"}, S("SELECT FATURATIPI, CARIIND, CARIKODU, BELGESERI FROM TBLSIPBASLIK"))
        Assert.Equal({"ELM 3 10", "ARM 1 60"}, S("SELECT STOKKODU, MIKTAR, BIRIMFIYAT FROM TBLSIPHAREKET ORDER BY IND"))
        ' An order moves neither the ledger nor the stock.
        Assert.Equal(0L, V("SELECT COUNT(*) FROM TBLSTOKHAREKETLERI WHERE BELGETIPI = 'Alınan Sipariş'"))
    End Sub

    <Fact>
    Public Sub FaturalastirilanBelgeKilitliVeKaynaginiAdlandirir()
        Dim irs = Olustur("Satış İrsaliyesi", 2, 2, 2, 10)
        Dim acilan As String = ""
        Using iz As New FormIzleyici(DialogResult.Yes)
            Belgede(iz, "Satış İrsaliyesi", irs, 2, Sub(f)
                ' The new invoice opens twice: minimized while it is made, then to be viewed.
                Ac(Of IF_frmStokBelge)(iz, Sub(g)
                                               If g.WindowState = FormWindowState.Minimized Then Return
                                               acilan = String.Join(" ", g.Text, C(g, "lblBelgeKilit").Visible, C(g, "GroupControl3").Enabled, C(g, "FATURAGRIDCONTROL").Enabled, C(g, "FATURAGRIDVIEW").OptionsBehavior.ReadOnly)
                                               g.Close()
                                           End Sub)
                Ac(Of IF_frmFaturaStokAra)(iz, Sub(x) x.Close())
                C(f, "FaturalaştırToolStripMenuItem").PerformClick()
            End Sub)
            Assert.Equal({"Belgeyi Faturalaştırmak İstediğinizden Emin misiniz?", "Belge Başarıyla Oluşturuldu Görüntülemek İster misiniz?"}, iz.Mesajlar)
        End Using
        Assert.Equal({"Satış Faturası True " & irs & " IR" & yil & "000000001 Satış İrsaliyesi"}, S("SELECT FATURATIPI, KILIT, ALTBELGEIND, ALTBELGENO, ALTBELGETIPI FROM TBLFATBASLIK"))
        ' Opened, the invoice is locked and, as a converted document, its lines and header can't be edited.
        Assert.Equal("Satış Faturası True False False True", acilan)
        Assert.Equal({"ELM 2 10"}, S("SELECT STOKKODU, MIKTAR, BIRIMFIYAT FROM TBLFATHAREKET"))
    End Sub

    <Fact>
    Public Sub BaglantiliBelgeListelenirVeAcilir()
        ' An unrelated waybill first, so that no document shares its IND with a linked one by chance.
        Olustur("Satış İrsaliyesi", 2, 2, 1, 10)
        Dim sip = Olustur("Alınan Sipariş", 2, 2, 1, 10), tek = Olustur("Verilen Teklif", 2, 2, 1, 10)
        Dim acilan As String = ""
        Using iz As New FormIzleyici(DialogResult.Yes)
            ' Converted through the menus: each new document is made minimized (it closes itself), then shown and closed here.
            Dim donustur = Sub(tip As String, ind As Integer, menu As String)
                               Belgede(iz, tip, ind, 2, Sub(f)
                                                            Ac(Of IF_frmStokBelge)(iz, Sub(g) If g.WindowState <> FormWindowState.Minimized Then g.Close())
                                                            C(f, menu & "ToolStripMenuItem").PerformClick()
                                                        End Sub)
                           End Sub
            donustur("Alınan Sipariş", sip, "İrsaliyeleştir")
            donustur("Verilen Teklif", tek, "İrsaliyeleştir")
            Dim irsSip = CInt(V("SELECT IND FROM TBLIRSBASLIK WHERE ALTBELGETIPI = 'Alınan Sipariş'")), irsTek = CInt(V("SELECT IND FROM TBLIRSBASLIK WHERE ALTBELGETIPI = 'Verilen Teklif'"))
            donustur("Satış İrsaliyesi", irsTek, "Faturalaştır")
            Dim fat = CInt(V("SELECT IND FROM TBLFATBASLIK WHERE ALTBELGEIND = " & irsTek))
            ' A voucher that closed the invoice.
            OleHelper.ExecSQL("INSERT INTO TBLBORDROBASLIK (IND, CARIIND, BELGETIPI, BELGETARIHI, BELGENO, PARABIRIMI, SUBE, KASA, GENELTOPLAM, ALTBELGEIND) VALUES (7, 2, 'Cari Giriş Bordrosu', '2024-05-01', 'CRB1', 'TL', 'MERKEZ', 'MERKEZ', 11.8, " & fat & ")")
            ' Each document's list (BELGETIPI and BELGEIND of its rows); on the invoice's, Düzenle opens the waybill.
            Dim liste = Function(tip As String, ind As Integer) As String
                            Dim satirlar As String = ""
                            Belgede(iz, tip, ind, 2, Sub(f)
                                                         Ac(Of IF_frmStokBelge)(iz, Sub(g)
                                                                                        acilan = g.Text & " " & X(g, "IND")
                                                                                        g.Close()
                                                                                    End Sub)
                                                         Ac(Of IF_frmBaglantiliBelgeler)(iz, Sub(b)
                                                                                                 Dim gw = C(b, "BaglantiliBelgelerGW")
                                                                                                 satirlar = String.Join("|", Enumerable.Range(0, gw.RowCount).Select(Function(i) gw.GetRowCellValue(i, "BELGETIPI") & " " & gw.GetRowCellValue(i, "BELGEIND")))
                                                                                                 gw.FocusedRowHandle = Enumerable.Range(0, gw.RowCount).FirstOrDefault(Function(i) gw.GetRowCellValue(i, "BELGETIPI") = "Satış İrsaliyesi")
                                                                                                 If tip = "Satış Faturası" Then C(b, "SimpleButton1").PerformClick() Else b.Close()
                                                                                             End Sub)
                                                         C(f, "AltBelgelerToolStripMenuItem1").PerformClick()
                                                     End Sub)
                            Return satirlar
                        End Function
            Assert.Equal("Cari Giriş Bordrosu 7|Satış İrsaliyesi " & irsTek, liste("Satış Faturası", fat))
            Assert.Equal("Satış Faturası " & fat & "|Verilen Teklif " & tek, liste("Satış İrsaliyesi", irsTek))
            Assert.Equal("Satış İrsaliyesi " & irsSip, liste("Alınan Sipariş", sip))
        End Using
        Assert.Equal("Satış İrsaliyesi " & V("SELECT IND FROM TBLIRSBASLIK WHERE ALTBELGETIPI = 'Verilen Teklif'"), acilan)
    End Sub

    <Fact>
    Public Sub FaturaOdemeyleKapatilir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 1, 10)
        Dim bordro As String = ""
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                Ac(Of IF_frmCariBordro)(iz, Sub(b)
                                                bordro = String.Join(" ", b.Text, b.txtTahsilatTutari.Text, b.KAPATILANFATURAIND.Text)
                                                b.Close()
                                            End Sub)
                C(f, "FaturaKapatmaToolStripMenuItem").PerformClick()
                Assert.False(f.Visible)
            End Sub)
        End Using
        Assert.StartsWith("Cari Giriş Bordrosu", bordro)
        Assert.EndsWith(" 11,80 " & ind, bordro)
    End Sub

    ' ---- print and plugins ----
    <Fact>
    Public Sub YazdirilirIkinciYazdirmaSorulurEklentiAcilir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 1, 10)
        IO.File.WriteAllText("Design/satisfaturasi/Fatura.frx", "<Report/>")
        IO.File.WriteAllText("Plugins/satisfaturasi/Etiket.idll", "<Report/>")
        ' The plugin menu's icon, as the example host ships it beside the program.
        IO.Directory.CreateDirectory("Object/modules")
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Object", "modules", "plugins.png"), "Object/modules/plugins.png")
        Dim pencereler = Function() Application.OpenForms.Cast(Of Form).Where(Function(x) x.Text.StartsWith("Rapor ")).Select(Function(x) x.Text.Replace("\", "/")).ToArray()
        Using iz As New FormIzleyici(DialogResult.No)
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                Ac(Of IF_frmBelgeYazdir)(iz, Sub(y)
                                                 Assert.Equal(1, CInt(C(y, "DIZAYNGW").RowCount))
                                                 C(y, "btnYAZDIR").PerformClick()
                                                 y.Close()
                                             End Sub)
                C(f, "BelgeYazdırToolStripMenuItem").PerformClick()
                Assert.Empty(iz.Mesajlar)
                ' The plugin menu lists the designs of Plugins/<type>: a click shows one, a right click designs it.
                Dim eklenti = DirectCast(C(f, "EklentilerToolStripMenuItem"), ToolStripMenuItem).DropDownItems.OfType(Of ToolStripMenuItem).Single(Function(m) m.Text = "Etiket")
                eklenti.PerformClick()
                Cagir(f, "MenuItemRightClicked", eklenti, New MouseEventArgs(MouseButtons.Right, 1, 0, 0, 0))
            End Sub)
            Assert.Equal({"Rapor Önizleme - Design/satisfaturasi/Fatura.frx", "Rapor Önizleme - Plugins/satisfaturasi/Etiket.idll", "Rapor Tasarımı - Plugins/satisfaturasi/Etiket.idll"}, pencereler().OrderBy(Function(x) x).ToArray())
            Assert.Equal(True, V("SELECT YAZDIRILDI FROM TBLFATBASLIK WHERE IND = " & ind))
            ' Printed once, the document asks before printing again (answered No: no print window).
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f) C(f, "BelgeYazdırToolStripMenuItem").PerformClick())
            Assert.Equal({"Bu Belge Daha Önce Yazdırılmış Tekrar Yazdırmak İstiyor musunuz?"}, iz.Mesajlar)
        End Using
    End Sub

    ' ---- document settings ----
    <Fact>
    Public Sub BelgeAyarlariGosterilirVeKaydedilir()
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f)
                Ac(Of IF_frmBelgeAyarlari)(iz, Sub(a)
                                                   Assert.Equal("SF TL MERKEZ Toptan", X(a, "txtSeri", "txtParaBirimi", "txtSube", "txtIslemTipi"))
                                                   C(a, "txtSeri").Text = "YF"
                                                   C(a, "txtIslemTipi").Text = "Perakende"
                                                   C(a, "txtDizayn").Text = "Design/kz"
                                                   C(a, "btnKAYDET").PerformClick()
                                               End Sub)
                C(f, "BelgeAyarlarıToolStripMenuItem").PerformClick()
            End Sub)
            ' The next document takes the saved series and operation type.
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f) Assert.Equal("YF Perakende", X(f, "txtBelgeSeri", "txtIslemTipi")))
        End Using
        Using k = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK\BelgeAyarlari")
            Assert.Equal("YF Perakende Design/kz", String.Join(" ", k.GetValue("FATSERI"), k.GetValue("DEFISLEMTIPI"), k.GetValue("SATISKARZARARDIZAYN")))
        End Using
    End Sub

    ' ---- profit and loss ----
    <Fact>
    Public Sub KarZararGosterilirAktarilirYazdirilir()
        IO.Directory.CreateDirectory("Design/kz")
        IO.File.WriteAllText("Design/kz/KarZarar.frx", "<Report/>")
        Ayarla("SATISKARZARARDIZAYN=Design/kz")
        Dim yollar = {"pdf", "xlsx", "html"}.Select(Function(u) IO.Path.Combine(klasor, "kz." & u)).ToArray()
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", 0, 1, Sub(f)
                ' Lines added through the stock search, their quantities edited in the cell: the cost is their unit's.
                StokAra(f, "BARKOD", "8690000000012")
                StokAra(f, "BARKOD", "8690000000029")
                Dim fw = C(f, "FATURAGRIDVIEW")
                For i = 0 To 1
                    fw.FocusedRowHandle = i
                    fw.SetRowCellValue(i, "MIKTAR", 3 - i)
                Next
                Ac(Of IF_frmBelgeKarZarar)(iz, Sub(k)
                                                   Dim gw = C(k, "KARZARARANALIZGW")
                                                   Assert.Equal("ELM 3 10 7 9|ARM 2 5 3 4", String.Join("|", Enumerable.Range(0, gw.RowCount).Select(Function(i) String.Join(" ", {"STOKKODU", "MIKTAR", "NETFIYAT", "MALIYET", "KARZARAR"}.Select(Function(a) gw.GetRowCellValue(i, a))))))
                                                   For Each m In {"PdfKaydet", "ExcelKaydet", "HtmlKaydet"}.Zip(yollar, Function(a, b) Tuple.Create(a, b))
                                                       DosyaSec(m.Item2)
                                                       C(k, m.Item1 & "ToolStripMenuItem").PerformClick()
                                                   Next
                                                   ' Printing opens the print dialog (not modal) on the sales design folder.
                                                   C(k, "YazdırToolStripMenuItem").PerformClick()
                                                   Dim y = Application.OpenForms.OfType(Of IF_frmBelgeYazdir).Single()
                                                   Assert.Equal("Kar Zarar Analizi Satış Toptan", CStr(C(y, "BELGETIPI").Text))
                                                   C(y, "btnYAZDIR").PerformClick()
                                                   y.Close()
                                                   k.Close()
                                               End Sub)
                C(f, "KarZararAnaliziToolStripMenuItem").PerformClick()
            End Sub)
            Assert.Empty(iz.Mesajlar)
        End Using
        Assert.True(yollar.All(Function(y) IO.File.Exists(y)))
        Assert.Contains("ELM", IO.File.ReadAllText(yollar(2)))
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) x.Text.Replace("\", "/") = "Rapor Önizleme - Design/kz/KarZarar.frx")
    End Sub

    ' ---- Excel ----
    <Fact>
    Public Sub ExcelDisaAktarSablonVeIceAl()
        Dim ind = Olustur("Satış Faturası", 2, 2, 3, 10, 3, 2, 5)
        ' The Armut line gets a code no card has, so the import makes a card for it.
        OleHelper.ExecSQL("UPDATE TBLFATHAREKET SET STOKKODU = 'KRZ', BARKOD = '8690000000999', MALINCINSI = 'Kiraz' WHERE BIRIMIND = 3")
        IO.File.WriteAllText("View/Import/Ornek_Fatura_Sablonu.xlsx", "şablon")
        Dim satirlar = IO.Path.Combine(klasor, "satirlar.xlsx"), sablon = IO.Path.Combine(klasor, "sablon.xlsx")
        Using iz As New FormIzleyici(DialogResult.Yes)
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                DosyaSec(satirlar)
                C(f, "DışarıAktarToolStripMenuItem").PerformClick()
                DosyaSec(sablon)
                C(f, "ÖrnekŞablonToolStripMenuItem").PerformClick()
            End Sub)
            Assert.Equal("şablon", IO.File.ReadAllText(sablon))
            iz.Mesajlar.Clear()
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f)
                ' With no date the import does not open; that is said.
                Dim tarih = X(f, "txtBelgeTarihi")
                C(f, "txtBelgeTarihi").Text = ""
                C(f, "DosyaSeçToolStripMenuItem").PerformClick()
                Assert.Equal(1, iz.Mesajlar.Count)
                C(f, "txtBelgeTarihi").Text = tarih
                iz.Mesajlar.Clear()
                ' The watcher meets the form while its Load still asks for the file; the rows come after that.
                Ac(Of IF_frmExcelBelgeImport)(iz, Sub(x) Sonra(Function() C(x, "lblToplamKayitSayisi1").Text <> "0", Sub()
                                                                                                                  Assert.Equal(2, CInt(C(x, "EXCELGW").DataRowCount))
                                                                                                                  C(x, "SimpleButton1").PerformClick()
                                                                                                              End Sub))
                DosyaSec(satirlar)
                C(f, "DosyaSeçToolStripMenuItem").PerformClick()
                Assert.Equal({"Aktarım Başlatılacak Emin misiniz?"}, iz.Mesajlar)
                Assert.Equal(2, CInt(C(f, "FATURAGRIDVIEW").DataRowCount))
                Assert.Equal({"2 ELM ELMA 3 10", "4 KRZ KİRAZ 2 5"}, S("SELECT STOKIND, STOKKODU, MALINCINSI, MIKTAR, BIRIMFIYAT FROM TBLFATHAREKET WHERE BELGEIND = " & X(f, "IND") & " ORDER BY IND"))
            End Sub)
        End Using
        Assert.Equal({"KRZ KİRAZ 8690000000999"}, S("SELECT STOKKODU, MALINCINSI, BARKOD FROM TBLSTOK JOIN TBLSTOKBIRIM ON STOKIND = TBLSTOK.IND WHERE TBLSTOK.IND = 4"))
    End Sub

    ' ---- list of old documents ----
    <Fact>
    Public Sub EskiBelgelerListelenirVeAcilir()
        Dim ind = Olustur("Alınan Teklif", 2, 2, 1, 10)
        Olustur("Verilen Teklif", 2, 2, 1, 10)
        Dim acilan As String = ""
        Using iz As New FormIzleyici
            Ac(Of IF_frmStokBelge)(iz, Sub(g)
                                           acilan = g.Text & " " & X(g, "IND", "txtCariKodu")
                                           g.Close()
                                       End Sub)
            Ac(Of IF_frmEskiBelgeler)(iz, Sub(e)
                                              Dim gw = C(e, "ESKIBELGEGW")
                                              Assert.Equal(1, CInt(gw.RowCount))
                                              gw.SelectRow(0)
                                              C(e, "btnDuzenle").PerformClick()
                                              e.Close()
                                          End Sub)
            Dim liste As New IF_frmEskiBelgeler
            liste.ShowList("Alınan Teklif")
            liste.ShowDialog()
            Assert.Equal("[Eski Belgeler] - Alınan Teklif", liste.Text)
        End Using
        Assert.Equal("Alınan Teklif " & ind & " 120.01", acilan)
    End Sub

    ' ---- cards and analyses from a line, layouts, the wait form ----
    <Fact>
    Public Sub KartlarAnalizlerGorunumVeBekleme()
        Dim ind = Olustur("Satış Faturası", 2, 2, 3, 10)
        Dim acilan As New List(Of String)
        Dim bekleme As Boolean
        Using iz As New FormIzleyici(DialogResult.OK)
            Ac(Of IF_frmStokKarti)(iz, Sub(k)
                                           acilan.Add("stok " & X(k, "IND"))
                                           C(k, "BTN_IPTAL").PerformClick()
                                       End Sub)
            Ac(Of IF_frmCariKart)(iz, Sub(k)
                                          acilan.Add("cari " & X(k, "IND"))
                                          k.Close()
                                      End Sub)
            Ac(Of IF_frmFiyatAnalizi)(iz, Sub(k)
                                              acilan.Add("fiyat " & X(k, "STOKIND", "CARIIND"))
                                              k.Close()
                                          End Sub)
            Ac(Of IF_frmStokEnvanter)(iz, Sub(k)
                                              acilan.Add("envanter " & X(k, "STOKIND", "MALINCINSI"))
                                              k.Close()
                                          End Sub)
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                Dim gw = C(f, "FATURAGRIDVIEW")
                gw.FocusedRowHandle = 0
                For Each m In {"StokDüzenle", "CariDüzenle", "FiyatAnalizi", "EnvanterBilgisi"}
                    C(f, m & "ToolStripMenuItem").PerformClick()
                Next
                ' The layout saved for the type comes back when the lines load again.
                gw.Columns("ACIKLAMA").Visible = False
                C(f, "GörünümüKaydetToolStripMenuItem").PerformClick()
                gw.Columns("ACIKLAMA").Visible = True
                ' The wait form is up while the lines load.
                AddHandler DirectCast(gw, DevExpress.XtraGrid.Views.Grid.GridView).RowCountChanged, Sub() bekleme = bekleme Or Application.OpenForms.OfType(Of frmWait).Any()
                f.BELGEKALEMLERIYENILE()
                Assert.False(CBool(gw.Columns("ACIKLAMA").Visible))
            End Sub)
        End Using
        Assert.Equal({"stok 2", "cari 2", "fiyat 2 2", "envanter 2 Elma"}, acilan)
        Assert.True(IO.File.Exists("View/Layout/satisfaturasi.idll"))
        Assert.True(bekleme)
    End Sub

    <Fact>
    Public Sub IadeVergiTipiDegisirKayitliFisAyniAcilir()
        Dim ind = Olustur("Satış Faturası (İade)", 2, 2, 1, 10)
        Dim tipler As New List(Of String)
        Using iz As New FormIzleyici(DialogResult.No)
            ' A sales return switched to G becomes a return slip, stored so, and opens as one.
            Belgede(iz, "Satış Faturası (İade)", ind, 2, Sub(f)
                Cagir(f, "txtVergiTipi_Click")
                C(f, "txtVergiTipi").Text = "G"
                tipler.Add(f.Text)
            End Sub)
            Belgede(iz, "Çıkış Fişi (İade)", ind, 2, Sub(f) tipler.Add(f.Text & " " & X(f, "txtVergiTipi")))
        End Using
        Assert.Equal({"Çıkış Fişi (İade)", "Çıkış Fişi (İade) G"}, tipler)
        Assert.Equal({"Çıkış Fişi (İade) G"}, S("SELECT FATURATIPI, VERGITIPI FROM TBLFATBASLIK"))
    End Sub

    <Fact>
    Public Sub TumSatirlarSilinceToplamlarSifirlanir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 3, 10)
        Dim toplam As String = ""
        Using iz As New FormIzleyici(DialogResult.Yes)
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                C(f, "TümSatırlarıSeçToolStripMenuItem").PerformClick()
                C(f, "SeçiliSatırlarıSilToolStripMenuItem").PerformClick()
                toplam = X(f, "txtAnaToplam", "txtAraToplam", "txtToplamKDV", "txtGenelToplam")
            End Sub)
        End Using
        Assert.Equal("0,00 0,00 0,00 0,00", toplam)
    End Sub

    <Fact>
    Public Sub SatirMasrafiYuzdeOlarakKalir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 2, 100)
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                Dim gw = C(f, "FATURAGRIDVIEW")
                gw.FocusedRowHandle = 0
                gw.SetRowCellValue(0, "MASRAF", 3)
                gw.SetRowCellValue(0, "ISK1", 10)
            End Sub)
        End Using
        ' 100 less 10 % is 90, plus 3 % is 92,7; MASRAF stays the rate 3.
        Assert.Equal({"3 92,7"}, S("SELECT MASRAF, NETFIYAT FROM TBLFATHAREKET"))
    End Sub

    <Fact>
    Public Sub BosMiktarliSatirKapanistaStokHareketiAlir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 1, 10, 3, 2, 5)
        OleHelper.ExecSQL("UPDATE TBLFATHAREKET SET MIKTAR = NULL WHERE STOKIND = 2")
        OleHelper.ExecSQL("DELETE FROM TBLSTOKHAREKETLERI")
        Using iz As New FormIzleyici
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f) Return)
        End Using
        Assert.Equal({"2 0", "3 2"}, S("SELECT STOKIND, CIKAN FROM TBLSTOKHAREKETLERI ORDER BY STOKIND"))
    End Sub

    <Fact>
    Public Sub BosMiktarliSatirYaymayiVeKdvSifirlamayiDurdurmaz()
        Dim ind = Olustur("Satış Faturası", 2, 2, 1, 10, 3, 2, 5, 2, 3, 10)
        OleHelper.ExecSQL("UPDATE TBLFATHAREKET SET MIKTAR = NULL WHERE BIRIMIND = 3")
        Using iz As New FormIzleyici(DialogResult.Yes)
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                Dim gw = C(f, "FATURAGRIDVIEW")
                ' The line with no quantity is said and skipped; the lines after it still get the value.
                gw.FocusedRowHandle = 0
                gw.SetRowCellValue(0, "ISK1", 5)
                gw.FocusedColumn = gw.Columns("ISK1")
                C(f, "SeçiliDeğeriYayToolStripMenuItem").PerformClick()
                Assert.Equal({"5", "5"}, S("SELECT ISK1 FROM TBLFATHAREKET WHERE BIRIMIND = 2 ORDER BY IND"))
                Assert.Equal(1, iz.Mesajlar.Count)
                ' So does zeroing the VAT rates for tax type G.
                iz.Mesajlar.Clear()
                Cagir(f, "txtVergiTipi_Click")
                C(f, "txtVergiTipi").Text = "G"
                Assert.Equal({"0", "0"}, S("SELECT KDV FROM TBLFATHAREKET WHERE BIRIMIND = 2 ORDER BY IND"))
                Assert.Equal(2, iz.Mesajlar.Count)
            End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PerakendeHesaplamaBosMiktarliSatirdaDurmaz()
        Dim ind = Olustur("Alış Faturası", 2, 3, 1, 4, 2, 2, 8)
        OleHelper.ExecSQL("UPDATE TBLFATHAREKET SET MIKTAR = NULL WHERE BIRIMIND = 3")
        Using iz As New FormIzleyici
            Belgede(iz, "Alış Faturası", ind, 2, Sub(f) f.PERAKENDEFATURAHESAPLA(ind, "Alış Faturası", "FAT", "MERKEZ", "", "TL", "", "", "", ""))
        End Using
        ' The line after the one with no quantity still gives its card the cost: 8 less 18 % VAT.
        Assert.Equal({"6,78"}, S("SELECT ROUND(MALIYET, 2) FROM TBLSTOKBIRIM WHERE STOKIND = 2"))
    End Sub

    <Fact>
    Public Sub ToptanFaturaKoliMaliyetiBirimeBolunur()
        Dim ind = Olustur("Alış Faturası", 2, 4, 1, 48)
        OleHelper.ExecSQL("UPDATE TBLFATHAREKET SET BIRIMMIKTAR = 12")
        Using iz As New FormIzleyici
            Belgede(iz, "Alış Faturası", ind, 2, Sub(f) f.TOPTANFATURAHESAPLA(ind, "Alış Faturası", "FAT", "MERKEZ", "", "TL", "", "", "", ""))
            Assert.Empty(iz.Mesajlar)
        End Using
        ' A box of 12 bought at 48: the piece costs 4, the box 48.
        Assert.Equal({"ADET 4", "KOLI 48"}, S("SELECT BIRIMADI, MALIYET FROM TBLSTOKBIRIM WHERE STOKIND = 3 ORDER BY IND"))
    End Sub

    <Fact>
    Public Sub ExcelIcindeKartiAcilamayanSatirAtlanir()
        Dim ind = Olustur("Satış Faturası", 2, 2, 3, 10, 3, 2, 5)
        ' The second line has a new code and no name, so no card can be made for it.
        OleHelper.ExecSQL("UPDATE TBLFATHAREKET SET STOKKODU = 'KRZ', BARKOD = '8690000000999', MALINCINSI = '' WHERE BIRIMIND = 3")
        Dim satirlar = IO.Path.Combine(klasor, "satirlar.xlsx")
        Using iz As New FormIzleyici(DialogResult.Yes)
            Belgede(iz, "Satış Faturası", ind, 2, Sub(f)
                DosyaSec(satirlar)
                C(f, "DışarıAktarToolStripMenuItem").PerformClick()
            End Sub)
            Belgede(iz, "Satış Faturası", 0, 2, Sub(f)
                Ac(Of IF_frmExcelBelgeImport)(iz, Sub(x) Sonra(Function() C(x, "lblToplamKayitSayisi1").Text <> "0", Sub() C(x, "SimpleButton1").PerformClick()))
                DosyaSec(satirlar)
                C(f, "DosyaSeçToolStripMenuItem").PerformClick()
                Assert.Equal({"2 ELM ELMA"}, S("SELECT STOKIND, STOKKODU, MALINCINSI FROM TBLFATHAREKET WHERE BELGEIND = " & X(f, "IND") & " ORDER BY IND"))
            End Sub)
        End Using
    End Sub
End Class
