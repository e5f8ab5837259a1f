''' <summary>
''' Checks that Belge.BelgeTipi_TABLO maps document captions, including return, cash and voucher
''' variants, to table codes and gives fixed messages for an empty or unknown caption. It also
''' checks which captions BelgeTipi_ALIS counts as True.
''' </summary>
Public Class BelgeTipiTests
    <Fact>
    Public Sub BelgeTipiTabloVeAlisYonu()
        Assert.Equal("FAT", Belge.BelgeTipi_TABLO("Alış Faturası (İade)"))
        Assert.Equal("PESFAT", Belge.BelgeTipi_TABLO("Peşin İade Faturası"))
        Assert.Equal("IRS", Belge.BelgeTipi_TABLO("Satış İrsaliyesi"))
        Assert.Equal("BORDRO", Belge.BelgeTipi_TABLO("Cari Giriş Bordrosu"))
        Assert.Equal("BELGETIPI Girilmedi!", Belge.BelgeTipi_TABLO(""))
        Assert.Equal("BELGETIPI Bulunamadı!", Belge.BelgeTipi_TABLO("Yok"))
        Assert.True(Belge.BelgeTipi_ALIS("Satış Faturası (İade)"))
        Assert.False(Belge.BelgeTipi_ALIS("Alınan Sipariş"))
        Assert.True(Belge.BelgeTipi_ALIS("Cari Çıkış Bordrosu (İade)"))
    End Sub
End Class
