' Refreshes every row of the invoice grid by rewriting its quantity unchanged, so the grid's
' cell-value change event fires for each row.
Partial Class IF_frmStokBelge
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub AltToplamlariYenile()
        'Tüm toplamları yenileyelim.
        Try
            For i = 0 To Me.FATURAGRIDVIEW.RowCount - 1
                'Tüm kolonların toplamları yenileniyor.
                Try
                    Me.FATURAGRIDVIEW.FocusedRowHandle = i
                    ' Adding one and then subtracting one leaves the value as it was; for example,
                    ' 5 becomes 6 and then 5 again.
                    Me.FATURAGRIDVIEW.SetRowCellValue(i, "MIKTAR", Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "MIKTAR")) + 1)
                    Me.FATURAGRIDVIEW.SetRowCellValue(i, "MIKTAR", Convert.ToDecimal(FATURAGRIDVIEW.GetRowCellValue(i, "MIKTAR")) - 1)
                Catch ex As Exception
                    ' A failing row, such as one with a DBNull quantity, is reported and the loop
                    ' goes on to the next row.
                    MsgBox(ex.Message) 'Bir satırda sorun yaşarsa toplamlar hesaplamakta sıkıntı olur.
                End Try
            Next

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
