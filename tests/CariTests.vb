''' <summary>
''' Shared by the customer tests: a fresh database per test, the voucher defaults in the
''' registry, a FormIzleyici that answers message boxes with Yes and acts on the modal windows,
''' members by name (the forms' controls are Friend) and SQL with "?" parameters.
''' </summary>
Public MustInherit Class CariTestTemeli
    Implements IDisposable
    ''' <summary>
    ''' Takes public and non-public instance members alike, so the helpers below can call protected
    ''' handlers such as OnClick and OnButtonPressed through reflection, which a normal call from
    ''' outside the control's class cannot reach.
    ''' </summary>
    Protected Const BF = Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
    ''' <summary>
    ''' Relative to HKEY_CURRENT_USER. The print test also writes a design-folder value here during
    ''' the test, and Dispose removes that value together with all the others before it puts back
    ''' the saved ones.
    ''' </summary>
    Protected Const AYAR = "ILKDESK\BelgeAyarlari"
    ''' <summary>
    ''' Forms a test creates itself. Dispose disposes them even when they were never shown or only
    ''' hid themselves, and Application.OpenForms alone would not list those.
    ''' </summary>
    Protected ReadOnly acik As New List(Of Form)
    ''' <summary>
    ''' Every message box in these tests is answered with Yes. Tests compare its Mesajlar list, in
    ''' order, with the texts they expect, so any extra or missing message fails them.
    ''' </summary>
    Protected ReadOnly iz As New FormIzleyici(DialogResult.Yes)
    ''' <summary>
    ''' Filled by the constructor with what the key held before the test. When it stays empty,
    ''' Dispose leaves the key with no values at all.
    ''' </summary>
    Private ReadOnly eskiAyar As New Dictionary(Of String, Object)
    ' A window the code leaves open (a failure) is closed after 20 s, so the test fails instead of hanging.
    Private WithEvents bekci As New Timer With {.Interval = 20000, .Enabled = True}
    ' The first failure inside a window's action; the window is then closed so the test goes on.
    Private hata As Exception

    ' Each test starts from series CRB and currency TL alone under HKCU\ILKDESK\BelgeAyarlari; the
    ' values found there are put back afterwards.
    Public Sub New()
        ' Runs first. The tests rely on the new database holding only the PEŞİN card with IND 1:
        ' the picker test expects exactly {1, aktif}, and the PEŞİN test focuses IND 1.
        TestDb.Yeni()
        ' CreateSubKey opens the key when it exists and creates it otherwise, so on a first run
        ' the loop below simply finds no names.
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(AYAR)
            ' GetValueNames returns an array taken before the loop starts, so deleting values
            ' inside the loop does not disturb the enumeration.
            For Each ad In k.GetValueNames()
                eskiAyar(ad) = k.GetValue(ad)
                k.DeleteValue(ad)
            Next
            ' The series prefix of a customer voucher. The numbering test expects a first entry
            ' voucher to be CRB, then the current year, then 00000001.
            k.SetValue("CRBSERI", "CRB")
            ' The currency that a new voucher and the settings dialog show. The tests expect TL
            ' there and in the written cash movements.
            k.SetValue("DEFPB", "TL")
        End Using
    End Sub

    ''' <summary>
    ''' The timer and the FormIzleyici are disposed before any form, so neither of them runs on a
    ''' form while it is being disposed. The registry is restored last.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        bekci.Dispose()
        iz.Dispose()
        ' Besides the forms in acik, this also disposes every open form whose type lives in
        ' OleHelper's assembly, which catches the windows the tested code opened itself. ToList
        ' takes a snapshot first, because disposing a form removes it from OpenForms.
        For Each f In acik.Concat(Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Assembly Is GetType(OleHelper).Assembly)).ToList()
            f.Dispose()
        Next
        ' Every value is removed before the saved ones are written back, including any a test
        ' added such as a design folder, so the key ends as it was found.
        Using k = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(AYAR)
            For Each ad In k.GetValueNames()
                k.DeleteValue(ad)
            Next
            For Each e In eskiAyar
                k.SetValue(e.Key, e.Value)
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Fires every 20 seconds while the test instance lives. A timeout is recorded only when
    ''' nothing failed before it, so HataVarsa always reports the first cause.
    ''' </summary>
    Private Sub bekci_Tick(sender As Object, e As EventArgs) Handles bekci.Tick
        ' Lists the caption of every open form, modal or not, so the failure names the window that
        ' was left open.
        If hata Is Nothing Then hata = New TimeoutException("Açık kalan pencere: " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Text)))
        ' Only modal forms are disposed. Disposing one ends its ShowDialog, so the test call that
        ' was blocked in it returns and can fail through HataVarsa.
        For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
            f.Dispose()
        Next
    End Sub

    ' Clicks a button or a menu item by name.
    Protected Shared Sub Tikla(f As Object, ad As String)
        Dim o = C(f, ad)
        ' A button is clicked as the user does, also one on a tab page that is not shown.
        If TypeOf o Is ToolStripItem Then CType(o, ToolStripItem).PerformClick() Else o.GetType().GetMethod("OnClick", BF).Invoke(o, {EventArgs.Empty})
    End Sub

    ' Presses a ButtonEdit's button.
    Protected Shared Sub Dugme(edit As Object)
        ' Invoked with no arguments, as a press of the editor's button by the user. The transfer
        ' test uses it on the entry card code field to open a second picker.
        edit.GetType().GetMethod("OnButtonPressed", BF).Invoke(edit, Nothing)
    End Sub

    ' A combo's items as "a,b".
    Protected Shared Function Liste(combo As Object) As String
        ' Late-bound, because the parameter is Object, so any editor whose Properties.Items can be
        ' enumerated works. Items keep the combo's own order and become text through ToString.
        Return String.Join(",", CType(combo.Properties.Items, IEnumerable).Cast(Of Object))
    End Function

    ''' <summary>
    ''' The default name is the voucher grid's view. The picker, portfolio, details and design grids
    ''' pass their own names. The result is converted to GridView on return, so a control of another
    ''' type fails here with a cast error.
    ''' </summary>
    Protected Shared Function Gw(f As Object, Optional ad As String = "FATURAGRIDVIEW") As DevExpress.XtraGrid.Views.Grid.GridView
        Return C(f, ad)
    End Function

    ' The handle of the grid row whose IND is ind.
    Protected Shared Function Sira(gw As DevExpress.XtraGrid.Views.Grid.GridView, ind As Integer) As Integer
        ' Data row handles 0 to DataRowCount-1 follow the grid's display order, so this returns
        ' the first displayed row with that IND. First throws when no row matches, so a card that
        ' is not listed fails the test here. Example: rows with IND 1 and 5 give handle 1 for ind
        ' 5.
        Return Enumerable.Range(0, gw.DataRowCount).First(Function(i) CInt(gw.GetRowCellValue(i, "IND")) = ind)
    End Function

    ' The window of type T that is open now (a non-modal one the code showed).
    Protected Shared Function Gosterilen(Of T As Form)() As T
        ' OpenForms keeps forms in the order they opened, so LastOrDefault picks the newest one of
        ' that type. It returns Nothing when none is open, and the caller then fails on its first
        ' member access.
        Return Application.OpenForms.OfType(Of T)().LastOrDefault()
    End Function

    ' islem runs on each modal window of type T as it opens; a failure is kept and closes it.
    Protected Sub Ac(Of T As Form)(islem As Action(Of T))
        ' The action is queued through Sonra rather than run inside FormIzleyici's callback, so
        ' the dialogs it opens can still be answered and its failures are caught.
        iz.Ac(Of T)(Sub(f) Sonra(f, Sub() islem(f)))
    End Sub

    ' Runs islem after the current message, so a window it opens is answered by the FormIzleyici
    ' timer, which does not tick inside its own handler.
    Protected Sub Sonra(f As Form, islem As Action)
        ' BeginInvoke posts the delegate to the form's message queue and returns at once, so
        ' FormIzleyici's handler finishes before islem starts.
        f.BeginInvoke(New MethodInvoker(Sub()
                                            Try
                                                islem()
                                            Catch ex As Exception
                                                ' Only the first exception is kept, so a later
                                                ' failure that the first one caused does not hide
                                                ' it.
                                                If hata Is Nothing Then hata = ex
                                                ' Closing the window ends the ShowDialog the test is
                                                ' blocked in, so control goes back to the test, and
                                                ' its HataVarsa call rethrows.
                                                f.Close()
                                            End Try
                                        End Sub))
    End Sub

    Protected Sub HataVarsa()
        ' The stored exception becomes the InnerException, so its stack trace survives. Callers
        ' run this right after the call that showed the window, because Sonra catches a failure
        ' inside the window instead of letting it leave the message loop.
        If hata IsNot Nothing Then Throw New Exception("Pencerede hata", hata)
    End Sub

    ' A command of the library's OleDb stand-in (the test project also sees the framework's OleDb).
    Private Shared Function Komut(sql As String, p() As Object) As Object
        ' The command and connection types are found by name in OleHelper's assembly and created
        ' with Activator. The command is then used late-bound through Parameters and Connection.
        Dim a = GetType(OleHelper).Assembly
        ' Each command gets a connection of its own, made from a File Name connection string that
        ' points at OleHelper.UDLFile.
        Dim k = Activator.CreateInstance(a.GetType("System.Data.OleDb.OleDbCommand"), sql, Activator.CreateInstance(a.GetType("System.Data.OleDb.OleDbConnection"), "File Name = " & OleHelper.UDLFile))
        ' Every value is added under the name "?", so the placeholders are filled by position. The
        ' order of p must follow the order of the question marks in sql.
        For Each d In p
            k.Parameters.AddWithValue("?", d)
        Next
        Return k
    End Function

    ''' <summary>
    ''' Returns the first column of the first row, or Nothing when no row comes back. YeniCari and
    ''' the invoice insert add SELECT SCOPE_IDENTITY() to get the new IND this way.
    ''' </summary>
    Protected Shared Function Yaz(sql As String, ParamArray p() As Object) As Object
        Dim k = Komut(sql, p)
        k.Connection.Open()
        Try
            Return k.ExecuteScalar()
        Finally
            ' Closed in Finally, so a failing statement does not leave the connection open for the
            ' test's next query.
            k.Connection.Close()
        End Try
    End Function

    ' The rows as "a|b / c|d".
    Protected Shared Function Satir(sql As String, ParamArray p() As Object) As String
        Dim dt As New DataTable
        ' A data adapter opens the closed connection for Fill and closes it again, so no Open is
        ' needed here, unlike in Yaz.
        Activator.CreateInstance(GetType(OleHelper).Assembly.GetType("System.Data.OleDb.OleDbDataAdapter"), Komut(sql, p)).Fill(dt)
        ' Dates are written as dd.MM.yyyy. Every other value is turned into text by String.Join.
        ' Example: rows (1, A) and (2, B) give "1|A / 2|B", and an empty result gives an empty
        ' string.
        Return String.Join(" / ", dt.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray.Select(Function(v) If(TypeOf v Is Date, CDate(v).ToString("dd.MM.yyyy"), v)))))
    End Function

    ' A customer card as the card form writes one; returns its IND.
    Protected Shared Function YeniCari(unvan As String, Optional tip As String = "MÜŞTERİ", Optional pb As String = "TL", Optional vergiNo As String = "") As Integer
        ' Only type, code (K- followed by the title), title, tax number and currency vary, in that
        ' order of the question marks. Status Aktif keeps the card in the picker's list, and OK1
        ' is written as OK, which the edit test reads back.
        Return CInt(Yaz("INSERT INTO TBLCARI (ULKE,FIRMATIPI,FIRMAKODU,FIRMAUNVANI,YETKILI,FATURAADRESI,SEVKADRESI,VERGIDAIRESI,VERGINO,TSN,MERSISNO,TELEFON1,TELEFON2,GSM,FAKS,EPOSTA,WEBSITE,SEHIR,ILCE,ACIKLAMA,PARABIRIMI,PERSONEL,OK1,OK2,OK3,SERMAYE,ACIKHESAPLIMITI,TEMINATLIHESAPLIMITI,OPSIYON,ISK1,ISK2,ISK3,GECIKMEFAIZI,UYAR,IZINVERME,DURUM,efaturaTESLIMTIPI,efaturaBELGETIPI,efaturaALIAS) " &
                        "VALUES ('TÜRKİYE',?,?,?,'','','','VD',?,'','','','','','','','','ANKARA','ÇANKAYA','',?,'','OK','','',0,0,0,0,0,0,0,0,'False','False','Aktif','ELEKTRONIK','EARSIVFATURA',''); SELECT SCOPE_IDENTITY()",
                        tip, "K-" & unvan, unvan, vergiNo, pb))
    End Function

    ' The picker as the host opens it: ShowList(type), then shown.
    Protected Function Secici(tip As String) As IF_frmCariKartAra
        Dim f As New IF_frmCariKartAra
        ' Added before it is shown, so Dispose also cleans up a picker that hid itself after
        ' btnTamam instead of closing.
        acik.Add(f)
        ' The type string decides what the picker's buttons do afterwards. Depending on the type,
        ' btnTamam opens an exit voucher or a transfer for the chosen card, or just hands the card
        ' back.
        f.ShowList(tip)
        ' Shown non-modally, so the call returns and the test works the picker directly rather
        ' than through Ac.
        f.Show()
        ' Handles the messages that showing the form queued, so the picker is fully up before the
        ' test reads its grid.
        Application.DoEvents()
        Return f
    End Function

    ' A voucher as Belge.ShowBelge opens it; islem runs on it once it is shown and must close it.
    Protected Sub Bordro(tip As String, cari As Integer, islem As Action(Of IF_frmCariBordro), Optional ind As Integer = 0)
        ' Registered before ShowBelge, because the voucher is shown modally and ShowBelge returns
        ' only after islem has closed it.
        Ac(Of IF_frmCariBordro)(islem)
        ' With ind 0, a new voucher opens for card cari. With a stored ind, that voucher opens and
        ' the tests pass 0 as the card.
        Belge.ShowBelge(tip, ind, cari)
        HataVarsa()
    End Sub

    ' Adds a line through IF_BordroHareketEkle as the voucher's menu opens it; doldur fills the dialog
    ' before Tamam.
    Protected Sub SatirEkle(b As IF_frmCariBordro, tip As String, tutar As String, Optional doldur As Action(Of IF_BordroHareketEkle) = Nothing)
        ' Runs directly in FormIzleyici's callback rather than through Sonra. A failure is kept in
        ' hata just as Sonra keeps it, and closing the dialog lets the voucher's menu handler
        ' return.
        iz.Ac(Of IF_BordroHareketEkle)(Sub(h)
                                           Try
                                               C(h, "txtIslemTipi").Text = tip
                                               ' Amounts are typed with a comma as the decimal
                                               ' separator. The numbering test reads the total back
                                               ' as 150,00.
                                               C(h, "txtTutar").Text = tutar
                                               If doldur IsNot Nothing Then doldur(h)
                                               ' Confirms the dialog. The line shows in the voucher
                                               ' grid right after this, and the numbering test
                                               ' reads a row count of 1 before closing.
                                               Tikla(h, "SimpleButton1")
                                           Catch ex As Exception
                                               If hata Is Nothing Then hata = ex
                                               h.Close()
                                           End Try
                                       End Sub)
        ' The handler above is registered before this click, because the click opens the line
        ' dialog modally.
        Tikla(b, "YeniSatırEkleToolStripMenuItem")
    End Sub

    ' Fills a cheque line of IF_BordroHareketEkle: bank, number and drawer (and a due date when given).
    Protected Shared Function Cek(Optional vade As String = Nothing) As Action(Of IF_BordroHareketEkle)
        Return Sub(h)
                   ' Without vade, the due date the dialog shows is kept. For note, card and EFT
                   ' lines, the tests expect that date to be today.
                   If vade IsNot Nothing Then C(h, "txtVade").Text = vade
                   ' Bank, number and drawer are set on every cheque line. Later asserts find the
                   ' number C-1 in the cheque movement and in the portfolio details.
                   C(h, "txtCekBankaAdi").Text = "DEMO BANKASI"
                   C(h, "txtCekNo").Text = "C-1"
                   C(h, "txtCekKesideEden").Text = "ALICI"
               End Sub
    End Function

    ' Fills a note line: drawer, tax office and number, city (and a due date when given).
    Protected Shared Function Senet(Optional vade As String = Nothing) As Action(Of IF_BordroHareketEkle)
        ' The same shape as Cek. The drawer and city set here are what the note editor test reads
        ' back, and the drawer ends up in TBLSENETHAREKETLERI.KESIDEEDEN.
        Return Sub(h)
                   If vade IsNot Nothing Then C(h, "txtVade").Text = vade
                   C(h, "txtSenetKesideEden").Text = "ALICI"
                   C(h, "txtSenetVergiDairesi").Text = "VD"
                   C(h, "txtSenetVergiNo").Text = "123"
                   C(h, "txtSenetSehir").Text = "ANKARA"
               End Sub
    End Function

    ' The voucher's header IND.
    Protected Shared Function BordroInd() As Integer
        ' MAX(IND) is the newest header, which relies on IND growing with each insert. Call it
        ' right after the voucher of interest is written, before another voucher is.
        Return CInt(Yaz("SELECT MAX(IND) FROM TBLBORDROBASLIK"))
    End Function
End Class

''' <summary>The customer picker (IF_frmCariKartAra).</summary>
Public Class CariSeciciTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub AktifKartlarListelenirSecimGeriVerilir()
        ' Two cards, on top of the PEŞİN card with IND 1 that the new database already holds.
        Dim aktif = YeniCari("AKTİF"), pasif = YeniCari("PASİF")
        ' Only DURUM changes. The expected list {1, aktif} shows the passive card is left out
        ' while IND 1 stays in.
        Yaz("UPDATE TBLCARI SET DURUM = 'Pasif' WHERE IND = ?", pasif)
        Dim ara = Secici("Belge Kopyala")
        ' Compared in display order, so the grid must list IND 1 first and then the active card.
        Assert.Equal({1, aktif}, Enumerable.Range(0, Gw(ara, "CARIKARTARAGW").DataRowCount).Select(Function(i) CInt(Gw(ara, "CARIKARTARAGW").GetRowCellValue(i, "IND"))))
        Gw(ara, "CARIKARTARAGW").FocusedRowHandle = Sira(Gw(ara, "CARIKARTARAGW"), aktif)
        Tikla(ara, "btnTamam")
        ' One string checks every outcome of the choice: IND, code, title, DialogResult OK, and
        ' that the picker hid itself.
        Assert.Equal(aktif & " K-AKTİF AKTİF OK False", ara.SecilenCariIND & " " & ara.SecilenCariKodu & " " & ara.SecilenCariAdi & " " & ara.DialogResult.ToString() & " " & ara.Visible)
    End Sub

    <Fact>
    Public Sub BordroTipiSecilenKartaBordroAcar()
        Dim cari = YeniCari("ALICI")
        ' With this type, btnTamam opens an exit voucher for the chosen card. The voucher's
        ' caption, as expected below, has no "(Çek Ciro Et)" part.
        Dim ara = Secici("Cari Çıkış Bordrosu (Çek Ciro Et)")
        Gw(ara, "CARIKARTARAGW").FocusedRowHandle = Sira(Gw(ara, "CARIKARTARAGW"), cari)
        Dim gorulen As String = Nothing
        ' Registered before the click, since btnTamam shows the voucher modally and returns only
        ' after this handler closes it.
        Ac(Of IF_frmCariBordro)(Sub(b)
                                    gorulen = b.Text & " " & b.CARIIND.Text & " " & C(b, "txtCariAdi").Text
                                    b.Close()
                                End Sub)
        Tikla(ara, "btnTamam")
        HataVarsa()
        Assert.Equal("Cari Çıkış Bordrosu " & cari & " ALICI", gorulen)
        Assert.False(ara.Visible)
    End Sub

    <Fact>
    Public Sub GorunumKaydedilirSonrakiListedeGelir()
        ' The picker keeps its grid layout in this file, relative to the current directory. It is
        ' backed up because saving overwrites it for every later run.
        Dim dosya = IO.Path.GetFullPath("View/Layout/CariKartAra.idll")
        ' Nothing means no file existed before, so Finally deletes the one the test created rather
        ' than restoring it.
        Dim yedek = If(IO.File.Exists(dosya), IO.File.ReadAllBytes(dosya), Nothing)
        Try
            Dim ara = Secici("Belge Kopyala")
            ' Hides one column, so the saved layout differs from the default in a way a new picker
            ' can show.
            Gw(ara, "CARIKARTARAGW").Columns("VERGINO").Visible = False
            Tikla(ara, "GörünümüKaydetToolStripMenuItem")
            Assert.Equal({"Görünüm Kayıt Edildi!"}, iz.Mesajlar)
            ' A second picker is opened rather than reusing the first, so the hidden column can
            ' only come from the file just written.
            Assert.False(Gw(Secici("Belge Kopyala"), "CARIKARTARAGW").Columns("VERGINO").Visible)
        Finally
            If yedek Is Nothing Then IO.File.Delete(dosya) Else IO.File.WriteAllBytes(dosya, yedek)
        End Try
    End Sub
