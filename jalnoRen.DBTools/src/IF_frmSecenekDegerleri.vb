' Shows and edits the TBLSTOKSECENEKDEGER rows that belong to the stock whose key is in STOKIND,
' in a DevExpress grid. Every database call opens its own connection from GetCn and closes it
' again. Edits to existing rows are written with an UPDATE as soon as a cell changes. A new grid
' row is inserted when it is validated. After each write, BILGILERIGETIR reloads the grid so it
' shows what the database now holds. The combo box of types comes from TBLSECENEKTANIMLARI.
' Choosing a type there writes that definition's IND into the focused row.
Imports System.Data.OleDb
Partial Public Class IF_frmSecenekDegerleri
    ''' <summary>
    ''' Holds the text last picked in txtSecenekTipi; it is set only in that control's
    ''' EditValueChanged handler.
    ''' </summary>
    Dim SECENEKTIPI As String
    'BAĞLANTI
    Private Shared Function GetCn() As OleDbConnection
        ' "File Name =" makes OLE DB read the provider and connection settings from the UDL file.
        ' Each caller gets a new, unopened connection and must open and close it itself.
        Dim Cn As OleDbConnection = New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim Cm As OleDbCommand = New OleDbCommand()
        Return Cn
    End Function

    Private Sub frmStokSecenekDegerleri_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Sub BILGILERIGETIR()
        Dim Cn As OleDbConnection = GetCn()
        Try
            Cn.Open()
            ' The LEFT JOIN keeps value rows whose SECENEKIND matches no definition; for those
            ' rows SECENEKTIPI comes back null. Rows are filtered by the text in STOKIND, so that
            ' control must be filled before this runs.
            Dim Cm As OleDbCommand = New OleDbCommand("SELECT TNM.SECENEKADI AS SECENEKTIPI,DGR.* FROM TBLSTOKSECENEKDEGER AS DGR LEFT JOIN TBLSECENEKTANIMLARI AS TNM ON DGR.SECENEKIND = TNM.IND WHERE DGR.STOKIND = ?", Cn)
            Cm.Parameters.AddWithValue("STOKIND", STOKIND.Text)
            Dim da As OleDbDataAdapter = New OleDbDataAdapter(Cm)
            Dim dt As DataTable = New DataTable()
            da.Fill(dt)
            ' Replacing the DataSource rebuilds the grid rows, so focus and any unsaved edits in
            ' the grid are dropped.
            SECENEKGD.DataSource = dt
            Cm.Dispose()
            Cn.Close()
        Catch ex As Exception
            Cn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub SECENEKTIPLERINIYENILE()
        Dim Cn As OleDbConnection = GetCn()
        Dim Cm As OleDbCommand
        Dim Dr As OleDbDataReader
        Try
            ' The list is cleared first because this runs both on load and after the definitions
            ' dialog closes; without it, entries would be duplicated.
            txtSecenekTipi.Properties.Items.Clear()
            Cn.Open()
            Cm = New OleDbCommand("select * from TBLSECENEKTANIMLARI", Cn)
            Dr = Cm.ExecuteReader
            Do While Dr.Read
                txtSecenekTipi.Properties.Items.Add(Dr("SECENEKADI"))
            Loop
            Cn.Close()
        Catch ex As Exception
            Cn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Sub SECENEKTIPISEC(SECENEKADI As String)
        Dim Cn As OleDbConnection = GetCn()
        Dim Cm As OleDbCommand
        Dim Dr As OleDbDataReader
        Try
            Cn.Open()
            Cm = New OleDbCommand("select * from TBLSECENEKTANIMLARI WHERE SECENEKADI = ?", Cn)
            Cm.Parameters.AddWithValue("SECENEKADI", If(SECENEKADI, ""))
            Dr = Cm.ExecuteReader
            ' If several definitions share the same SECENEKADI, each match overwrites the cell, so
            ' the last row read wins. With no match, the cell keeps its old value.
            Do While Dr.Read
                SECENEKGW.SetFocusedRowCellValue("SECENEKIND", Dr("IND"))
            Loop
            Cn.Close()
        Catch ex As Exception
            Cn.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmStokSecenekDegerleri_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Only the type list is loaded here. In this class the grid is filled by BILGILERIGETIR,
        ' which runs after a save, a delete or the definitions dialog.
        SECENEKTIPLERINIYENILE()
    End Sub

    Private Sub BTN_IPTAL_Click(sender As Object, e As EventArgs) Handles BTN_IPTAL.Click
        Me.Close()
    End Sub

    Private Sub BTN_KAYDET_Click(sender As Object, e As EventArgs) Handles BTN_KAYDET.Click
        ' Changes are already written to the database by the grid handlers, so this button only
        ' closes the form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes the whole focused row back at once, not just the changed cell. Rows without an IND
    ''' have not been inserted yet; they are left to SECENEKGW_ValidateRow.
    ''' </summary>
    Private Sub SECENEKGW_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles SECENEKGW.CellValueChanged
        Dim IND As String
        Dim SECENEKIND As String
        Dim SECENEKDEGERI As String
        Dim MIKTARLI As String
        Dim FIYAT As Decimal = 0
        Try
            IND = SECENEKGW.GetFocusedRowCellValue("IND")
        Catch ex As Exception
        End Try
        ' A Nothing string compares equal to "" in Visual Basic, so a missing IND also exits here.
        If IND = "" Then Exit Sub

        '----ÖNCE NORMAL BİLGİLERİ GÜNCELLE
        Try
            SECENEKDEGERI = SECENEKGW.GetFocusedRowCellValue("SECENEKDEGERI")
        Catch ex As Exception
        End Try

        Try
            MIKTARLI = SECENEKGW.GetFocusedRowCellValue("MIKTARLI")
        Catch ex As Exception
        End Try

        Try
            ' If the cell is empty, ToString on Nothing throws and the Catch sets FIYAT to 0.
            ' Otherwise the decimal is turned into text and converted back implicitly.
            FIYAT = Convert.ToDecimal(SECENEKGW.GetFocusedRowCellValue("FIYAT").ToString).ToString()
        Catch ex As Exception

            FIYAT = 0
        End Try

        Try
            SECENEKIND = SECENEKGW.GetFocusedRowCellValue("SECENEKIND")
        Catch ex As Exception

        End Try
        Dim Cn3 As OleDbConnection = GetCn()
        Dim Cm3 As OleDbCommand
        Try
            Cn3.Open()
            Cm3 = New OleDbCommand("UPDATE TBLSTOKSECENEKDEGER SET SECENEKIND = ?, SECENEKDEGERI = ?, MIKTARLI = ?, FIYAT = ? WHERE IND = ?", Cn3)
            Cm3.Parameters.AddWithValue("SECENEKIND", If(SECENEKIND, ""))
            Cm3.Parameters.AddWithValue("SECENEKDEGERI", If(SECENEKDEGERI, ""))
            Cm3.Parameters.AddWithValue("MIKTARLI", If(MIKTARLI, ""))
            Cm3.Parameters.AddWithValue("FIYAT", FIYAT)
            Cm3.Parameters.AddWithValue("IND", IND)
            Cm3.ExecuteNonQuery()
            Cn3.Close()
            ' The reload runs only after a successful update; on failure the grid keeps the edited
            ' values that were not saved.
            BILGILERIGETIR()
        Catch ex As Exception
            Cn3.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles only new rows, which are the ones with an empty IND; existing rows were already
    ''' saved by CellValueChanged.
    ''' </summary>
    Private Sub SECENEKGW_ValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs) Handles SECENEKGW.ValidateRow
        Dim IND As String
        Dim SECENEKIND As String
        Dim SECENEKDEGERI As String
        Dim MIKTARLI As String
        Dim FIYAT As Decimal = 0
        Try
            IND = SECENEKGW.GetFocusedRowCellValue("IND")
        Catch ex As Exception
        End Try
        If IND = "" Then '---NEWIItemRow veri Girişine Geldi.. Yeni Kayıt Ekleyebiliriz..
            '-- Bir grup seçmemişse Kaydetme Seçenek İçin Zaten
            Try
                SECENEKIND = SECENEKGW.GetFocusedRowCellValue("SECENEKIND")
            Catch ex As Exception
            End Try

            ' A new row is not inserted until a type has been chosen, so SECENEKIND must be set
            ' first.
            If SECENEKIND = "" Then Exit Sub

            Try
                SECENEKDEGERI = SECENEKGW.GetFocusedRowCellValue("SECENEKDEGERI")
            Catch ex As Exception
            End Try

            Try
                MIKTARLI = SECENEKGW.GetFocusedRowCellValue("MIKTARLI")
            Catch ex As Exception
            End Try

            Try
                ' Formatting with "n2" rounds to two decimals before the implicit conversion back.
                ' For example, 12.3456 becomes "12.35" and then 12.35.
                FIYAT = Convert.ToDecimal(SECENEKGW.GetFocusedRowCellValue("FIYAT")).ToString("n2")
            Catch ex As Exception
                FIYAT = 0
            End Try

            Dim Cn3 As OleDbConnection = GetCn()
            Dim Cm3 As OleDbCommand
            Try
                Cn3.Open()
                ' IND is not supplied. After the reload, the stored row comes back with its IND,
                ' so later edits to it take the UPDATE path and are not inserted again.
                Cm3 = New OleDbCommand("INSERT INTO TBLSTOKSECENEKDEGER (STOKIND,BIRIMIND,SECENEKIND,SECENEKDEGERI,MIKTARLI,FIYAT) VALUES (?,?,?,?,?,?)", Cn3)
                Cm3.Parameters.AddWithValue("STOKIND", STOKIND.Text)
                Cm3.Parameters.AddWithValue("BIRIMIND", BIRIMIND.Text)
                Cm3.Parameters.AddWithValue("SECENEKIND", SECENEKIND)
                Cm3.Parameters.AddWithValue("SECENEKDEGERI", If(SECENEKDEGERI, ""))
                Cm3.Parameters.AddWithValue("MIKTARLI", If(MIKTARLI, ""))
                Cm3.Parameters.AddWithValue("FIYAT", FIYAT)
                Cm3.ExecuteNonQuery()
                Cn3.Close()
                BILGILERIGETIR()
            Catch ex As Exception
                Cn3.Close()
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub txtSecenekTipi_EditValueChanged(sender As Object, e As EventArgs) Handles txtSecenekTipi.EditValueChanged
        Dim Edit As DevExpress.XtraEditors.ComboBoxEdit = DirectCast(sender, DevExpress.XtraEditors.ComboBoxEdit)
        Dim Data = Edit.EditValue
        ' SECENEKTIPISEC sets the focused row's SECENEKIND first, so the UPDATE below reads the
        ' newly chosen definition's IND.
        SECENEKTIPISEC(CStr(Data))
        SECENEKTIPI = CStr(Data)

        Dim IND As String
        Dim SECENEKIND As String
        Dim SECENEKDEGERI As String
        Dim MIKTARLI As String
        Dim FIYAT As Decimal = 0
        Try
            IND = SECENEKGW.GetFocusedRowCellValue("IND")
        Catch ex As Exception
        End Try
        ' On a new row the chosen SECENEKIND stays in the grid only; the insert happens when the
        ' row is validated.
        If IND = "" Then Exit Sub

        '----ÖNCE NORMAL BİLGİLERİ GÜNCELLE
        Try
            SECENEKDEGERI = SECENEKGW.GetFocusedRowCellValue("SECENEKDEGERI")
        Catch ex As Exception
        End Try

        Try
            MIKTARLI = SECENEKGW.GetFocusedRowCellValue("MIKTARLI")
        Catch ex As Exception
        End Try

        Try
            FIYAT = Convert.ToDecimal(SECENEKGW.GetFocusedRowCellValue("FIYAT")).ToString("n2")
        Catch ex As Exception
            FIYAT = 0
        End Try

        Try
            SECENEKIND = SECENEKGW.GetFocusedRowCellValue("SECENEKIND")
        Catch ex As Exception
        End Try
        Dim Cn3 As OleDbConnection = GetCn()
        Dim Cm3 As OleDbCommand
        Try
            Cn3.Open()
            Cm3 = New OleDbCommand("UPDATE TBLSTOKSECENEKDEGER SET SECENEKIND = ?, SECENEKDEGERI = ?, MIKTARLI = ?, FIYAT = ? WHERE IND = ?", Cn3)
            Cm3.Parameters.AddWithValue("SECENEKIND", If(SECENEKIND, ""))
            Cm3.Parameters.AddWithValue("SECENEKDEGERI", If(SECENEKDEGERI, ""))
            Cm3.Parameters.AddWithValue("MIKTARLI", If(MIKTARLI, ""))
            Cm3.Parameters.AddWithValue("FIYAT", FIYAT)
            Cm3.Parameters.AddWithValue("IND", IND)
            Cm3.ExecuteNonQuery()
            Cn3.Close()
            BILGILERIGETIR()
        Catch ex As Exception
            Cn3.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnSatirSil_Click(sender As Object, e As EventArgs) Handles btnSatirSil.Click
        Dim Cn As OleDbConnection = GetCn()
        Dim Cm As OleDbCommand
        Try
            ' With no focused row, ToString on Nothing throws, and the outer Catch ends the
            ' handler silently.
            Dim IND As String = SECENEKGW.GetFocusedRowCellValue("IND").ToString
            Dim Soru As System.Windows.Forms.DialogResult = MessageBox.Show("Seçili Satırı Silmek İstediğinizden Emin misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Soru = Windows.Forms.DialogResult.Yes Then
                Try
                    Cn.Open()
                    Cm = New OleDbCommand("DELETE FROM TBLSTOKSECENEKDEGER WHERE IND = ?", Cn)
                    Cm.Parameters.AddWithValue("IND", IND)
                    Cm.ExecuteNonQuery()
                    Cn.Close()
                    ' Reloading removes the deleted row from the grid, since the DataTable is
                    ' rebuilt from the database.
                    BILGILERIGETIR()
                Catch ex As Exception
                    Cn.Close()
                    MsgBox(ex.Message)
                End Try
            Else
                Exit Sub
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim SeceneklerFrm As New IF_frmSecenekTipiTanimlari
        ' The dialog is modal, so both reloads run only after it closes. New or renamed types then
        ' appear in the combo box and in the SECENEKTIPI column.
        SeceneklerFrm.ShowDialog(Me)
        SECENEKTIPLERINIYENILE()
        BILGILERIGETIR()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
    End Sub
End Class
