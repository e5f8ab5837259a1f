' Example host of the jalnoRen.DBTools dialogs. It does the host program's part: the connection (UDL), the
' login, the company and branch data and the registry keys the dialogs read; then it opens one dialog.
'   jalnoRenExample.exe [udl] [user] [password] [dialog] [argument ...]
' A document type ("Satış Faturası", "Cari Giriş Bordrosu" ...) opens through Belge.ShowBelge(type, IND, CARIIND),
' IND and CARIIND being the next two arguments. A form of the library (IF_frm...) is made with New; each next
' argument, in order, sets a control's Text or a field (NAME=value; a grid takes the rows of a SELECT) or calls
' a method (NAME, or NAME=argument), as the library's own callers do; then the form is shown.
Module Program

    <STAThread>
    Function Main(args As String()) As Integer
        Dim arg = Function(i As Integer, varsayilan As String) If(args.Length > i, args(i), varsayilan)
        OleHelper.UDLFile = arg(0, "Data/connection.udl")
        Dim kullaniciIND = Kullanici.GirisYap(arg(1, "ADMIN"), arg(2, "1234"))
        If Val(kullaniciIND) = 0 Then
            Console.Error.WriteLine("Giriş yapılamadı: " & kullaniciIND)
            Return 1
        End If
        ' FirmaBilgileriniAl clears the user, so the user is set after it.
        OleHelper.FirmaBilgileriniAl()
        OleHelper.UserName = arg(1, "ADMIN")
        OleHelper.UserIND = kullaniciIND
        ' The host's settings keys; a value the user has not saved yet gets the seed's default, since the
        ' dialogs read them without checking (IF_frmBelgeAyarlari saves BelgeAyarlari).
        Dim ilkdesk = Registry.CurrentUser.CreateSubKey("ILKDESK")
        Dim ayarlar = {"BelgeAyarlari", "DEFPB=TL;DEFSUBE=MERKEZ;DEFISLEMTIPI=Toptan;DEFKASA=MERKEZ;FATSERI=FAT;IRSSERI=IRS;FISSERI=FIS;SIPSERI=SIP;TEKSERI=TEK;CRBSERI=CRB",
                       "StokAyar", "BIRIM=ADET;SF1PB=TL;SF2PB=TL;SF3PB=TL;ALISKDVORANI=18;SATISKDVORANI=18;KDVDAHIL=False;FIYATADI=Toptan",
                       "Settings", "KurusSeviyesi=n2",
                       "Tools", "FYTANALIZ_SECILICARI=False;FYTANALIZ_HAREKET=Tümü"}
        For i = 0 To ayarlar.Length - 1 Step 2
            Dim anahtar = ilkdesk.CreateSubKey(ayarlar(i))
            For Each deger In ayarlar(i + 1).Split(";"c).Select(Function(d) d.Split("="c))
                If anahtar.GetValue(deger(0)) Is Nothing Then anahtar.SetValue(deger(0), deger(1))
            Next
            anahtar.Close()
        Next
        Belge.BelgeSeriBilgileri(If(ilkdesk.OpenSubKey("BelgeAyarlari").GetValue("DEFSUBE"), "MERKEZ").ToString)

        Dim ad = arg(3, "Satış Faturası")
        Dim tip = GetType(OleHelper).Assembly.GetType("jalnoRen.DBTools." & ad)
        If tip Is Nothing Then
            Belge.ShowBelge(ad, CInt(arg(4, "0")), CInt(arg(5, "1")))
            Return 0
        End If
        Dim frm As Form = Activator.CreateInstance(tip)
        Dim bayrak = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
        For Each a In args.Skip(4)
            Dim uye = a.Split("="c)(0), deger = If(a.Contains("="), a.Substring(uye.Length + 1), Nothing)
            Dim bilgi = tip.GetMember(uye, bayrak)(0)
            If TypeOf bilgi Is MethodInfo Then
                tip.InvokeMember(uye, bayrak Or BindingFlags.InvokeMethod Or BindingFlags.OptionalParamBinding, Nothing, frm, If(deger Is Nothing, New Object() {}, New Object() {deger}))
            ElseIf TypeOf bilgi Is PropertyInfo Then
                Dim kontrol = DirectCast(bilgi, PropertyInfo).GetValue(frm)
                If TypeOf kontrol Is DevExpress.XtraGrid.GridControl Then kontrol.DataSource = OleHelper.GetDataTable(deger) Else kontrol.Text = deger
            Else
                DirectCast(bilgi, FieldInfo).SetValue(frm, Convert.ChangeType(deger, DirectCast(bilgi, FieldInfo).FieldType))
            End If
        Next
        ' Dialogs their callers open with Show (named as an argument) run as the main window; a dialog that
        ' closed itself while loading (as the callers' Try allows) is not shown.
        If frm.Visible Then Application.Run(frm) Else If Not frm.IsDisposed Then frm.ShowDialog()
        Return 0
    End Function

End Module
