''' <summary>
''' ElzabFG's settings window, driven as the program joins it: New frmAyarlar + Show runs its Load,
''' buttons are clicked and the windows they open are answered by a WinForms timer. Ayarlar.ini is
''' wherever the code puts it (Application.StartupPath + "\Ayarlar.ini"); it is backed up and
''' restored around each test, and so is OleHelper.UDLFile, which the Load changes.
''' </summary>
Public Class ElzabTests
    Implements IDisposable

    ''' <summary>
    ''' Each xUnit test gets a new instance of this class, so these three fields capture the
    ''' settings file path, its bytes and the UDL path before every test. When no file exists yet,
    ''' the backup is Nothing.
    ''' </summary>
    Private ReadOnly yol As String = IO.Path.Combine(Application.StartupPath, "Ayarlar.ini")
    Private ReadOnly yedek As Byte() = If(IO.File.Exists(yol), IO.File.ReadAllBytes(yol), Nothing)
    Private ReadOnly udl As String = OleHelper.UDLFile

    Public Sub Dispose() Implements IDisposable.Dispose
        ' With no backup, the file the test created is deleted; File.Delete does not throw if no
        ' file was created. Otherwise the saved bytes are written back unchanged. The UDL path is
        ' then put back, because the form's Load replaces it.
        If yedek Is Nothing Then IO.File.Delete(yol) Else IO.File.WriteAllBytes(yol, yedek)
        OleHelper.UDLFile = udl
    End Sub

    Private Shared Function Bul(f As Form, ad As String) As Control
        ' Passing True searches nested containers such as group boxes too. Indexing the first
        ' match throws when no control has that name, so a misspelled name fails the test instead
        ' of yielding Nothing.
        Return f.Controls.Find(ad, True)(0)
    End Function

    Private Shared Function Ac() As ElzabFG.frmAyarlar
        Dim f As New ElzabFG.frmAyarlar
        f.Show()
        ' Show raises Load. One DoEvents pass then handles the messages it queued, so the controls
        ' hold their loaded values before the test reads them.
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Checks a source's radio and lets the form's timer switch the panels.</summary>
    Private Shared Sub Sec(f As Form, radyo As String)
        CType(Bul(f, radyo), RadioButton).Checked = True
        ' A single DoEvents would return before the form's timer fires. Pumping for 400 ms,
        ' sleeping 10 ms between passes, gives that timer time to swap the panels.
        Dim son As Date = Now.AddMilliseconds(400)
        Do While Now < son
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Clicks a button (or calls a handler by name, for a button the designer hides) while a timer
    ''' answers what opens: a message box's text is recorded and it is closed, the input box gets
    ''' girdi and OK, any other window goes to pencere and is closed.
    ''' </summary>
    Private Shared Function Tikla(f As Form, dugme As String, Optional girdi As String = "", Optional pencere As Action(Of Form) = Nothing) As List(Of String)
        ' The set starts with every form already open. HashSet.Add returns False for those, so the
        ' Where below yields each new window exactly once and marks it seen in the same step.
        ' ToList copies the list first because closing a form changes OpenForms.
        Dim mesajlar As New List(Of String), gorulen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        ' The WinForms timer ticks on the UI thread. It keeps ticking while PerformClick is
        ' blocked inside a modal loop, because that loop pumps messages. That is how a dialog
        ' opened by the click gets answered.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each p As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) gorulen.Add(x)).ToList()
                                       If p.GetType().Name = "MessageBoxForm" Then
                                           mesajlar.Add(p.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(p))
                                           p.Close()
                                       ElseIf p.GetType() Is GetType(Form) Then
                                           p.Controls.OfType(Of TextBox)().First().Text = girdi
                                           p.DialogResult = DialogResult.OK
                                       Else
                                           ' pencere must be passed whenever the click opens a
                                           ' window of any other type, since with Nothing this
                                           ' call fails inside the tick.
                                           pencere(p)
                                           p.Close()
                                       End If
                                   Next
                               End Sub
            t.Start()
            If dugme.EndsWith("_Click") Then
                ' The handler must be an instance method that is not Public, or GetMethod finds
                ' nothing. It gets the form as sender.
                f.GetType().GetMethod(dugme, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})
            Else
                CType(Bul(f, dugme), Button).PerformClick()
            End If
        End Using
        ' Messages come back in the order their boxes were seen.
        Return mesajlar
    End Function

    <Fact>
    Public Sub KaynakSecKaydetTekrarAcIptal()
        ' radio, its panel, BaglantiTipi, then box=key for each key the source writes
        Dim kaynaklar = {"txtFirebird grpFirebird Firebird txtFirebirdFile=Dosya txtFBUser=User txtFBPass=Pass",
                         "txtGizSoft grpGizSoft GizSoft txtGizURL=GizApiURL txtGizArea=GizApiArea txtGizMemberId=GizMemberId txtGizUsername=GizUsername txtGizPassword=GizPassword txtGizLocationId=GizLocationId",
                         "txtXML grpXML FalconServis txtIPAdres=IPAdres txtPort=Port",
                         "txtMSSQL grpMSSQL MSSQL"}
        ' Each entry splits into radio, panel, expected BaglantiTipi, and then box=key pairs. The
        ' MSSQL entry has no pairs, so only its connection type is checked.
        For Each k In kaynaklar.Select(Function(s) s.Split(" "c))
            Dim f = Ac()
            Sec(f, k(0))
            ' Only the chosen source's panel may be visible. grpEXCEL is never chosen, so it must
            ' be hidden in every round.
            Assert.All({"grpMSSQL", "grpXML", "grpFirebird", "grpGizSoft", "grpEXCEL"}, Sub(g) Assert.Equal(g = k(1), Bul(f, g).Visible))
            For Each a In k.Skip(3).Select(Function(s) s.Split("="c))
                ' Prefixing the key makes each stored value distinct and traceable, e.g. txtPort
                ' gets "d_Port".
                Bul(f, a(0)).Text = "d_" & a(1)
            Next
            ' Saving must show no message and must dispose the form.
            Assert.Empty(Tikla(f, "btnKaydet"))
            Assert.True(f.IsDisposed)
            Dim ini As New ElzabFG.iniDosyasi(yol)
            Assert.Equal(k(2), ini.ReadValue("VeriAyarlari", "BaglantiTipi"))
            ' On reopening, Load must restore the radio and every box from the file just written.
            f = Ac()
            Assert.True(CType(Bul(f, k(0)), RadioButton).Checked)
            For Each a In k.Skip(3).Select(Function(s) s.Split("="c))
                Assert.Equal("d_" & a(1), ini.ReadValue("VeriAyarlari", a(1)))
                Assert.Equal("d_" & a(1), Bul(f, a(0)).Text)
            Next
            f.Close()
        Next
        ' The file's bytes are kept before the cancel button. After Button5, equal bytes prove the
        ' 9999 port never reached the file.
        Dim once As Byte() = IO.File.ReadAllBytes(yol), f2 = Ac()
        Sec(f2, "txtXML")
        Bul(f2, "txtPort").Text = "9999"
        Assert.Empty(Tikla(f2, "Button5"))
        Assert.True(f2.IsDisposed)
        Assert.Equal(once, IO.File.ReadAllBytes(yol))
    End Sub

    <Fact>
    Public Sub FirebirdViewOlusturUrunAdiGoster()
        Dim db As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".fdb")
        Dim cs As String = "DataSource=localhost;Database=" & db & ";User=SYSDBA;Password=masterkey;Charset=UTF8"
        ' A uniquely named temporary database with one product row gives the view something to
        ' read.
        FirebirdSql.Data.FirebirdClient.FbConnection.CreateDatabase(cs)
        Using cn As New FirebirdSql.Data.FirebirdClient.FbConnection(cs)
            cn.Open()
            Call New FirebirdSql.Data.FirebirdClient.FbCommand("CREATE TABLE urunler (ubarkod VARCHAR(30), uad VARCHAR(60), usonsatfiy NUMERIC(15,2))", cn).ExecuteNonQuery()
            Dim ekle As New FirebirdSql.Data.FirebirdClient.FbCommand("INSERT INTO urunler VALUES (?, ?, ?)", cn)
            ' The "?" placeholders bind in order, so b, a and f are only labels.
            ekle.Parameters.AddWithValue("b", "40084725") : ekle.Parameters.AddWithValue("a", "Çikolata Gofret") : ekle.Parameters.AddWithValue("f", 12.5D)
            ekle.ExecuteNonQuery()
        End Using
        Dim ini As New ElzabFG.iniDosyasi(yol)
        ' The connection keys are written before Ac, because the form reads them during Load.
        ini.WriteValue("VeriAyarlari", "Dosya", db) : ini.WriteValue("VeriAyarlari", "User", "SYSDBA") : ini.WriteValue("VeriAyarlari", "Pass", "masterkey")
        Dim f = Ac()
        Sec(f, "txtFirebird")
        Assert.Equal({"BargoX View Başarıyla Oluşturuldu!"}, Tikla(f, "Button3"))
        ' The single message is the product name, read back through the view Button3 just created.
        Assert.Equal({"Çikolata Gofret"}, Tikla(f, "Button7_Click"))
        f.Close()
        ' Pooled connections keep the database open, and DropDatabase would fail without clearing
        ' them.
        FirebirdSql.Data.FirebirdClient.FbConnection.ClearAllPools()
        FirebirdSql.Data.FirebirdClient.FbConnection.DropDatabase(cs)
    End Sub

    <Fact>
    Public Sub VegaViewOnEkiBosGecersizGecerli()
        Dim f = Ac()
        TestDb.Yeni()
        Sec(f, "txtMSSQL")
        ' Two answers to the input box are refused in turn: an empty prefix, then one followed by
        ' "--". The next assertion checks that neither created the view.
        Assert.Equal({"Firma Ön Eki Girmediniz View Oluşturulmadı!"}, Tikla(f, "Button9", ""))
        Assert.Equal({"Geçersiz Firma Ön Eki, View Oluşturulmadı!"}, Tikla(f, "Button9", "F0101 --"))
        Assert.ThrowsAny(Of Exception)(Function() OleHelper.GetDataTable("SELECT * FROM TBLELZABFIYATGOR"))
        Assert.Equal({"Vega View Başarıyla Oluşturuldu!"}, Tikla(f, "Button9", "F0101"))
        Dim r As DataRow = OleHelper.GetDataTable("SELECT barkod, isim, fiyat, PB1 FROM TBLELZABFIYATGOR").Rows.Cast(Of DataRow).Single()
        ' Formatting the price with the invariant culture gives "10.5" whatever the machine's
        ' culture.
        Assert.Equal({"8690000000001", "ORNEK URUN", "10.5", "TL"}, {r(0), r(1), CDec(r(2)).ToString(Globalization.CultureInfo.InvariantCulture), r(3)})
        f.Close()
    End Sub

    <Fact>
    Public Sub GizSoftTokenVeStokBilgi()
        Dim f = Ac()
        Sec(f, "txtGizSoft")
        For Each a In {"txtGizURL=http://127.0.0.1:18431", "txnLpkAgtx=WjbV7X", "txtGizMemberId=1001", "txtGizUsername=demo", "txtGizPassword=demo123"}
            Bul(f, a.Split("="c)(0)).Text = a.Split("="c)(1)
        Next
        ' The message must be the success text, a line break (either ending), and a 32-character
        ' lowercase hex token.
        Assert.Matches("^Başarılı Token Alındı!\r?\n[0-9a-f]{32}$", Tikla(f, "Button10").Single())
        Bul(f, "txtGizPassword").Text = "yanlis"
        ' A wrong password is reported in a message box, not thrown.
        Assert.Contains("Hata - ", Tikla(f, "Button10").Single())
        f.Close()
        Dim r As DataRow = ElzabFG.GizSoftHelper.getGizStokBilgi("http://127.0.0.1:18431", "GizB2C", "1001", "demo", "demo123", "40084725", "1").Rows(0)
        Assert.Equal("Çikolata Gofret", r("urunadi"))
        Assert.Equal(12.5D, CDec(r("fiyat")))
    End Sub

    <Fact>
    Public Sub YardimMesajSonraResimler()
        Dim f = Ac(), resimler As New List(Of Boolean)
        ' The help button shows a message first, then another window. pencere records whether both
        ' picture boxes hold images before the timer closes that window.
        Dim mesaj = Tikla(f, "btnYardım", , Sub(p) resimler.AddRange({"PictureBox1", "PictureBox2"}.Select(Function(ad) CType(Bul(p, ad), PictureBox).Image IsNot Nothing)))
        Assert.StartsWith("Fiyat Gör Default IP", mesaj.Single())
        ' Two entries prove the window opened exactly once.
        Assert.Equal({True, True}, resimler)
        f.Close()
    End Sub
End Class
