' Lists the stored documents of one type in a grid and lets the user open one for editing.
' ShowList puts the type into BELGETIPI, whose TextChanged handler retitles the form. It then
' calls yenile_BELGELER, which queries that type's header table, restores a saved column layout
' and applies number and date formats. Editing can start from the button, a double-click or the
' menu. A type containing "Cari " opens IF_frmCariBordro and any other type opens IF_frmStokBelge,
' and the list reloads when that form returns OK. Restore and save build the layout path from the
' type text in the same way, so each type keeps its own layout file.
Partial Public Class IF_frmEskiBelgeler

    Private Sub btnKapat_Click(sender As Object, e As EventArgs) Handles btnKapat.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Setting BELGETIPI.Text also fires BELGETIPI_TextChanged, so the title is updated before the
    ''' list loads.
    ''' </summary>
    Public Sub ShowList(_BelgeTipi As String, Optional FiltreGoster As Boolean = False)
        BELGETIPI.Text = _BelgeTipi
        yenile_BELGELER()
    End Sub
    Private Sub yenile_BELGELER()

        ' The focused row handle is saved here and reapplied after the reload. If reading it
        ' fails, the value stays 0 and the first row gets focus.
        Dim SECILIINDEX As Integer
        Try
            SECILIINDEX = Convert.ToInt32(ESKIBELGEGW.FocusedRowHandle.ToString)
        Catch ex As Exception

        End Try
        Try
            ' Types containing "Cari " filter on the BELGETIPI column and all other types filter
            ' on FATURATIPI. The table name is Belge.BelgeTipi_TABLO's result wrapped as
            ' TBL…BASLIK. Single quotes are doubled so a quote in the type text stays inside the
            ' SQL literal. The %…% pattern matches any value that contains the type text.
            If BELGETIPI.Text.Contains("Cari ") = True Then
                Try
                    ESKIBELGEGD.DataSource = OleHelper.GetDataTable("SELECT * FROM TBL" + Belge.BelgeTipi_TABLO(BELGETIPI.Text) + "BASLIK WHERE BELGETIPI LIKE ('%" + BELGETIPI.Text.Replace("'", "''") + "%')", "Tablo")
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            Else
                Try
                    ESKIBELGEGD.DataSource = OleHelper.GetDataTable("SELECT * FROM TBL" + Belge.BelgeTipi_TABLO(BELGETIPI.Text) + "BASLIK WHERE FATURATIPI LIKE ('%" + BELGETIPI.Text.Replace("'", "''") + "%')", "Tablo")
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                End Try
            End If

            Try
                ' The file name is the type lowercased, with spaces removed and Turkish letters
                ' mapped to ASCII. For example, "Cari Ödeme" becomes
                ' View/Layout/Eskicariodeme.idll. A missing or unreadable file is ignored and the
                ' current layout is kept.
                ESKIBELGEGW.RestoreLayoutFromXml("View/Layout/Eski" + BELGETIPI.Text.ToLower.Replace(" ", "").Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ç", "c").Replace("ö", "o") + ".idll")
            Catch ex As Exception

            End Try

            ' Each column gets its own Try so that a column missing from this type's table does
            ' not stop the remaining formats. With "n2", 1234.5 displays as 1,234.50 under an
            ' en-US culture.
            Try
                ESKIBELGEGW.Columns("GENELTOPLAM").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ESKIBELGEGW.Columns("GENELTOPLAM").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try
            Try
                ESKIBELGEGW.Columns("TOPLAM").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ESKIBELGEGW.Columns("TOPLAM").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try
            Try
                ESKIBELGEGW.Columns("TOPLAMISKONTO").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ESKIBELGEGW.Columns("TOPLAMISKONTO").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try
            Try
                ESKIBELGEGW.Columns("TOPLAMKDV").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ESKIBELGEGW.Columns("TOPLAMKDV").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try
            Try
                ESKIBELGEGW.Columns("TOPLAMKDV").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ESKIBELGEGW.Columns("TOPLAMKDV").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try
            Try
                ESKIBELGEGW.Columns("TOPLAMKDV").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ESKIBELGEGW.Columns("TOPLAMKDV").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try
            Try
                ESKIBELGEGW.Columns("ARATOPLAM").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                ESKIBELGEGW.Columns("ARATOPLAM").DisplayFormat.FormatString = "n2"

            Catch ex As Exception

            End Try
            ' Creation and edit timestamps display as day.month.year - hours:minutes:seconds.
            Try
                ESKIBELGEGW.Columns("CREDATE").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                ESKIBELGEGW.Columns("CREDATE").DisplayFormat.FormatString = "dd.MM.yyyy - HH:mm:ss"

            Catch ex As Exception

            End Try
            Try
                ESKIBELGEGW.Columns("EDTDATE").DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                ESKIBELGEGW.Columns("EDTDATE").DisplayFormat.FormatString = "dd.MM.yyyy - HH:mm:ss"

            Catch ex As Exception

            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        Try
            ' Focus is restored by handle, which is a row position in the reloaded data rather
            ' than a particular document.
            ESKIBELGEGW.FocusedRowHandle = SECILIINDEX
        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmEskiSatisFaturalari_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every close reports OK to whoever opened this form with ShowDialog.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmEskiSatisFaturalari_Load(sender As Object, e As EventArgs) Handles Me.Load
    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        ' This path must match the one built in yenile_BELGELER, or the saved layout is never
        ' restored.
        ESKIBELGEGW.SaveLayoutToXml("View/Layout/Eski" + BELGETIPI.Text.ToLower.Replace(" ", "").Replace("ü", "u").Replace("ğ", "g").Replace("ı", "i").Replace("ş", "s").Replace("ç", "c").Replace("ö", "o") + ".idll")
    End Sub

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        ESKIBELGEGW.ShowCustomization()
        ' TopMost keeps the customization window above this form while columns are dragged.
        ESKIBELGEGW.CustomizationForm.TopMost = True
        ESKIBELGEGW.CustomizationForm.Text = "Görünümü Düzenle"
    End Sub

    Private Sub btnDuzenle_Click(sender As Object, e As EventArgs) Handles btnDuzenle.Click
        Try
            ' Only the first selected row is used. With no selection, SelectedIndex(0) throws and
            ' the outer Catch silently does nothing.
            Dim SelectedIndex As Integer() = ESKIBELGEGW.GetSelectedRows()
            Dim BelgeID As String = ESKIBELGEGW.GetRowCellValue(SelectedIndex(0), "IND").ToString.Trim
            Dim _BelgeTipi As String = Nothing
            ' The same "Cari " test used by the query picks the editor form and the column that
            ' holds the row's own type.
            If BELGETIPI.Text.Contains("Cari ") Then
                Try
                    _BelgeTipi = ESKIBELGEGW.GetRowCellValue(SelectedIndex(0), "BELGETIPI").ToString.Trim
                Catch ex As Exception

                End Try
                Try
                    Using mustVal As New IF_frmCariBordro
                    ' IND must convert to Int32. Using disposes the editor once its dialog closes.
                    mustVal.ShowBelge(Convert.ToInt32(BelgeID), _BelgeTipi, 0)
                    mustVal.ShowDialog(Me)
                    If mustVal.DialogResult = DialogResult.OK Then
                        yenile_BELGELER()
                    End If
                    End Using
                Catch ex As Exception

                End Try
            Else
                Try
                    _BelgeTipi = ESKIBELGEGW.GetRowCellValue(SelectedIndex(0), "FATURATIPI").ToString.Trim
                Catch ex As Exception

                End Try
                Try
                    Using mustVal As New IF_frmStokBelge
                    mustVal.ShowBelge(Convert.ToInt32(BelgeID), _BelgeTipi, 0, False)
                    mustVal.ShowDialog(Me)
                    ' Reloading only on OK avoids a needless query when the editor is cancelled.
                    If mustVal.DialogResult = DialogResult.OK Then
                        yenile_BELGELER()
                    End If
                    End Using
                Catch ex As Exception

                End Try
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub ESKIBELGEGW_DoubleClick(sender As Object, e As EventArgs) Handles ESKIBELGEGW.DoubleClick
        ' Double-click and the menu item both reuse the button's handler, so all three paths
        ' behave the same.
        btnDuzenle.PerformClick()
    End Sub

    Private Sub BELGETIPI_TextChanged(sender As Object, e As EventArgs) Handles BELGETIPI.TextChanged
        ' This runs whenever ShowList sets the type, keeping the title in step with the listed
        ' documents.
        Me.Text = "[Eski Belgeler] - " + BELGETIPI.Text
    End Sub

    Private Sub DüzenleToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DüzenleToolStripMenuItem.Click
        btnDuzenle.PerformClick()
    End Sub
End Class
