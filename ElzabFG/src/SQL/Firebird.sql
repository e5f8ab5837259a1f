/* The view ElzabFG reads (TBLELZABFIYATGOR: barkod, isim, fiyat, PB1) over the urunler table, as the
   "BargoX View Oluştur" button makes it. */
CREATE OR ALTER VIEW TBLELZABFIYATGOR( barkod,isim,fiyat,PB1) AS select ubarkod as barkod, uad AS isim, usonsatfiy AS fiyat, 'TL' AS PB1 from urunler;
