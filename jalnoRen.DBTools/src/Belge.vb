Imports System.Data.OleDb
Imports Microsoft.Win32

''' <summary>
''' Opens document forms by document type, maps document type names to table prefixes and to
''' purchase direction, finds the series code for a new document, and writes a stock document header
''' with its lines. Document types are matched against exact Turkish literals, so callers must pass
''' these spellings. StokBelgeOlustur ties the pieces together: BelgeTipi_TABLO picks the TBL…BASLIK
''' and TBL…HAREKET tables, the header insert returns the new IND, each line is inserted against
''' that IND, and ShowBelge then opens the saved document. BELGESERIBUL and BelgeSeriBilgileri read
''' series codes from the company, account and branch tables or from per-user registry settings. All
''' database work goes through OleHelper.
''' </summary>
Public Class Belge
    ''' <summary>
    ''' Connection built from the data-link file path that OleHelper exposes; the methods shown here
    ''' run their queries through OleHelper instead.
    ''' </summary>
    Public Shared cn As New OleDbConnection("File Name = " & OleHelper.UDLFile)
    ''' <summary>
    ''' The three series fields hold the branch's e-invoice, e-archive and e-waybill series after
    ''' BelgeSeriBilgileri runs, and are empty when a lookup fails.
    ''' </summary>
    Public Shared efaturaBELGESERI As String = ""
    Public Shared earsivBELGESERI As String = ""
    Public Shared eirsaliyeBELGESERI As String = ""

    ''' <summary>
    ''' Doubles single quotes so a value can sit inside a '...' literal in the concatenated SQL,
    ''' e.g. O'Neil becomes O''Neil; Nothing becomes an empty string so the concatenation still
    ''' works.
    ''' </summary>
    Private Shared Function SqlMetin(deger As String) As String
        If deger Is Nothing Then Return ""
        Return deger.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Reads a named value under HKCU\ILKDESK\BelgeAyarlari. A missing key or value makes the
    ''' member access throw; BELGESERIBUL catches that and returns an empty series. The Using blocks
    ''' close both keys even though the method returns from inside them.
    ''' </summary>
    Private Shared Function BelgeAyariOku(ad As String) As String
        Using ilk As RegistryKey = Registry.CurrentUser.OpenSubKey("ILKDESK")
            Using ayar As RegistryKey = ilk.OpenSubKey("BelgeAyarlari")
                Return ayar.GetValue(ad).ToString
            End Using
        End Using
    End Function

    Public Shared Sub ShowBelge(_BelgeTipi As String, Optional _BelgeIND As Integer = 0, Optional _CariIND As Integer = 1, Optional _BelgeYenile As Boolean = False)
        Try
            GC.Collect()

            ' The four account-slip types, including their returns, open the account slip form.
            ' ShowBelge is called before ShowDialog so the form has loaded the document before it
            ' appears modally. Dispose is needed because a form shown with ShowDialog is not
            ' disposed when it closes.
            If _BelgeTipi = "Cari Giriş Bordrosu" Or _BelgeTipi = "Cari Çıkış Bordrosu" Or _BelgeTipi = "Cari Çıkış Bordrosu (İade)" Or _BelgeTipi = "Cari Giriş Bordrosu (İade)" Then
                With New IF_frmCariBordro
                    .ShowBelge(_BelgeIND, _BelgeTipi, _CariIND)
                    .ShowDialog()
                    .Dispose()
                End With
            End If

            ' Stock document types open the stock document form; a type in neither list opens
            ' nothing. _BelgeYenile is passed through, and StokBelgeOlustur sets it to True when
            ' it opens a newly saved document.
            If (_BelgeTipi = "Satış Faturası" Or _BelgeTipi = "Satış Faturası (İade)" Or _BelgeTipi = "Çıkış Fişi" Or _BelgeTipi = "Çıkış Fişi (İade)" Or _BelgeTipi = "Alış Faturası" Or _BelgeTipi = "Alış Faturası (İade)" Or _BelgeTipi = "Giriş Fişi" Or _BelgeTipi = "Giriş Fişi (İade)" Or _BelgeTipi = "Peşin Satış Faturası" Or _BelgeTipi = "Peşin İade Faturası" Or _BelgeTipi = "Alış İrsaliyesi" Or _BelgeTipi = "Satış İrsaliyesi" Or _BelgeTipi = "Alış İrsaliyesi (İade)" Or _BelgeTipi = "Satış İrsaliyesi (İade)" Or _BelgeTipi = "Alınan Sipariş" Or _BelgeTipi = "Verilen Sipariş" Or _BelgeTipi = "Alınan Teklif" Or _BelgeTipi = "Verilen Teklif") Then
                With New IF_frmStokBelge
                    .ShowBelge(_BelgeIND, _BelgeTipi, _CariIND, _BelgeYenile)
                    ' Errors raised while the dialog is open are caught here, so Dispose still
                    ' runs afterward.
                    Try
                        .ShowDialog()

                    Catch ex As Exception

                    End Try

                    .Dispose()
                End With
            End If
            GC.WaitForPendingFinalizers()
        Catch ex As Exception
            ' Any other failure, such as form construction or loading, is passed back to the
            ' caller.
            Throw ex
        End Try

    End Sub
    ''' <summary>
    ''' Clears all three fields first, so a failed lookup leaves them empty rather than holding the
    ''' previous branch's series. Each column is read in its own Try, so a failure on one column
    ''' does not stop the others. TOP 1 takes the first matching row if several branches share the
    ''' name.
    ''' </summary>
    Public Shared Sub BelgeSeriBilgileri(SUBE As String)
        efaturaBELGESERI = ""
        earsivBELGESERI = ""
        eirsaliyeBELGESERI = ""
        Try
            efaturaBELGESERI = OleHelper.GetDataValue("SELECT TOP 1 efaturaBELGESERI FROM TBLSUBELER WHERE SUBE = '" & SqlMetin(SUBE) & "'").ToString
        Catch ex As Exception
            efaturaBELGESERI = ""
        End Try
        Try
            earsivBELGESERI = OleHelper.GetDataValue("SELECT TOP 1 earsivBELGESERI FROM TBLSUBELER WHERE SUBE = '" & SqlMetin(SUBE) & "'").ToString
        Catch ex As Exception
            earsivBELGESERI = ""
        End Try
        Try
            eirsaliyeBELGESERI = OleHelper.GetDataValue("SELECT TOP 1 eirsaliyeBELGESERI FROM TBLSUBELER WHERE SUBE = '" & SqlMetin(SUBE) & "'").ToString
        Catch ex As Exception
            eirsaliyeBELGESERI = ""
        End Try
    End Sub
    ''' <summary>
    ''' Returns the middle part of the table names, e.g. "Satış Faturası" gives "FAT", so
    ''' StokBelgeOlustur writes to TBLFATBASLIK and TBLFATHAREKET. Invoices and in/out slips share
    ''' FAT; cash invoices use PESFAT, waybills IRS, orders SIP, offers TEK and account slips
    ''' BORDRO. Empty or unknown input returns a message string instead of throwing, so the table
    ''' name built from it matches no table and the SQL fails.
    ''' </summary>
    Public Shared Function BelgeTipi_TABLO(BELGETIPI As String) As String

        If BELGETIPI = "" Then Return "BELGETIPI Girilmedi!"
        If BELGETIPI = "Satış Faturası" Then Return "FAT"
        If BELGETIPI = "Peşin Satış Faturası" Then Return "PESFAT"
        If BELGETIPI = "Peşin Satış Faturası (İade)" Then Return "PESFAT"
        If BELGETIPI = "Peşin İade Faturası" Then Return "PESFAT"
        If BELGETIPI = "Alış Faturası" Then Return "FAT"
        If BELGETIPI = "Satış Faturası (İade)" Then Return "FAT"
        If BELGETIPI = "Alış Faturası (İade)" Then Return "FAT"
        If BELGETIPI = "Satış İrsaliyesi" Then Return "IRS"
        If BELGETIPI = "Alış İrsaliyesi" Then Return "IRS"
        If BELGETIPI = "Satış İrsaliyesi (İade)" Then Return "IRS"
        If BELGETIPI = "Alış İrsaliyesi (İade)" Then Return "IRS"
        If BELGETIPI = "Çıkış Fişi" Then Return "FAT"
        If BELGETIPI = "Giriş Fişi" Then Return "FAT"
        If BELGETIPI = "Çıkış Fişi (İade)" Then Return "FAT"
        If BELGETIPI = "Giriş Fişi (İade)" Then Return "FAT"
        If BELGETIPI = "Alınan Sipariş" Then Return "SIP"
        If BELGETIPI = "Verilen Sipariş" Then Return "SIP"
        If BELGETIPI = "Alınan Teklif" Then Return "TEK"
        If BELGETIPI = "Verilen Teklif" Then Return "TEK"

        '***Bordro Tipleri****
        If BELGETIPI = "Cari Giriş Bordrosu" Then Return "BORDRO"
        If BELGETIPI = "Cari Çıkış Bordrosu" Then Return "BORDRO"


        Return "BELGETIPI Bulunamadı!"
    End Function
    ''' <summary>
    ''' True marks the incoming or purchasing side: purchase invoices and waybills, in-slips, orders
    ''' given and offers received. A return reverses its base type, e.g. "Satış Faturası (İade)" is
    ''' True because goods come back in. Empty input, unknown types and the cash-invoice types all
    ''' return False.
    ''' </summary>
    Public Shared Function BelgeTipi_ALIS(BELGETIPI As String) As Boolean

        If BELGETIPI = "" Then Return False
        If BELGETIPI = "Satış Faturası" Then Return False
        If BELGETIPI = "Alış Faturası" Then Return True
        If BELGETIPI = "Satış Faturası (İade)" Then Return True
        If BELGETIPI = "Alış Faturası (İade)" Then Return False
        If BELGETIPI = "Satış İrsaliyesi" Then Return False
        If BELGETIPI = "Alış İrsaliyesi" Then Return True
        If BELGETIPI = "Satış İrsaliyesi (İade)" Then Return True
        If BELGETIPI = "Alış İrsaliyesi (İade)" Then Return False
        If BELGETIPI = "Çıkış Fişi" Then Return False
        If BELGETIPI = "Giriş Fişi" Then Return True
        If BELGETIPI = "Çıkış Fişi (İade)" Then Return True
        If BELGETIPI = "Giriş Fişi (İade)" Then Return False
        If BELGETIPI = "Alınan Sipariş" Then Return False
        If BELGETIPI = "Verilen Sipariş" Then Return True
        If BELGETIPI = "Alınan Teklif" Then Return True
        If BELGETIPI = "Verilen Teklif" Then Return False

        '***Bordro Tipleri****
        If BELGETIPI = "Cari Giriş Bordrosu" Then Return True
        If BELGETIPI = "Cari Çıkış Bordrosu" Then Return False
        If BELGETIPI = "Cari Giriş Bordrosu (İade)" Then Return False
        If BELGETIPI = "Cari Çıkış Bordrosu (İade)" Then Return True


        Return False
    End Function


    ''' <summary>
    ''' Chooses the series for a new document. When the company's EFATURA flag is on, sales invoices
    ''' and sales waybills take their series from the branch row. Other types, and all types when
    ''' the flag is off, use registry settings keyed by document family. Any exception gives an
    ''' empty string.
    ''' </summary>
    Public Shared Function BELGESERIBUL(_BelgeTipi As String, _CariIND As Integer, _Sube As String) As String
        Try
            Dim _EFATURAMI As Boolean = False
            Try

                ' Only the first row of the company table is read. A null or unconvertible value
                ' throws and is caught, so e-invoice mode stays off.
                _EFATURAMI = Convert.ToBoolean(OleHelper.GetDataValue("SELECT EFATURA FROM TBLFIRMA"))
            Catch ex As Exception
                _EFATURAMI = False
            End Try

            ' With e-invoice off, the four invoice types return the registry FATSERI value here.
            ' The checks below handle the remaining types.
            If _EFATURAMI = False Then
                If _BelgeTipi = "Satış Faturası" Or _BelgeTipi = "Alış Faturası" Or _BelgeTipi = "Satış Faturası (İade)" Or _BelgeTipi = "Alış Faturası (İade)" Then
                    Return BelgeAyariOku("FATSERI")
                End If

            Else

                ' Contains also matches "Satış Faturası (İade)" and "Peşin Satış Faturası", so
                ' those go through the branch series lookups too.
                If _BelgeTipi.Contains("Satış Faturası") Then
                    ' ISNULL makes an account with no stored setting count as e-archive. The
                    ' account gets the branch's e-archive series, and any other stored value gets
                    ' the e-invoice series.
                    If OleHelper.GetDataValue("SELECT TOP 1 ISNULL(efaturaBELGETIPI,'EARSIVFATURA') AS EFATURAMI FROM TBLCARI WHERE IND = '" & _CariIND & "'").ToString = "EARSIVFATURA" Then

                        ' ISNULL turns a null branch column into an empty series rather than a
                        ' null value.
                        Return OleHelper.GetDataValue("select ISNULL(earsivBELGESERI,'') AS BELGESERI from TBLSUBELER WHERE SUBE = '" & SqlMetin(_Sube) & "'").ToString
                    Else

                        Return OleHelper.GetDataValue("select ISNULL(efaturaBELGESERI,'') AS BELGESERI from TBLSUBELER WHERE SUBE = '" & SqlMetin(_Sube) & "'").ToString
                    End If

                ElseIf _BelgeTipi.Contains("Satış İrsaliyesi") Then

                    ' Every type that contains "Satış İrsaliyesi", including its return, takes the
                    ' branch e-waybill series when e-invoice mode is on.
                    Return OleHelper.GetDataValue("select ISNULL(eirsaliyeBELGESERI,'') AS BELGESERI from TBLSUBELER WHERE SUBE = '" & SqlMetin(_Sube) & "'").ToString
                End If

            End If



            ' Purchase invoices reach this line in both modes and always use the registry series.
            ' Sales invoices have already returned above in either mode.
            If _BelgeTipi = "Alış Faturası" Or _BelgeTipi = "Alış Faturası (İade)" Then
                Return BelgeAyariOku("FATSERI")
            End If



            ' Waybills arrive here either when e-invoice mode is off or when they are purchase
            ' waybills, since those do not contain "Satış İrsaliyesi".
            If _BelgeTipi = "Satış İrsaliyesi" Or _BelgeTipi = "Alış İrsaliyesi" Or _BelgeTipi = "Satış İrsaliyesi (İade)" Or _BelgeTipi = "Alış İrsaliyesi (İade)" Then
                Return BelgeAyariOku("IRSSERI")
            End If

            If _BelgeTipi = "Çıkış Fişi" Or _BelgeTipi = "Giriş Fişi" Or _BelgeTipi = "Çıkış Fişi (İade)" Or _BelgeTipi = "Giriş Fişi (İade)" Then
                Return BelgeAyariOku("FISSERI")
            End If

            If _BelgeTipi = "Alınan Sipariş" Or _BelgeTipi = "Verilen Sipariş" Then
                Return BelgeAyariOku("SIPSERI")
            End If

            If _BelgeTipi = "Alınan Teklif" Or _BelgeTipi = "Verilen Teklif" Then
                Return BelgeAyariOku("TEKSERI")
            End If

            ' Cash invoices share the slip series. With e-invoice on, "Peşin Satış Faturası" has
            ' already returned from the sales-invoice branch, so only "Peşin İade Faturası"
            ' reaches this line.
            If _BelgeTipi = "Peşin Satış Faturası" Or _BelgeTipi = "Peşin İade Faturası" Then
                Return BelgeAyariOku("FISSERI")
            End If

        Catch ex As Exception
            Return ""
        End Try
        ' A type matching none of the lists returns Nothing, which differs from the empty string
        ' returned on an error.
        Return Nothing
    End Function

    ''' <summary>
    ''' Writes one stock document and returns its new header IND, or 0 for an empty line list
    ''' without touching the database. Order matters: the type and series values are resolved first,
    ''' then the header is inserted and its SCOPE_IDENTITY is taken as the new IND. Each line is
    ''' then inserted with that IND in BELGEIND. The inserts run as separate commands, so rows
    ''' written before a failure remain in the database.
    ''' </summary>
    Public Shared Function StokBelgeOlustur(_BelgeHareketleri As List(Of Model_StokBelgeHareket), _BelgeTipi As String, _Tarih As Date, _CariIND As Integer, _BelgeNo As String, _Sube As String, _KdvDahil As Boolean, Optional _BelgeSeri As String = "", Optional _BelgeSeriNo As String = "", Optional _BelgeKuru As Decimal = 1D, Optional _ParaBirimi As String = "TL", Optional _Kasa As String = "MERKEZ", Optional _OK1 As String = "", Optional _OK2 As String = "", Optional _OK3 As String = "", Optional _Personel As String = "", Optional _Aciklama As String = "", Optional _CreUser As String = "", Optional _Toplam As Decimal = 0D, Optional _ToplamIskonto As Decimal = 0D, Optional _AraToplam As Decimal = 0D, Optional _ToplamKDV As Decimal = 0D, Optional _GenelToplam As Decimal = 0D, Optional _AltIskOran As Decimal = 0D, Optional _AltIskTutar As Decimal = 0D) As Integer
        If _BelgeHareketleri.Count > 0 Then
            Try
                Dim _BelgeEvrakTipi As String = "Normal"
                ' Every type containing "İade", including "Peşin İade Faturası", is stored with
                ' EVRAKTIPI "İade"; all others are stored as "Normal".
                If _BelgeTipi.Contains("İade") Then _BelgeEvrakTipi = "İade"
                Dim _BelgeFaturaTipi As String = "Toptan"
                ' Prices that include VAT mark the document "Perakende"; prices without VAT mark
                ' it "Toptan".
                If _KdvDahil = False Then _BelgeFaturaTipi = "Toptan" Else If _KdvDahil = True Then _BelgeFaturaTipi = "Perakende"
                ' With no series given, the series of the latest header (highest IND) in the same
                ' table is reused. A failed lookup leaves the series empty, and then no series
                ' number is derived.
                If _BelgeSeri = "" Then
                    Try
                        _BelgeSeri = OleHelper.GetDataValue("SELECT TOP 1 BELGESERI FROM TBL" + BelgeTipi_TABLO(_BelgeTipi) + "BASLIK ORDER BY IND DESC").ToString
                    Catch ex As Exception
                        _BelgeSeri = ""
                    End Try
                End If

                ' The next number is the latest number stored for the same series plus one, e.g. a
                ' stored "41" gives "42". A missing or non-numeric stored value makes the
                ' conversion throw, and the number stays empty.
                If _BelgeSeri.Length > 0 And _BelgeSeriNo = "" Then
                    Try
                        _BelgeSeriNo = (Convert.ToInt32(OleHelper.GetDataValue("SELECT TOP 1 BELGESERINO FROM TBL" + BelgeTipi_TABLO(_BelgeTipi) + "BASLIK WHERE BELGESERI = '" + SqlMetin(_BelgeSeri) + "' ORDER BY IND DESC").ToString) + 1).ToString
                    Catch ex As Exception
                        _BelgeSeriNo = ""
                    End Try
                End If


                ' The account code and name are copied into the header. If either lookup fails,
                ' the value stays empty, or only the code is filled when the second query fails.
                Dim _CariKodu As String = ""
                Dim _CariAdi As String = ""
                Try
                    _CariKodu = OleHelper.GetDataValue("SELECT TOP 1 FIRMAKODU FROM TBLCARI WHERE IND = '" & _CariIND & "'").ToString
                    _CariAdi = OleHelper.GetDataValue("SELECT TOP 1 FIRMAUNVANI FROM TBLCARI WHERE IND = '" & _CariIND & "'").ToString
                Catch ex As Exception

                End Try

                '*** Belge Başlık Tablosuna Ekle***
                Dim yeniBelgeIND As Integer = Convert.ToInt32(OleHelper.GetDataValue("INSERT INTO TBL" + BelgeTipi_TABLO(_BelgeTipi) + "BASLIK 
                ([ALTISKORAN],[ALTISKTUTAR],[MASRAF],[BELGESERI],[BELGESERINO],[FATURATIPI],[EVRAKTIPI],[BELGETARIHI],[BELGENO],[PARABIRIMI],[BELGEKURU],[ISLEMTIPI],[CARIIND],[CARIKODU],[CARIADI],[SUBE],[KASA],[PERSONEL],[OK1],[OK2],[OK3],[ACIKLAMA],[TOPLAM],[TOPLAMISKONTO],[ARATOPLAM],[TOPLAMKDV],[GENELTOPLAM],[CREUSER],[CREDATE])
                (SELECT 
                 '" & OleHelper.ConvertToDecimalSQL(_AltIskOran) & "' AS [ALTISKORAN]                
                ,'" & OleHelper.ConvertToDecimalSQL(_AltIskTutar) & "' AS [ALTISKTUTAR]                                
                ,'0' AS [MASRAF]                
                ,'" & SqlMetin(_BelgeSeri) & "' AS [BELGESERI]
                ,'" & SqlMetin(_BelgeSeriNo) & "' AS [BELGESERINO]		        
                ,'" & SqlMetin(_BelgeTipi) & "' AS [FATURATIPI]
                ,'" & SqlMetin(_BelgeEvrakTipi) & "' AS [EVRAKTIPI]
		        ,'" & _Tarih.ToString("yyyy-MM-dd") & "' AS [BELGETARIHI]
		        ,'" & SqlMetin(_BelgeNo) & "' AS [BELGENO]
		        ,'" & SqlMetin(_ParaBirimi) & "' AS [PARABIRIMI]
                ,'" & OleHelper.ConvertToDecimalSQL(_BelgeKuru) & "' AS [BELGEKURU]
                ,'" & SqlMetin(_BelgeFaturaTipi) & "' AS [ISLEMTIPI]
		        ,'" & _CariIND & "' AS [CARIIND]
		        ,'" & SqlMetin(_CariKodu) & "' AS [CARIKODU]
		        ,'" & SqlMetin(_CariAdi) & "' AS [CARIADI]
		        ,'" & SqlMetin(_Sube) & "' AS [SUBE]
		        ,'" & SqlMetin(_Kasa) & "' AS [KASA]
		        ,'" & SqlMetin(_Personel) & "' AS [PERSONEL]
		        ,'" & SqlMetin(_OK1) & "' AS [OK1]
		        ,'" & SqlMetin(_OK2) & "' AS [OK2]
		        ,'" & SqlMetin(_OK3) & "' AS [OK3]
		        ,'" & SqlMetin(_Aciklama) & "' AS [ACIKLAMA]
		        ,'" & OleHelper.ConvertToDecimalSQL(_Toplam) & "' AS [TOPLAM]
		        ,'" & OleHelper.ConvertToDecimalSQL(_ToplamIskonto) & "' AS [TOPLAMISKONTO]
		        ,'" & OleHelper.ConvertToDecimalSQL(_AraToplam) & "' AS [ARATOPLAM]
		        ,'" & OleHelper.ConvertToDecimalSQL(_ToplamKDV) & "' AS [TOPLAMKDV]
		        ,'" & OleHelper.ConvertToDecimalSQL(_GenelToplam) & "' AS [GENELTOPLAM]
		        ,'" & SqlMetin(_CreUser) & "' AS [CREUSER]
		        ,GETDATE() AS [CREDATE]);
                SELECT SCOPE_IDENTITY()"))

                '*** Belge Detay Tablosuna Ekle***
                For Each _belgeHareket As Model_StokBelgeHareket In _BelgeHareketleri

                    ' Working values start at zero on each pass. The purchase price, cost and
                    ' three sale prices are read from TBLSTOKBIRIM by the line's BIRIMIND, and
                    ' each one becomes 0 if its lookup fails.
                    Dim _AlisFiyati As Decimal = 0
                    Dim _StokMaliyet As Decimal = 0
                    Dim _GercekTutar As Decimal = 0
                    Dim _NetFiyat As Decimal = 0
                    Dim _SF1 As Decimal = 0
                    Dim _SF2 As Decimal = 0
                    Dim _SF3 As Decimal = 0
                    ' Delivery date defaults to now when the line's value cannot be read.
                    Dim _TESLIMTARIHI As Date = Date.Now
                    Try
                        _TESLIMTARIHI = _belgeHareket.TESLIMTARIHI
                    Catch ex As Exception
                        _TESLIMTARIHI = Date.Now
                    End Try
                    Try
                        _AlisFiyati = Convert.ToDecimal(OleHelper.GetDataValue("SELECT TOP 1 ALISFIYATI FROM TBLSTOKBIRIM WHERE IND = '" & _belgeHareket.BIRIMIND & "'"))
                    Catch ex As Exception
                        _AlisFiyati = 0
                    End Try

                    Try
                        _StokMaliyet = Convert.ToDecimal(OleHelper.GetDataValue("SELECT TOP 1 MALIYET FROM TBLSTOKBIRIM WHERE IND = '" & _belgeHareket.BIRIMIND & "'"))

                    Catch ex As Exception
                        _StokMaliyet = 0
                    End Try

                    Try
                        _SF1 = Convert.ToDecimal(OleHelper.GetDataValue("SELECT TOP 1 SATISFIYATI1 FROM TBLSTOKBIRIM WHERE IND = '" & _belgeHareket.BIRIMIND & "'"))
                    Catch ex As Exception
                        _SF1 = 0
                    End Try

                    Try
                        _SF2 = Convert.ToDecimal(OleHelper.GetDataValue("SELECT TOP 1 SATISFIYATI2 FROM TBLSTOKBIRIM WHERE IND = '" & _belgeHareket.BIRIMIND & "'"))
                    Catch ex As Exception
                        _SF2 = 0
                    End Try

                    Try
                        _SF3 = Convert.ToDecimal(OleHelper.GetDataValue("SELECT TOP 1 SATISFIYATI3 FROM TBLSTOKBIRIM WHERE IND = '" & _belgeHareket.BIRIMIND & "'"))
                    Catch ex As Exception
                        _SF3 = 0
                    End Try

                    ' Discounts cascade, each applying to the price left after the earlier ones,
                    ' and MASRAF is then added as a percentage. Example: price 100, ISK1 10, ISK2
                    ' 5, ISK3 0 gives 10 + 4.5 + 0 = 14.5 off, i.e. 85.5. MASRAF 2 adds 1.71 for a
                    ' net price of 87.21, and quantity 3 gives a real total of 261.63. If this
                    ' block throws, the net price and real total stay 0.
                    Dim _OdemeMasraf As Decimal = 0
                    Try
                        Dim _ISK1 As Decimal = _belgeHareket.ISK1
                        Dim _ISK2 As Decimal = _belgeHareket.ISK2
                        Dim _ISK3 As Decimal = _belgeHareket.ISK3
                        Try
                            _OdemeMasraf = _belgeHareket.MASRAF
                        Catch ex As Exception
                            _OdemeMasraf = 0
                        End Try
                        Dim İskontoToplam As Decimal = 0
                        ' The _ISK variables are reused to hold amounts rather than percentages.
                        ' The insert below still writes the line's original ISK1–ISK3 percentages.
                        _ISK1 = (_belgeHareket.BIRIMFIYAT * _ISK1) / 100
                        _ISK2 = ((_belgeHareket.BIRIMFIYAT - _ISK1) * _ISK2) / 100
                        _ISK3 = ((_belgeHareket.BIRIMFIYAT - (_ISK1 + _ISK2)) * _ISK3) / 100
                        İskontoToplam = (_ISK1 + _ISK2 + _ISK3)
                        Dim _OdemeIskontosu As Decimal = 0
                        Try
                            _OdemeIskontosu = ((_belgeHareket.BIRIMFIYAT - İskontoToplam) * _OdemeMasraf) / 100
                        Catch ex As Exception
                            _OdemeIskontosu = 0
                        End Try


                        _NetFiyat = (_belgeHareket.BIRIMFIYAT - İskontoToplam) + _OdemeIskontosu
                        _GercekTutar = _NetFiyat * _belgeHareket.MIKTAR

                    Catch ex As Exception

                    End Try
                    ' BELGEIND links the line to the header just inserted. TUTAR stores the gross
                    ' quantity × unit price, while GERCEKTOPLAM and NETFIYAT store the discounted
                    ' figures computed above.
                    Dim yeniBelgeHareketIND As Integer = OleHelper.GetDataValue("INSERT INTO TBL" + BelgeTipi_TABLO(_BelgeTipi) + "HAREKET
                    ([BELGEIND],[STOKIND],[BIRIMIND],[BARKOD],[STOKKODU],[MALINCINSI],[ACIKLAMA],[KDV],[MIKTAR],[BIRIMFIYAT],[TUTAR],[ISK1],[ISK2],[ISK3],[OPSIYON],[TESLIMTARIHI],[MALFAZLASI],[INDIRIM],[MASRAF],[MASRAFKDV],[ALISFIYATI],[GERCEKTOPLAM],[NETFIYAT],[SF1],[SF2],[SF3],[BIRIM],[MALIYET],[BIRIMMIKTAR],[CREUSER],[CREDATE])
                    (SELECT 
	                 '" & yeniBelgeIND & "' AS [BELGEIND]
	                ,'" & _belgeHareket.STOKIND & "' AS [STOKIND]
	                ,'" & _belgeHareket.BIRIMIND & "' AS [BIRIMIND]
	                ,'" & SqlMetin(_belgeHareket.BARKOD) & "' AS [BARKOD]
	                ,'" & SqlMetin(_belgeHareket.STOKKODU) & "' AS [STOKKODU]
	                ,'" & SqlMetin(_belgeHareket.MALINCINSI) & "' AS [MALINCINSI]
	                ,'" & SqlMetin(_belgeHareket.ACIKLAMA) & "' AS [ACIKLAMA]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.KDV) & "' AS [KDV]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.MIKTAR) & "' AS [MIKTAR]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.BIRIMFIYAT) & "' AS [BIRIMFIYAT]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.MIKTAR * _belgeHareket.BIRIMFIYAT) & "' AS [TUTAR]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.ISK1) & "' AS [ISK1]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.ISK2) & "' AS [ISK2]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.ISK3) & "' AS [ISK3]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.OPSIYON) & "' AS [OPSIYON]
	                ,'" & _TESLIMTARIHI.ToString("yyyy-MM-dd") & "' AS [TESLIMTARIHI]
	                ,'0' AS [MALFAZLASI]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.INDIRIM) & "' AS [INDIRIM]
	                ,'" & OleHelper.ConvertToDecimalSQL(_OdemeMasraf) & "' AS [MASRAF]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.MASRAFKDV) & "' AS [MASRAFKDV]
	                ,'" & OleHelper.ConvertToDecimalSQL(_AlisFiyati) & "' AS [ALISFIYATI]
	                ,'" & OleHelper.ConvertToDecimalSQL(_GercekTutar) & "' AS [GERCEKTOPLAM]
	                ,'" & OleHelper.ConvertToDecimalSQL(_NetFiyat) & "' AS [NETFIYAT]
	                ,'" & OleHelper.ConvertToDecimalSQL(_SF1) & "' AS [SF1]
	                ,'" & OleHelper.ConvertToDecimalSQL(_SF2) & "' AS [SF2]
	                ,'" & OleHelper.ConvertToDecimalSQL(_SF3) & "' AS [SF3]
	                ,'" & SqlMetin(_belgeHareket.BIRIM) & "' AS [BIRIM]
	                ,'" & OleHelper.ConvertToDecimalSQL(_StokMaliyet) & "' AS [MALIYET]
	                ,'" & OleHelper.ConvertToDecimalSQL(_belgeHareket.BIRIMMIKTAR) & "' AS [BIRIMMIKTAR]
	                ,'" & SqlMetin(_CreUser) & "' AS [CREUSER]
	                ,GETDATE() AS [CREDATE]); SELECT SCOPE_IDENTITY()")

                Next


                ' The saved document is opened with the refresh flag set. Errors while showing it
                ' are ignored, so the new IND is still returned after all rows are written.
                Try

                    ShowBelge(_BelgeTipi, yeniBelgeIND, _CariIND, True)
                Catch ex As Exception

                End Try
                Return yeniBelgeIND
            Catch ex As Exception
                ' Failures in the lookups or inserts reach the caller, and nothing here removes
                ' rows already written.
                Throw ex
            End Try
        Else
            ' An empty line list returns 0, and no header is created.
            Return 0
        End If



    End Function
End Class
