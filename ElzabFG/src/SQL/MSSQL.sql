/* The view ElzabFG reads (TBLELZABFIYATGOR: barkod, isim, fiyat, PB1) over a Vega company's tables, as the
   "Vega View Oluştur" button makes it; F0101 is the company prefix it asks for: put yours in its place. */
CREATE VIEW TBLELZABFIYATGOR AS
SELECT
BR.BARCODE as barkod,LEFT(ST.MALINCINSI,20) isim,br.SATISFIYATI1 as fiyat,BR.PB1
FROM F0101TBLBIRIMLEREX AS BR
LEFT JOIN F0101TBLSTOKLAR AS ST ON ST.IND=BR.STOKNO
WHERE ST.STATUS=1 AND LEN(BARCODE)>0   AND BR.SATISFIYATI1>0