End Class

''' <summary>The customer card (IF_frmCariKart) as the picker opens it.</summary>
Public Class CariKartTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub YeniKartKoduUretilirSeriyleKaydedilir()
        ' Used only for its SimpleButton1, which opens a new card. The card's close makes the
        ' picker's list reload, as the last assert shows.
        Dim ara = Secici("Belge Kopyala")
        Dim gorulen As String = Nothing
        Ac(Of IF_frmCariKart)(Sub(k)
                                  ' The defaults of a new card, read before anything changes:
                                  ' type, currency and the city list.
                                  gorulen = C(k, "TXT_CARITIPI").Text & " " & C(k, "TXT_PARABIRIMI").Text & " " & Liste(C(k, "TXT_SEHIR"))
                                  ' Changing the city reloads the district list. The expected text
                                  ' shows the list holding that city's districts, with the first
                                  ' entry selected.
                                  C(k, "TXT_SEHIR").Text = "İSTANBUL"
                                  gorulen &= " " & Liste(C(k, "TXT_ILCE")) & " " & C(k, "TXT_ILCE").Text
                                  C(k, "TXT_ILCE").Text = "KADIKÖY"
                                  ' Expected code 120.3402.0001: type code 120, then city code 34
                                  ' joined to district code 02, then serial 0001. These are the
                                  ' same parts the series row stores below.
                                  Tikla(k, "BTN_FIRMAKODUURET")
                                  Bekle()
                                  C(k, "TXT_FIRMAUNVANI").Text = "DENEME LTD"
                                  Bekle()
                                  Tikla(k, "BTN_KAYDET")
                              End Sub)
        Tikla(ara, "SimpleButton1")
        HataVarsa()
        Assert.Equal("MÜŞTERİ TL İSTANBUL,ANKARA İSTANBUL,KADIKÖY İSTANBUL", gorulen)
        ' IND > 1 skips the PEŞİN card. The tax office reads BİREYSEL although the test never set
        ' it.
        Assert.Equal("MÜŞTERİ|120.3402.0001|DENEME LTD|İSTANBUL|KADIKÖY|BİREYSEL|TL|Aktif", Satir("SELECT FIRMATIPI, FIRMAKODU, FIRMAUNVANI, SEHIR, ILCE, VERGIDAIRESI, PARABIRIMI, DURUM FROM TBLCARI WHERE IND > 1"))
        ' Saving records the series with the serial it used. A later code for the same type, city
        ' and district continues from this row.
        Assert.Equal("MÜŞTERİ|İSTANBUL|KADIKÖY|120|34|02|0001", Satir("SELECT FIRMATIPI, SEHIRADI, ILCEADI, FIRMATIPIKODU, SEHIRKODU, ILCEKODU, SONSERINO FROM TBLCARIKARTSERISI"))
        ' The picker lists the new card: the card's close reports OK.
        Assert.Equal(2, Gw(ara, "CARIKARTARAGW").DataRowCount)
    End Sub

    <Fact>
    Public Sub KodSeridekiSonNumaradanDevamEder()
        ' Seeds a series for SATICI in ANKARA/ÇANKAYA whose last serial is 0041.
        Yaz("INSERT INTO TBLCARIKARTSERISI (FIRMATIPI,SEHIRADI,ILCEADI,FIRMATIPIKODU,SEHIRKODU,ILCEKODU,SONSERINO) VALUES (?,?,?,?,?,?,?)", "SATICI", "ANKARA", "ÇANKAYA", "320", "06", "02", "0041")
        Dim kod As String = Nothing
        Ac(Of IF_frmCariKart)(Sub(k)
                                  C(k, "TXT_CARITIPI").Text = "SATICI"
                                  C(k, "TXT_SEHIR").Text = "ANKARA"
                                  C(k, "TXT_ILCE").Text = "ÇANKAYA"
                                  ' Expected 320.0602.0042: the stored codes, then the last serial
                                  ' plus one, padded to four digits.
                                  Tikla(k, "BTN_FIRMAKODUURET")
                                  kod = C(k, "TXT_FIRMAKODU").Text
                                  ' Cancels, so nothing is saved. Only the generated text is
                                  ' checked.
                                  Tikla(k, "BTN_IPTAL")
                              End Sub)
        ' A picker made only to reach its new-card button. acik disposes it afterwards.
        Tikla(Secici("Belge Kopyala"), "SimpleButton1")
        HataVarsa()
        Assert.Equal("320.0602.0042", kod)
    End Sub

    <Fact>
    Public Sub SerisizIlceyeGecinceKodTablolardanKurulur()
        Yaz("INSERT INTO TBLCARIKARTSERISI (FIRMATIPI,SEHIRADI,ILCEADI,FIRMATIPIKODU,SEHIRKODU,ILCEKODU,SONSERINO) VALUES (?,?,?,?,?,?,?)", "SATICI", "ANKARA", "ÇANKAYA", "320", "06", "02", "0041")
        Dim kod As String = Nothing
        Ac(Of IF_frmCariKart)(Sub(k)
                                  C(k, "TXT_CARITIPI").Text = "SATICI"
                                  C(k, "TXT_SEHIR").Text = "ANKARA"
                                  C(k, "TXT_ILCE").Text = "ÇANKAYA"
                                  Tikla(k, "BTN_FIRMAKODUURET")
                                  ' A district with no series row builds the code from the tables, not from the last one.
                                  C(k, "TXT_ILCE").Text = "ANKARA"
                                  ' Second click, after the district changed. The expected
                                  ' 320.0601.0001 keeps the type and city codes, takes district
                                  ' code 01, and starts the serial at 0001.
                                  Tikla(k, "BTN_FIRMAKODUURET")
                                  Bekle()
                                  kod = C(k, "TXT_FIRMAKODU").Text
                                  Tikla(k, "BTN_IPTAL")
                              End Sub)
        Tikla(Secici("Belge Kopyala"), "SimpleButton1")
        HataVarsa()
        Assert.Equal("320.0601.0001", kod)
    End Sub

    <Fact>
    Public Sub KayitliKartYuklenirDegerleriniKorurGeriYazilir()
        ' A SATICI card in USD, so the card must show stored values rather than the defaults of a
        ' new card.
        Dim cari = YeniCari("ESKİ ÜNVAN", "SATICI", "USD")
        Dim ara = Secici("Belge Kopyala")
        Gw(ara, "CARIKARTARAGW").FocusedRowHandle = Sira(Gw(ara, "CARIKARTARAGW"), cari)
        Dim gorulen As String = Nothing
        Ac(Of IF_frmCariKart)(Sub(k)
                                  ' Caption is the title followed by " - Cari Kart Düzenle". The
                                  ' type list is MÜŞTERİ,SATICI,BAYİ, and OK1 shows the OK that
                                  ' YeniCari wrote.
                                  gorulen = k.Text & " " & C(k, "TXT_CARITIPI").Text & " " & C(k, "TXT_PARABIRIMI").Text & " " & Liste(C(k, "TXT_CARITIPI")) & " " & C(k, "TXT_OZELKOD1").Text
                                  ' After this click and the save, the assert below finds OK1
                                  ' empty where YeniCari had written OK.
                                  Tikla(k, "SimpleButton4")
                                  C(k, "TXT_FIRMAUNVANI").Text = "YENİ ÜNVAN"
                                  Tikla(k, "BTN_KAYDET")
                              End Sub)
        ' Opens the focused card for editing, modally.
        Tikla(ara, "btnDuzenle")
        HataVarsa()
        Assert.Equal("ESKİ ÜNVAN - Cari Kart Düzenle SATICI USD MÜŞTERİ,SATICI,BAYİ OK", gorulen)
        Assert.Equal("SATICI|YENİ ÜNVAN|USD|ANKARA|ÇANKAYA|", Satir("SELECT FIRMATIPI, FIRMAUNVANI, PARABIRIMI, SEHIR, ILCE, OK1 FROM TBLCARI WHERE IND = ?", cari))
        ' The picker's row shows the new title without being reopened.
        Assert.Equal("YENİ ÜNVAN", Gw(ara, "CARIKARTARAGW").GetRowCellValue(Sira(Gw(ara, "CARIKARTARAGW"), cari), "FIRMAUNVANI"))
    End Sub

    <Fact>
    Public Sub PesinKartDuzenlenemez()
        Dim ara = Secici("Belge Kopyala")
        ' IND 1 is the PEŞİN card that the new database holds.
        Gw(ara, "CARIKARTARAGW").FocusedRowHandle = Sira(Gw(ara, "CARIKARTARAGW"), 1)
        Tikla(ara, "btnDuzenle")
        Bekle()
        ' Joined with "#", so any extra message would show up in the compared text.
        Assert.Equal("PEŞİN Cari Kartı Düzenlenemez!", String.Join("#", iz.Mesajlar))
        ' No visible card form: editing is refused before a card is shown.
        Assert.Empty(Application.OpenForms.OfType(Of IF_frmCariKart).Where(Function(k) k.Visible))
    End Sub
End Class

''' <summary>The e-invoice taxpayer query against the portal stand-in (stubs/HizliService).</summary>
Public Class EFaturaTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub KartPortaldanUnvanTipVeAliasAlir()
        ' Its tax number equals the first number the loop queries.
        Dim cari = YeniCari("BİZİM ÜNVAN", vergiNo:="3333333333")
        Dim ara = Secici("Belge Kopyala")
        Gw(ara, "CARIKARTARAGW").FocusedRowHandle = Sira(Gw(ara, "CARIKARTARAGW"), cari)
        Dim gorulen As New List(Of String)
        Ac(Of IF_frmCariKart)(Sub(k)
                                  ' Three numbers are queried in turn on one card form. Each
                                  ' result overwrites the fields left by the previous one.
                                  For Each vkn In {"3333333333", "4444444444", "2222222222"}
                                      C(k, "TXT_VERGIHESAPNO").Text = vkn
                                      ' Each query gives one message, in the order of the expected
                                      ' Mesajlar list.
                                      Tikla(k, "SimpleButton6")
                                      gorulen.Add(C(k, "TXT_FIRMAUNVANI").Text & "|" & C(k, "txtefaturaBelgeTipi").Text & "|" & C(k, "txtefaturaAlias").Text & "|" & C(k, "txtefaturaTeslimTipi").Text)
                                  Next
                                  Tikla(k, "BTN_IPTAL")
                              End Sub)
        Tikla(ara, "btnDuzenle")
        HataVarsa()
        ' The second message asks whether to take the portal's title. iz answers Yes, so the title
        ' field keeps the portal name for the later queries as well.
        Assert.Equal({"3333333333 hesap nolu cari E-Fatura Vergi Mükellefidir.", "Carinin Portaldaki Ünvanı ÖRNEK TİCARET A.Ş. Olarak Kayıtlıdır. Firma Ünvanını Değiştirmek İster misiniz?", "Mükellef Bulunamadı!"}, iz.Mesajlar)
        ' When the taxpayer is not found, the document type still changes to IHRACAT and the alias
        ' is cleared. The delivery type stays ELEKTRONIK in every case.
        Assert.Equal({"ÖRNEK TİCARET A.Ş.|TICARIFATURA|urn:mail:defaultpk@ornek.com.tr|ELEKTRONIK", "ÖRNEK TİCARET A.Ş.|EARSIVFATURA||ELEKTRONIK", "ÖRNEK TİCARET A.Ş.|IHRACAT||ELEKTRONIK"}, gorulen)
    End Sub

    <Fact>
    Public Sub YanlisPortalSifresiReddedilir()
        ' Only the stored password changes. FirmaBilgileriniAl reloads the company data, so the
        ' OleHelper values passed below carry the wrong password.
        Yaz("UPDATE TBLFIRMA SET efaturaPASSWORD = ?", "yanlis")
        OleHelper.FirmaBilgileriniAl()
        Dim dt = Cari.CariEFaturaMukellefSorgula(OleHelper.efaturaUserName, OleHelper.efaturaPassword, 1, True, "3333333333")
        ' A refused login still gives one row: the message in Sonuc, with empty name and alias.
        Assert.Equal("Kullanıcı Adı veya Şifre Hatalı!||", String.Join("|", dt.Rows(0)("Sonuc"), dt.Rows(0)("FirmaAdi"), dt.Rows(0)("Alias")))
    End Sub

    <Fact>
    Public Sub GBIstenirseGondericiEtiketiGelir()
        ' False as the fourth argument and an 11-digit number. The row comes back as result, name,
        ' type Kişi, number and label, in that order.
        Dim dt = Cari.CariEFaturaMukellefSorgula("demo", "demo", 1, False, "12345678901")
        Assert.Equal("Başarılı|AHMET YILMAZ|Kişi|12345678901|urn:mail:ahmetgb@ornek.com.tr", String.Join("|", dt.Rows(0).ItemArray))
    End Sub

    <Fact>
    Public Sub PortalaUlasilamazsaBaglantiBasarisiz()
        ' The host's config names an address nothing listens on: a second AppDomain reads such a copy.
        Dim ayar = IO.Path.Combine(TestDb.Klasor, "kapali.config")
        ' Only the port changes, in a copy of the test host's config. Replace is a plain text
        ' swap, so the test relies on the config holding exactly that address.
        IO.File.WriteAllText(ayar, IO.File.ReadAllText(AppDomain.CurrentDomain.SetupInformation.ConfigurationFile).Replace("127.0.0.1:18432", "127.0.0.1:1"))
        ' A second AppDomain reads the copy as its own configuration. It uses the test's
        ' ApplicationBase, so the same assemblies load there.
        Dim alan = AppDomain.CreateDomain("kapali", Nothing, New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory, .ConfigurationFile = ayar})
        Try
            ' DoCallBack needs a shared method. Results come back only through SetData and
            ' GetData, as a message and a column count.
            alan.DoCallBack(AddressOf KapaliSorgu)
            Assert.StartsWith("Portala Bağlantı Başarısız!" & vbCrLf & vbCrLf, CStr(alan.GetData("sonuc")))
            ' A failure table has a single column, holding only the message.
            Assert.Equal(1, CInt(alan.GetData("kolon")))
        Finally
            ' Unloaded in Finally, so the domain and its config stay behind neither after a pass
            ' nor after a failed assert.
            AppDomain.Unload(alan)
        End Try
    End Sub

    Private Shared Sub KapaliSorgu()
        Dim dt = Cari.CariEFaturaMukellefSorgula("demo", "demo", 1, True, "3333333333")
        AppDomain.CurrentDomain.SetData("sonuc", dt.Rows(0)(0))
        AppDomain.CurrentDomain.SetData("kolon", dt.Columns.Count)
    End Sub
End Class

''' <summary>The customer voucher (IF_frmCariBordro) with its lines (IF_BordroHareketEkle).</summary>
Public Class CariBordroTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub YeniGirisBordrosuNumaralanirNakitSatirlaYazilir()
        Dim cari = YeniCari("ALICI")
        Dim gorulen As String = Nothing
        Bordro("Cari Giriş Bordrosu", cari, Sub(b)
                                                 gorulen = b.Text & " " & C(b, "txtBelgeSeri").Text & C(b, "txtBelgeNo").Text & " " & C(b, "txtCariAdi").Text & " " & C(b, "txtParaBirimi").Text
                                                 ' Choosing the branch fills the cash box list. The
                                                 ' expected "MERKEZ:MERKEZ" shows a list of one box,
                                                 ' already selected.
                                                 C(b, "txtSube").Text = "MERKEZ"
                                                 gorulen &= " " & Liste(C(b, "txtKasa")) & ":" & C(b, "txtKasa").Text
                                                 SatirEkle(b, "Nakit", "150,00")
                                                 gorulen &= " " & Gw(b).DataRowCount & " " & b.txtAnaToplam.Text
                                                 ' Closing the voucher saves it. The asserts below
                                                 ' find its header, line, cash movement and customer
                                                 ' movement.
                                                 b.Close()
                                             End Sub)
        ' Series CRB from the registry, then the current year, then an eight-digit counter
        ' starting at 00000001.
        Dim no = "CRB" & Date.Now.Year & "00000001"
        Assert.Equal("Cari Giriş Bordrosu " & no & " ALICI TL MERKEZ:MERKEZ 1 150,00", gorulen)
        Assert.Equal("Cari Giriş Bordrosu|" & no & "|" & cari & "|MERKEZ|MERKEZ|150", Satir("SELECT BELGETIPI, BELGENO, CARIIND, SUBE, KASA, GENELTOPLAM FROM TBLBORDROBASLIK"))
        Assert.Equal("Nakit|150", Satir("SELECT ISLEMTIPI, TUTAR FROM TBLBORDROHAREKET"))
        ' An entry voucher takes cash in (GIREN 150), and the card's movement below is on ALACAK.
        Assert.Equal("Cari Giriş Bordrosu|MERKEZ|MERKEZ|" & no & "|150|0|TL", Satir("SELECT BELGETIPI, SUBE, KASA, BELGENO, GIREN, CIKAN, PARABIRIMI FROM TBLKASAHAREKETLERI"))
        Assert.Equal(cari & "|Cari Giriş Bordrosu|" & no & "|0|150", Satir("SELECT CARIIND, BELGETIPI, BELGENO, BORC, ALACAK FROM TBLCARIHAREKETLERI"))
        Assert.Empty(iz.Mesajlar)
    End Sub

    <Fact>
    Public Sub CekSenetKartVeEftSatirlariHareketleriyleYazilir()
        Dim cari = YeniCari("ALICI")
        Bordro("Cari Giriş Bordrosu", cari, Sub(b)
                                                 C(b, "txtSube").Text = "MERKEZ"
                                                 SatirEkle(b, "Çek", "100,00", Cek("31.12.2030"))
                                                 SatirEkle(b, "Senet", "200,00", Senet())
                                                 SatirEkle(b, "Kredi Kartı", "300,00", Sub(h)
                                                                                          C(h, "txtKKBankaAdi").Text = "DEMO BANKASI"
                                                                                          C(h, "txtKKKartAdi").Text = "BONUS"
                                                                                          C(h, "txtKKTaksit").Text = "3"
                                                                                      End Sub)
                                                 SatirEkle(b, "EFT/Havale", "400,00")
                                                 b.Close()
                                             End Sub)
        Dim ind = BordroInd()
        ' Every line gets a due date. Only the cheque's was set, and the other three carry today's
        ' date.
        Assert.Equal("Çek|100|31.12.2030 / Senet|200|" & Date.Now.ToString("dd.MM.yyyy") & " / Kredi Kartı|300|" & Date.Now.ToString("dd.MM.yyyy") & " / EFT/Havale|400|" & Date.Now.ToString("dd.MM.yyyy"),
                     Satir("SELECT ISLEMTIPI, TUTAR, VADE FROM TBLBORDROHAREKET ORDER BY IND"))
        ' Line INDs in insertion order, used to tie each movement row to its voucher line.
        Dim satirlar = Satir("SELECT IND FROM TBLBORDROHAREKET ORDER BY IND").Split({" / "}, StringSplitOptions.None)
        ' The cheque movement points to the header and to its line, and its portfolio number
        ' equals the line IND. Its status is Portföye Girdi and it is unlocked.
        Assert.Equal(String.Format("C-1|100|{0}|{1}|{1}|Portföye Girdi|False", ind, satirlar(0)), Satir("SELECT CEKNO, TUTAR, BELGEIND, SATIRIND, PORTFOYNO, DURUM, KILIT FROM TBLCEKHAREKETLERI"))
        Assert.Equal(String.Format("ALICI|200|{0}|{1}|{1}|Portföye Girdi|False", ind, satirlar(1)), Satir("SELECT KESIDEEDEN, TUTAR, BELGEIND, SATIRIND, PORTFOYNO, DURUM, KILIT FROM TBLSENETHAREKETLERI"))
        ' Three instalments of 300 give an instalment amount of 100.
        Assert.Equal(String.Format("{0}|Cari Giriş Bordrosu|BONUS|3|300|100", satirlar(2)), Satir("SELECT SATIRIND, BELGETIPI, KARTADI, TAKSIT, TUTAR, TAKSITTUTARI FROM TBLKREDIKARTIHAREKETLERI"))
        ' The EFT line becomes a bank movement typed EFT/Havale Giriş, with 400 on BORC.
        Assert.Equal(String.Format("{0}|EFT/Havale Giriş|400|0|TL", satirlar(3)), Satir("SELECT SATIRIND, BELGETIPI, BORC, ALACAK, PARABIRIMI FROM TBLBANKAHAREKETLERI"))
        ' One customer movement for the whole voucher: 100 + 200 + 300 + 400 = 1000 on ALACAK.
        Assert.Equal("0|1000", Satir("SELECT BORC, ALACAK FROM TBLCARIHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub IadeBordrosuCariHareketiniTersYazar()
        Dim cari = YeniCari("ALICI")
        For Each tip In {"Cari Giriş Bordrosu (İade)", "Cari Çıkış Bordrosu (İade)"}
            Bordro(tip, cari, Sub(b)
                                  C(b, "txtSube").Text = "MERKEZ"
                                  SatirEkle(b, "Nakit", "80,00")
                                  b.Close()
                              End Sub)
        Next
        ' Returns reverse the normal direction. The entry return puts 80 on the card's BORC and
        ' the exit return puts it on ALACAK, and the cash box mirrors this on CIKAN and GIREN.
        Assert.Equal("Cari Giriş Bordrosu (İade)|80|0 / Cari Çıkış Bordrosu (İade)|0|80", Satir("SELECT BELGETIPI, BORC, ALACAK FROM TBLCARIHAREKETLERI ORDER BY IND"))
        Assert.Equal("Cari Giriş Bordrosu (İade)|0|80 / Cari Çıkış Bordrosu (İade)|80|0", Satir("SELECT BELGETIPI, GIREN, CIKAN FROM TBLKASAHAREKETLERI ORDER BY IND"))
        Assert.Empty(iz.Mesajlar)
    End Sub

    <Fact>
    Public Sub AcilanBordroKasasiniVeSatirlariniGetirir()
        ' A second box in branch 1, so the reopened voucher must bring back the box it chose, not
        ' the first one.
        Yaz("INSERT INTO TBLKASALAR (SUBEIND, KASA) VALUES (?, ?)", 1, "KASA 2")
        Dim cari = YeniCari("ALICI")
        Bordro("Cari Çıkış Bordrosu", cari, Sub(b)
                                                 C(b, "txtSube").Text = "MERKEZ"
                                                 C(b, "txtKasa").Text = "KASA 2"
                                                 SatirEkle(b, "Nakit", "75,00")
                                                 b.Close()
                                             End Sub)
        Dim gorulen As String = Nothing
        ' Card 0 with a stored IND: the card and every other field must come from the voucher.
        Bordro("Cari Çıkış Bordrosu", 0, Sub(b)
                                              gorulen = String.Join(" ", b.CARIIND.Text, C(b, "txtCariAdi").Text, C(b, "txtBelgeNo").Text, C(b, "txtSube").Text, Liste(C(b, "txtKasa")), C(b, "txtKasa").Text, Gw(b).DataRowCount, b.txtAnaToplam.Text)
                                              b.Close()
                                          End Sub, BordroInd())
        ' txtBelgeNo holds the year and counter without the series prefix, and the box list holds
        ' both boxes.
        Assert.Equal(String.Join(" ", cari, "ALICI", Date.Now.Year & "00000001", "MERKEZ", "MERKEZ,KASA 2", "KASA 2", 1, "75,00"), gorulen)
        Assert.Equal("KASA 2|75", Satir("SELECT KASA, CIKAN FROM TBLKASAHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub BosBordroKapanincaSilinir()
        Bordro("Cari Giriş Bordrosu", YeniCari("ALICI"), Sub(b) b.Close())
        ' A voucher closed with no lines leaves neither its header nor a customer movement.
        Assert.Equal("0|0", Satir("SELECT (SELECT COUNT(*) FROM TBLBORDROBASLIK), (SELECT COUNT(*) FROM TBLCARIHAREKETLERI)"))
    End Sub

    <Fact>
    Public Sub FaturaKapatanBordroTutarTamsaKilitlenirDegilseUyarir()
        Dim cari = YeniCari("ALICI")
        ' An unlocked sales invoice for the card. Its IND is linked to the voucher below.
        Dim fatura = CInt(Yaz("INSERT INTO TBLFATBASLIK (FATURATIPI, CARIIND, KILIT) VALUES ('Satış Faturası', ?, 'False'); SELECT SCOPE_IDENTITY()", cari))
        Dim b As New IF_frmCariBordro
        acik.Add(b)
        ' As the sales invoice's "Fatura Kapatma" opens it.
        b.txtKalanTutar.Text = "300,00"
        b.txtTahsilatTutari.Text = "300,00"
        b.txtKalanTutar.Visible = True
        b.lblKalanTutar.Visible = True
        b.KAPATILANFATURAIND.Text = fatura
        ' The instance ShowBelge, taking the IND first. It only loads the voucher, which
        ' ShowDialog then shows below.
        b.ShowBelge(0, "Cari Giriş Bordrosu", cari)
        Dim kalan As String = Nothing
        Ac(Of IF_frmCariBordro)(Sub(f)
                                    C(f, "txtSube").Text = "MERKEZ"
                                    SatirEkle(f, "Nakit", "200,00")
                                    ' Closing after collecting 200 of 300 is refused. The message
                                    ' reports 100,00 TL short, and the voucher stays open.
                                    f.Close()
                                    ' Read after the refused Close: the remaining amount is 100,00
                                    ' and the form is still visible.
                                    kalan = f.txtKalanTutar.Text & " " & f.Visible
                                    SatirEkle(f, "Nakit", "100,00")
                                    ' The second line brings the total to 300, so this Close
                                    ' succeeds and ends ShowDialog.
                                    f.Close()
                                End Sub)
        b.ShowDialog()
        HataVarsa()
        Assert.Equal("100,00 True", kalan)
        Assert.Equal({"100,00 TL Eksik Tahsil Ettiniz!"}, iz.Mesajlar)
        Assert.Equal("True", Satir("SELECT KILIT FROM TBLFATBASLIK"))
        ' A full collection locks the invoice and the voucher, records the invoice in ALTBELGEIND,
        ' and totals 300.
        Assert.Equal("True|" & fatura & "|300", Satir("SELECT KILIT, ALTBELGEIND, GENELTOPLAM FROM TBLBORDROBASLIK"))
        ' Reopened, the voucher that closed an invoice is locked.
        Dim kilit As String = Nothing
        Bordro("Cari Giriş Bordrosu", 0, Sub(f)
                                              ' The header group, the grid and both line menu
                                              ' items must all be disabled.
                                              kilit = String.Join(" ", C(f, "GroupControl1").Enabled, C(f, "FATURAGRIDCONTROL").Enabled, C(f, "YeniSatırEkleToolStripMenuItem").Enabled, C(f, "SeçiliSatırlarıSilToolStripMenuItem").Enabled)
                                              f.Close()
                                          End Sub, BordroInd())
        Assert.Equal("False False False False", kilit)
    End Sub

    <Fact>
    Public Sub GriddeDuzenlenenSatirHareketiniGunceller()
        Dim cari = YeniCari("ALICI")
        Bordro("Cari Giriş Bordrosu", cari, Sub(b)
                                                 C(b, "txtSube").Text = "MERKEZ"
                                                 SatirEkle(b, "Nakit", "100,00")
                                                 SatirEkle(b, "Çek", "50,00", Cek("01.06.2030"))
                                                 Dim g = Gw(b)
                                                 g.FocusedRowHandle = 0
                                                 ' Editing the amount in the grid writes it to the
                                                 ' line and to its cash movement.
                                                 g.SetFocusedRowCellValue("TUTAR", 120D)
                                                 ' A zero amount is refused and the stored one comes back.
                                                 g.SetFocusedRowCellValue("TUTAR", 0D)
                                                 ' The refused zero leaves 120 in the cell, and the
                                                 ' message for it is asserted below.
                                                 Assert.Equal(120D, CDec(g.GetFocusedRowCellValue("TUTAR")))
                                                 g.FocusedRowHandle = 1
                                                 ' Ten days on the cheque line moves its due date ten
                                                 ' days past the original. The original date stays in
                                                 ' ORJVADE, and the cheque movement takes the new
                                                 ' one.
                                                 g.SetFocusedRowCellValue("GUN", 10)
                                                 b.Close()
                                             End Sub)
        Assert.Equal({"Tutar Alanına '0' Değeri Giremezsiniz!"}, iz.Mesajlar)
        Assert.Equal("Nakit|0|120 / Çek|10|50", Satir("SELECT ISLEMTIPI, GUN, TUTAR FROM TBLBORDROHAREKET ORDER BY IND"))
        Assert.Equal("11.06.2030|01.06.2030", Satir("SELECT VADE, ORJVADE FROM TBLBORDROHAREKET WHERE ISLEMTIPI = 'Çek'"))
        Assert.Equal("11.06.2030", Satir("SELECT VADE FROM TBLCEKHAREKETLERI"))
        Assert.Equal("120", Satir("SELECT GIREN FROM TBLKASAHAREKETLERI"))
        ' One customer movement for both lines: 120 + 50 = 170.
        Assert.Equal("0|170", Satir("SELECT BORC, ALACAK FROM TBLCARIHAREKETLERI"))
    End Sub

    ' A cheque line whose movement is locked (endorsed on) and a cash line.
    Private Function KilitliCekliBordro(cari As Integer) As Integer
        Bordro("Cari Giriş Bordrosu", cari, Sub(b)
                                                 C(b, "txtSube").Text = "MERKEZ"
                                                 SatirEkle(b, "Nakit", "100,00")
                                                 SatirEkle(b, "Çek", "50,00", Cek())
                                                 b.Close()
                                             End Sub)
        ' Locks every cheque movement, which here is the only one.
        Yaz("UPDATE TBLCEKHAREKETLERI SET KILIT = 'True'")
        Return BordroInd()
    End Function

    <Fact>
    Public Sub SeciliSatirlarHareketleriyleSilinirKilitliCekKalir()
        Dim cari = YeniCari("ALICI")
        Bordro("Cari Giriş Bordrosu", 0, Sub(b)
                                              Gw(b).SelectRow(0)
                                              Gw(b).SelectRow(1)
                                              ' After iz confirms, the cash line goes together
                                              ' with its cash movement. The locked cheque stays
                                              ' and its own message appears.
                                              Tikla(b, "SeçiliSatırlarıSilToolStripMenuItem")
                                              b.Close()
                                          End Sub, KilitliCekliBordro(cari))
        Assert.Equal("Çek", Satir("SELECT ISLEMTIPI FROM TBLBORDROHAREKET"))
        Assert.Equal("0|1", Satir("SELECT (SELECT COUNT(*) FROM TBLKASAHAREKETLERI), (SELECT COUNT(*) FROM TBLCEKHAREKETLERI)"))
        Assert.Equal({"Seçilen Satır(ları) Silmek İstediğinizden Emin misiniz?", "Bu Çek Başka Bir Belgeyle İlişkilendirilmiştir. Silmek İçin Bir Üst Belgeyi İptal Etmelisiniz!"}, iz.Mesajlar)
    End Sub

    <Fact>
    Public Sub BelgeKilitliCekVarkenSilinmezYoksaTumHareketleriyleSilinir()
        Dim ind = KilitliCekliBordro(YeniCari("ALICI"))
        Dim say = "SELECT (SELECT COUNT(*) FROM TBLBORDROBASLIK), (SELECT COUNT(*) FROM TBLBORDROHAREKET), (SELECT COUNT(*) FROM TBLCARIHAREKETLERI), (SELECT COUNT(*) FROM TBLKASAHAREKETLERI), (SELECT COUNT(*) FROM TBLCEKHAREKETLERI)"
        Bordro("Cari Giriş Bordrosu", 0, Sub(b)
                                              ' Cancelling is refused while a locked movement
                                              ' exists, so every count stays as it was.
                                              Tikla(b, "BelgeyiİptalEtToolStripMenuItem")
                                              b.Close()
                                          End Sub, ind)
        Assert.Equal("1|2|1|1|1", Satir(say))
        Assert.Equal("Bu Belgede Kilitli Hareketler Var. Belgeyi İptal Etmek İçin Önce Kilitli Hareketleri İptal Etmelisiniz!", iz.Mesajlar.Last())
        Yaz("UPDATE TBLCEKHAREKETLERI SET KILIT = 'False'")
        ' The action never closes the voucher, so cancelling must close it. Otherwise the timer
        ' closes it after 20 s and HataVarsa fails the test.
        Bordro("Cari Giriş Bordrosu", 0, Sub(b) Tikla(b, "BelgeyiİptalEtToolStripMenuItem"), ind)
        Assert.Equal("0|0|0|0|0", Satir(say))
    End Sub

    <Fact>
    Public Sub CikisBordrosuEftSatiriBelgeyleSilinir()
        Bordro("Cari Çıkış Bordrosu", YeniCari("SATICI"), Sub(b)
                                                               C(b, "txtSube").Text = "MERKEZ"
                                                               SatirEkle(b, "EFT/Havale", "90,00")
                                                               b.Close()
                                                           End Sub)
        ' An exit voucher paying by EFT writes 90 on the bank movement's ALACAK.
        Assert.Equal("0|90", Satir("SELECT BORC, ALACAK FROM TBLBANKAHAREKETLERI"))
        ' As above, cancelling the voucher has to close it.
        Bordro("Cari Çıkış Bordrosu", 0, Sub(b) Tikla(b, "BelgeyiİptalEtToolStripMenuItem"), BordroInd())
        Assert.Equal("0|0", Satir("SELECT (SELECT COUNT(*) FROM TBLBORDROHAREKET), (SELECT COUNT(*) FROM TBLBANKAHAREKETLERI)"))
    End Sub

    <Fact>
    Public Sub CikisBordrosuPortfoydenCekVeSenetCiroEder()
        Dim alici = YeniCari("ALICI"), satici = YeniCari("SATICI")
        Bordro("Cari Giriş Bordrosu", alici, Sub(b)
                                                  C(b, "txtSube").Text = "MERKEZ"
                                                  SatirEkle(b, "Çek", "100,00", Cek("31.12.2030"))
                                                  SatirEkle(b, "Senet", "200,00", Senet("30.11.2030"))
                                                  b.Close()
                                              End Sub)
        Dim giris = BordroInd()
        ' Portfolio numbers of the two entry lines: the cheque first, then the note.
        Dim portfoy = Satir("SELECT PORTFOYNO FROM TBLBORDROHAREKET ORDER BY IND").Split({" / "}, StringSplitOptions.None)
        ' On an exit voucher, adding a cheque or note line opens a portfolio picker. Here the
        ' first row is selected and taken.
        iz.Ac(Of IF_frmPortfoydenCekCik)(Sub(p) Sonra(p, Sub()
                                                             Gw(p, "PORTFOYDEKICEKLERGW").SelectRow(0)
                                                             Tikla(p, "btnTahsilEt")
                                                         End Sub))
        iz.Ac(Of IF_frmPortfoydenSenetCik)(Sub(p) Sonra(p, Sub()
                                                               ' The note picker's grid has the same name as the
                                                               ' cheque picker's.
                                                               Gw(p, "PORTFOYDEKICEKLERGW").SelectRow(0)
                                                               Tikla(p, "btnTahsilEt")
                                                           End Sub))
        Bordro("Cari Çıkış Bordrosu", satici, Sub(b)
                                                   C(b, "txtSube").Text = "MERKEZ"
                                                   For Each tip In {"Çek", "Senet"}
                                                       ' Only the type is set and no confirm button is
                                                       ' clicked. The line still ends with the chosen
                                                       ' item's amount and portfolio number.
                                                       iz.Ac(Of IF_BordroHareketEkle)(Sub(h) Sonra(h, Sub() C(h, "txtIslemTipi").Text = tip))
                                                       Tikla(b, "YeniSatırEkleToolStripMenuItem")
                                                   Next
                                                   b.Close()
                                               End Sub)
        Dim cikis = BordroInd()
        ' The exit lines carry the seller's IND, the original amounts and the entry lines'
        ' portfolio numbers.
        Assert.Equal(String.Format("Çek|{0}|100|{1} / Senet|{0}|200|{2}", satici, portfoy(0), portfoy(1)), Satir("SELECT ISLEMTIPI, CARIIND, TUTAR, PORTFOYNO FROM TBLBORDROHAREKET WHERE BELGEIND = ? ORDER BY IND", cikis))
        Dim satirlar = Satir("SELECT IND FROM TBLBORDROHAREKET WHERE BELGEIND = ? ORDER BY IND", cikis).Split({" / "}, StringSplitOptions.None)
        ' Endorsing locks the entry movement and adds a second one with status Ciro Edildi,
        ' pointing to the exit voucher's line.
        Assert.Equal(String.Format("{0}|Portföye Girdi|True|{1}|{2} / {3}|Ciro Edildi|False|{4}|{5}", giris, alici, portfoy(0), cikis, satici, satirlar(0)), Satir("SELECT BELGEIND, DURUM, KILIT, CARIIND, SATIRIND FROM TBLCEKHAREKETLERI ORDER BY IND"))
        Assert.Equal(String.Format("{0}|Portföye Girdi|True|{1} / {2}|Ciro Edildi|False|{3}", giris, portfoy(1), cikis, satirlar(1)), Satir("SELECT BELGEIND, DURUM, KILIT, SATIRIND FROM TBLSENETHAREKETLERI ORDER BY IND"))
        ' The seller is debited 100 + 200 = 300.
        Assert.Equal("300|0", Satir("SELECT BORC, ALACAK FROM TBLCARIHAREKETLERI WHERE BELGEIND = ?", cikis))
    End Sub

    <Fact>
    Public Sub CikisBordrosuIptalindeCiroEdilenlerinHepsininKilidiAcilir()
        Dim alici = YeniCari("ALICI"), satici = YeniCari("SATICI")
        Bordro("Cari Giriş Bordrosu", alici, Sub(b)
                                                  C(b, "txtSube").Text = "MERKEZ"
                                                  For i = 1 To 2
                                                      SatirEkle(b, "Çek", "100,00", Cek("31.12.2030"))
                                                      SatirEkle(b, "Senet", "200,00", Senet("30.11.2030"))
                                                  Next
                                                  b.Close()
                                              End Sub)
        ' Both cheques and both notes are endorsed onto one exit voucher, which is then cancelled.
        Dim hepsi = Sub(p As Form) Sonra(p, Sub()
                                                For i = 0 To Gw(p, "PORTFOYDEKICEKLERGW").DataRowCount - 1
                                                    Gw(p, "PORTFOYDEKICEKLERGW").SelectRow(i)
                                                Next
                                                Tikla(p, "btnTahsilEt")
                                            End Sub)
        iz.Ac(Of IF_frmPortfoydenCekCik)(Sub(p) hepsi(p))
        iz.Ac(Of IF_frmPortfoydenSenetCik)(Sub(p) hepsi(p))
        Bordro("Cari Çıkış Bordrosu", satici, Sub(b)
                                                   C(b, "txtSube").Text = "MERKEZ"
                                                   For Each tip In {"Çek", "Senet"}
                                                       iz.Ac(Of IF_BordroHareketEkle)(Sub(h) Sonra(h, Sub() C(h, "txtIslemTipi").Text = tip))
                                                       Tikla(b, "YeniSatırEkleToolStripMenuItem")
                                                   Next
                                                   b.Close()
                                               End Sub)
        Dim cikis = BordroInd()
        ' Both entry cheques are locked by the endorsement.
        Assert.Equal("True / True", Satir("SELECT KILIT FROM TBLCEKHAREKETLERI WHERE DURUM = 'Portföye Girdi' ORDER BY IND"))
        Bordro("Cari Çıkış Bordrosu", satici, Sub(b) Tikla(b, "BelgeyiİptalEtToolStripMenuItem"), cikis)
        ' Cancelling unlocks every endorsed cheque and note, not just the first one.
        Assert.Equal("False / False", Satir("SELECT KILIT FROM TBLCEKHAREKETLERI WHERE DURUM = 'Portföye Girdi' ORDER BY IND"))
        Assert.Equal("False / False", Satir("SELECT KILIT FROM TBLSENETHAREKETLERI WHERE DURUM = 'Portföye Girdi' ORDER BY IND"))
    End Sub
End Class

''' <summary>The line editors and the cheque/note details, as the voucher opens them.</summary>
Public Class BordroSatirDuzenleTests
    Inherits CariTestTemeli

    ' A new Giriş voucher (branch MERKEZ) for a new card "ALICI" with one line of the given kind;
    ' islem then acts on the voucher with that line focused, and the voucher is closed.
    Private Sub TekSatirla(tip As String, tutar As String, doldur As Action(Of IF_BordroHareketEkle), islem As Action(Of IF_frmCariBordro))
        Bordro("Cari Giriş Bordrosu", YeniCari("ALICI"), Sub(b)
                                                           C(b, "txtSube").Text = "MERKEZ"
                                                           SatirEkle(b, tip, tutar, doldur)
                                                           ' Focuses the only line, so the menu items act on
                                                           ' it.
                                                           Gw(b).FocusedRowHandle = 0
                                                           islem(b)
                                                           b.Close()
                                                       End Sub)
    End Sub

    <Fact>
    Public Sub KrediKartiSatiriYuklenirKaydedilir()
        Dim gorulen As String = Nothing
        TekSatirla("Kredi Kartı", "300,00", Sub(h)
                                                C(h, "txtKKBankaAdi").Text = "DEMO BANKASI"
                                                C(h, "txtKKKartAdi").Text = "BONUS"
                                                C(h, "txtKKKartNo").Text = "4444"
                                                C(h, "txtKKTaksit").Text = "3"
                                            End Sub,
                   Sub(b)
                       ' Opens a non-modal editor, which Gosterilen then finds.
                       Tikla(b, "SatırDüzenleToolStripMenuItem")
                       Dim d = Gosterilen(Of IF_frmBordroKrediKartDuzenle)()
                       gorulen = String.Join(" ", Liste(C(d, "txtKKBankaAdi")), C(d, "txtKKBankaAdi").Text, C(d, "txtKKKartAdi").Text, C(d, "txtKKKartNo").Text, C(d, "txtKKTaksit").Text, C(d, "txtKKTutar").Text)
                       C(d, "txtKKTutar").Text = "600"
                       C(d, "txtKKTaksit").Text = "Tek Çekim"
                       ' An amount of 600 with Tek Çekim gives one instalment of 600, and the
                       ' description ends with Taksit:Tek Çekim.
                       Tikla(d, "SimpleButton1")
                       ' False: saving hides or closes the editor.
                       gorulen &= " " & d.Visible
                   End Sub)
        Assert.Equal("DEMO BANKASI DEMO BANKASI BONUS 4444 3 300 False", gorulen)
        Assert.Equal("600|DEMO BANKASI/BONUS/4444//Taksit:Tek Çekim", Satir("SELECT TUTAR, ACIKLAMA FROM TBLBORDROHAREKET"))
        Assert.Equal("600|1|600", Satir("SELECT TUTAR, TAKSIT, TAKSITTUTARI FROM TBLKREDIKARTIHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub SenetSatiriYuklenirKaydedilir()
        Dim gorulen As String = Nothing
        TekSatirla("Senet", "200,00", Senet("30.11.2030"),
                   Sub(b)
                       Tikla(b, "SatırDüzenleToolStripMenuItem")
                       Dim d = Gosterilen(Of IF_frmBordroSenetDuzenle)()
                       ' The amount field is enabled while the note is unlocked.
                       gorulen = String.Join(" ", C(d, "txtSenetKesideEden").Text, C(d, "txtSenetSehir").Text, C(d, "txtSenetVade").Text, C(d, "txtSenetTutar").Text, C(d, "txtSenetTutar").Enabled)
                       C(d, "txtSenetTutar").Text = "250"
                       C(d, "txtSenetSehir").Text = "İZMİR"
                       Tikla(d, "SimpleButton1")
                   End Sub)
        Assert.Equal("ALICI ANKARA 30.11.2030 200 True", gorulen)
        Assert.Equal("250", Satir("SELECT TUTAR FROM TBLBORDROHAREKET"))
        ' The city and the new amount reach the note movement as well.
        Assert.Equal("İZMİR|250", Satir("SELECT SEHIR, TUTAR FROM TBLSENETHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub CekSatiriYuklenirKaydedilirKilitliyseAlanlarKapali()
        Dim gorulen As New List(Of String)
        TekSatirla("Çek", "100,00", Cek("31.12.2030"),
                   Sub(b)
                       Tikla(b, "SatırDüzenleToolStripMenuItem")
                       Dim d = Gosterilen(Of IF_frmBordroCekDuzenle)()
                       gorulen.Add(String.Join(" ", C(d, "txtCekBankaAdi").Text, C(d, "txtCekNo").Text, C(d, "txtCekVade").Text, C(d, "txtCekTutar").Text, C(d, "txtCekNo").Enabled))
                       C(d, "txtCekNo").Text = "C-2"
                       C(d, "txtCekTutar").Text = "110"
                       Tikla(d, "SimpleButton1")
                       ' Locks the cheque movement between the two edits.
                       Yaz("UPDATE TBLCEKHAREKETLERI SET KILIT = 'True'")
                       Gw(b).FocusedRowHandle = 0
                       Tikla(b, "SatırDüzenleToolStripMenuItem")
                       d = Gosterilen(Of IF_frmBordroCekDuzenle)()
                       ' Once the cheque is locked, number and amount are disabled while the note
                       ' field stays editable.
                       gorulen.Add(String.Join(" ", C(d, "txtCekNo").Text, C(d, "txtCekNo").Enabled, C(d, "txtCekTutar").Enabled, C(d, "txtCekNot").Enabled))
                       d.Close()
                   End Sub)
        Assert.Equal({"DEMO BANKASI C-1 31.12.2030 100 True", "C-2 False False True"}, gorulen)
        ' The description joins the cheque fields with "/", empty ones included, and ends with
        ' "Not: ".
        Assert.Equal("110|DEMO BANKASI///C-2/ALICI//Not: ", Satir("SELECT TUTAR, ACIKLAMA FROM TBLBORDROHAREKET"))
        Assert.Equal("C-2|110", Satir("SELECT CEKNO, TUTAR FROM TBLCEKHAREKETLERI"))
    End Sub

    <Fact>
    Public Sub CekSenetDetaylariPortfoyNoIleListelenir()
        Dim gorulen As String = Nothing
        TekSatirla("Çek", "100,00", Cek(),
                   Sub(b)
                       Tikla(b, "ÇekSenetDetaylarıGösterToolStripMenuItem")
                       Dim d = Gosterilen(Of IF_frmCekSenetDetaylari)()
                       Dim g = Gw(d, "PORTFOYDEKICEKLERGW")
                       ' One portfolio row, listing the cheque number and the card title.
                       gorulen = g.DataRowCount & " " & g.GetRowCellValue(0, "CEKNO") & " " & g.GetRowCellValue(0, "FIRMAUNVANI")
                       d.Close()
                   End Sub)
        Assert.Equal("1 C-1 ALICI", gorulen)
    End Sub
End Class

''' <summary>Print and document settings from the voucher.</summary>
Public Class BordroYazdirAyarTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub AyarlarVeYazdirBordroylaAcilir()
        Dim klasor = IO.Path.Combine(TestDb.Klasor, "dizayn")
        IO.Directory.CreateDirectory(klasor)
        ' A design folder holding one report file. The print dialog lists it by its name without
        ' .frx.
        IO.File.WriteAllText(IO.Path.Combine(klasor, "Tahsilat Makbuzu.frx"), "<Report/>")
        Dim cari = YeniCari("ALICI")
        Dim gorulen As New List(Of String)
        Bordro("Cari Giriş Bordrosu", cari, Sub(b)
                                                 Tikla(b, "BelgeAyarlarıToolStripMenuItem")
                                                 Dim a = Gosterilen(Of IF_frmBelgeAyarlari)()
                                                 ' Type, series CRB and currency TL, as the
                                                 ' constructor put them into the registry.
                                                 gorulen.Add(a.BELGETIPI.Text & " " & C(a, "txtSeri").Text & " " & C(a, "txtParaBirimi").Text)
                                                 a.Close()
                                                 ' With no design folder set, printing only shows a
                                                 ' message.
                                                 Tikla(b, "BelgeYazdırToolStripMenuItem")
                                                 ' Sets the folder under AYAR for the second attempt.
                                                 ' Dispose removes the value again.
                                                 Microsoft.Win32.Registry.CurrentUser.CreateSubKey(AYAR).SetValue("CRBGIRDIZAYN", klasor)
                                                 Tikla(b, "BelgeYazdırToolStripMenuItem")
                                                 Dim y = Gosterilen(Of IF_frmBelgeYazdir)()
                                                 ' The print dialog receives the voucher's IND, card
                                                 ' and type.
                                                 gorulen.Add(String.Join(" ", y.BELGEIND.Text = b.IND.Text, y.CARIIND.Text, y.BELGETIPI.Text, Gw(y, "DIZAYNGW").GetRowCellValue(0, "DIZAYN")))
                                                 y.Close()
                                                 b.Close()
                                             End Sub)
        Assert.Equal({"Cari Giriş Bordrosu CRB TL", "True " & cari & " Cari Giriş Bordrosu Tahsilat Makbuzu"}, gorulen)
        Assert.Equal({"Dizayn Klasörü Boş! Belge Ayarlarından Dizayn Klasörü Seçiniz."}, iz.Mesajlar)
    End Sub
End Class

''' <summary>The customer transfer (IF_frmCariVirman).</summary>
Public Class CariVirmanTests
    Inherits CariTestTemeli

    <Fact>
    Public Sub SecicidenYeniVirmanHedefGeriVerilirKaydedilir()
        Dim kaynak = YeniCari("KAYNAK"), hedef = YeniCari("HEDEF")
        ' With this type, btnTamam opens a new transfer with the chosen card as the source.
        Dim ara = Secici("Cari Virman Çıkış Carisi")
        Gw(ara, "CARIKARTARAGW").FocusedRowHandle = Sira(Gw(ara, "CARIKARTARAGW"), kaynak)
        Dim gorulen As String = Nothing, virmanlar = 0
        Ac(Of IF_frmCariVirman)(Sub(v)
                                    virmanlar += 1
                                    ' Counts every transfer window. A second one is closed at
                                    ' once, and the assert on the count then fails.
                                    If virmanlar > 1 Then v.Close() : Return
                                    gorulen = String.Join(" ", Liste(C(v, "txtParaBirimi")), C(v, "txtParaBirimi").Text, C(v, "txtBelgeTarihi").Text, C(v, "txtBelgeSeri").Text & C(v, "txtBelgeNo").Text, C(v, "txtCikisCariAdi").Text)
                                    ' Pressing the entry card's button opens a second picker,
                                    ' which the handler below answers.
                                    Dugme(C(v, "txtGirisCariKodu"))
                                    gorulen &= " " & C(v, "txtGirisCariAdi").Text
                                    C(v, "txtNakitTutar").Text = "250,00"
                                    Tikla(v, "BelgeKaydetToolStripMenuItem")
                                End Sub)
        ' The picker the transfer opens hands the chosen card back to it (the first picker is left alone).
        Ac(Of IF_frmCariKartAra)(Sub(p)
                                     If p Is ara Then Return
                                     Gw(p, "CARIKARTARAGW").FocusedRowHandle = Sira(Gw(p, "CARIKARTARAGW"), hedef)
                                     Tikla(p, "btnTamam")
                                 End Sub)
        Tikla(ara, "btnTamam")
        HataVarsa()
        Dim no = "VRM" & Date.Now.Year & "00000001"
        ' The currency list, today's date, and a number made of VRM, the year and 00000001.
        Assert.Equal("TL,USD,EUR TL " & Date.Now.ToString("dd.MM.yyyy") & " " & no & " KAYNAK HEDEF", gorulen)
        Assert.Equal(1, virmanlar)
        Assert.False(ara.Visible)
        Assert.Equal(String.Format("Cari Virman|{0}|250|{1}|HEDEF|{2}|KAYNAK", no, hedef, kaynak), Satir("SELECT BELGETIPI, BELGENO, TUTAR, GIRIS_CARIIND, GIRIS_CARIADI, CIKIS_CARIIND, CIKIS_CARIADI FROM TBLCARIVIRMANHAREKET"))
        ' The source card is credited 250 and the target debited 250, in that order of IND.
        Assert.Equal(String.Format("{0}|{2}|0|250 / {1}|{2}|250|0", kaynak, hedef, no), Satir("SELECT CARIIND, BELGENO, BORC, ALACAK FROM TBLCARIHAREKETLERI WHERE BELGETIPI = 'Cari Virman' ORDER BY IND"))
    End Sub

    ' A stored transfer opened by its IND (the hidden label a host sets before showing it).
    <Fact>
    Public Sub SifirTutarliVirmanKaydedilmez()
        Dim kaynak = YeniCari("KAYNAK"), hedef = YeniCari("HEDEF")
        ' An IND of 0 in the label means a new transfer.
        Virman(0, Sub(v)
                      ' Both cards are set by IND and loaded through the public methods, without a
                      ' picker.
                      C(v, "CIKIS_CARIIND").Text = kaynak.ToString() : v.CIKIS_CARIBILGILERI()
                      C(v, "GIRIS_CARIIND").Text = hedef.ToString() : v.GIRIS_CARIBILGILERI()
                      C(v, "txtNakitTutar").Text = "0,00"
                      ' A zero amount counts as a missing required field, so nothing is written.
                      Tikla(v, "BelgeKaydetToolStripMenuItem")
                      C(v, "txtNakitTutar").Text = ""
                      v.Close()
                  End Sub)
        Assert.Equal({"Zorunlu Alanları Doldurmadan Belgeyi Kayıt Edemezsiniz!"}, iz.Mesajlar)
        Assert.Equal("0|0", Satir("SELECT (SELECT COUNT(*) FROM TBLCARIVIRMANHAREKET), (SELECT COUNT(*) FROM TBLCARIHAREKETLERI)"))
    End Sub

    Private Sub Virman(ind As Object, islem As Action(Of IF_frmCariVirman))
        Dim v As New IF_frmCariVirman
        acik.Add(v)
        ' The hidden IND label is set before ShowDialog, so the form loads that stored transfer,
        ' or a new one for 0.
        C(v, "IND").Text = ind.ToString()
        Ac(Of IF_frmCariVirman)(islem)
        ' Blocks until islem closes the window. acik disposes the form afterwards.
        v.ShowDialog()
        HataVarsa()
    End Sub

    <Fact>
    Public Sub KayitliVirmanAcilirGuncellenirSilinir()
        Dim kaynak = YeniCari("KAYNAK"), hedef = YeniCari("HEDEF")
        ' A stored USD transfer at rate 30 and amount 100. Its movements are inserted below as a
        ' saved transfer would have them.
        Yaz("INSERT INTO TBLCARIVIRMANHAREKET (BELGETIPI,BELGETARIHI,BELGENO,PARABIRIMI,BELGEKURU,ACIKLAMA,OK1,OK2,OK3,PERSONEL,TUTAR,GIRIS_CARIIND,GIRIS_CARIKODU,GIRIS_CARIADI,CIKIS_CARIIND,CIKIS_CARIKODU,CIKIS_CARIADI) VALUES ('Cari Virman',?,'VRM202400000007','USD',30,'İLK','','','','',100,?,'K-HEDEF','HEDEF',?,'K-KAYNAK','KAYNAK')", New Date(2024, 3, 1), hedef, kaynak)
        Dim ind = CInt(Yaz("SELECT IND FROM TBLCARIVIRMANHAREKET"))
        For Each kart In {kaynak, hedef}
            ' The target gets the amount on BORC and the source on ALACAK.
            Yaz("INSERT INTO TBLCARIHAREKETLERI (CARIIND,BELGEIND,BELGETIPI,BELGENO,PARABIRIMI,TARIH,BORC,ALACAK,KUR) VALUES (?,?,'Cari Virman','VRM202400000007','USD',?,?,?,30)", kart, ind, New Date(2024, 3, 1), If(kart = hedef, 100, 0), If(kart = kaynak, 100, 0))
        Next
        Dim gorulen As String = Nothing
        Virman(ind, Sub(v)
                        ' The date is read from EditValue, so the check does not depend on the
                        ' editor's display format.
                        gorulen = String.Join(" ", CDate(C(v, "txtBelgeTarihi").EditValue).ToString("dd.MM.yyyy"), C(v, "txtBelgeSeri").Text & C(v, "txtBelgeNo").Text, C(v, "txtParaBirimi").Text, C(v, "txtNakitTutar").Text, C(v, "txtCikisCariAdi").Text, C(v, "txtGirisCariAdi").Text)
                        C(v, "txtNakitTutar").Text = "120,00"
                        C(v, "txtAciklama").Text = "DÜZELTİLDİ"
                        ' Saving updates the transfer and writes the new amount and description
                        ' into both movements.
                        Tikla(v, "BelgeKaydetToolStripMenuItem")
                        v.Close()
                    End Sub)
        Assert.Equal("01.03.2024 VRM202400000007 USD 100,00 KAYNAK HEDEF", gorulen)
        Assert.Equal("120|DÜZELTİLDİ", Satir("SELECT TUTAR, ACIKLAMA FROM TBLCARIVIRMANHAREKET"))
        Assert.Equal(String.Format("{0}|0|120|DÜZELTİLDİ / {1}|120|0|DÜZELTİLDİ", kaynak, hedef), Satir("SELECT CARIIND, BORC, ALACAK, ACIKLAMA FROM TBLCARIHAREKETLERI ORDER BY IND"))
        ' The counts below show this item removing the transfer and its movements. The action
        ' never closes the form, so the item must.
        Virman(ind, Sub(v) Tikla(v, "BelgeToolStripMenuItem1"))
        Assert.Equal("0|0", Satir("SELECT (SELECT COUNT(*) FROM TBLCARIVIRMANHAREKET), (SELECT COUNT(*) FROM TBLCARIHAREKETLERI)"))
    End Sub
End Class
