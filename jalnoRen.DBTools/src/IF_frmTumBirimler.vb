' Lists the unit rows of one stock item in a grid and returns the focused row's index, name, price
' and multiplier to the caller through public properties. TUMBIRIMLERBILGILERI loads the rows from
' TBLSTOKBIRIM using the item index in STOKIND.Text. It picks its query by STOKYENIMI and
' ISLEMTIPI, then reapplies a saved grid layout. The edit and add buttons open IF_frmYeniBirim and
' reload the grid when that form returns OK. The caller sets STOKIND, STOKYENIMI and ISLEMTIPI
' before loading and reads the ret properties after the form closes.
Imports System.Data.OleDb

Partial Public Class IF_frmTumBirimler

    ''' <summary>
    ''' Builds an unopened connection from the UDL file path held by OleHelper; each caller opens
    ''' and closes it itself.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection

        Dim Cn As OleDbConnection = New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Return Cn

    End Function

    Private Sub SimpleButton14_Click(sender As Object, e As EventArgs) Handles SimpleButton14.Click

        ' Writes the grid's current column layout to the same relative path that
        ' TUMBIRIMLERBILGILERI restores from, so the layout carries over to later loads.
        TUMBIRIMLERGW.SaveLayoutToXml("View/Layout/StokTumBirimler.idll")

    End Sub

    Private Sub BTN_IPTAL_Click(sender As Object, e As EventArgs) Handles BTN_IPTAL.Click
        Close()
    End Sub

    ''' <summary>
    ''' Only BTN_KAYDET sets these, and only when ISLEMTIPI is ALIS or SATIS; otherwise they keep
    ''' their defaults of 0 or Nothing.
    ''' </summary>
    Public Property retBIRIMIND As Integer
    Public Property retBIRIMADI As String
    Public Property retBIRIMMIKTAR As Decimal
    Public Property retBIRIMFIYAT As Decimal
    Private Sub BTN_KAYDET_Click(sender As Object, e As EventArgs) Handles BTN_KAYDET.Click

        ' A purchase takes its price from ALISFIYATI, while the SATIS branch below reads
        ' SATISFIYATI1; both read CARPAN as the quantity.
        If ISLEMTIPI.Text = "ALIS" Then

            Try

                ' A null cell or non-numeric text throws here. The Catch shows the message and
                ' leaves the form open, and any properties assigned before the failure keep their
                ' new values.
                retBIRIMIND = CInt(TUMBIRIMLERGW.GetFocusedRowCellValue("IND").ToString)
                retBIRIMADI = TUMBIRIMLERGW.GetFocusedRowCellValue("BIRIMADI").ToString
                retBIRIMFIYAT = Convert.ToDecimal(TUMBIRIMLERGW.GetFocusedRowCellValue("ALISFIYATI").ToString())
                retBIRIMMIKTAR = Convert.ToDecimal(TUMBIRIMLERGW.GetFocusedRowCellValue("CARPAN").ToString())

                Me.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

        ' For any ISLEMTIPI other than ALIS or SATIS, the button does nothing.
        If ISLEMTIPI.Text = "SATIS" Then

            Try

                retBIRIMIND = CInt(TUMBIRIMLERGW.GetFocusedRowCellValue("IND").ToString)
                retBIRIMADI = TUMBIRIMLERGW.GetFocusedRowCellValue("BIRIMADI").ToString
                retBIRIMFIYAT = Convert.ToDecimal(TUMBIRIMLERGW.GetFocusedRowCellValue("SATISFIYATI1").ToString())
                retBIRIMMIKTAR = Convert.ToDecimal(TUMBIRIMLERGW.GetFocusedRowCellValue("CARPAN").ToString())

                Me.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' A new stock item (STOKYENIMI "YENI") or an ISLEMTIPI of "ISLEMTIPI" lists only rows whose
    ''' VARSAYILAN is 'False'. Every other case lists all of the item's units.
    ''' </summary>
    Public Sub TUMBIRIMLERBILGILERI()

        Dim Cn As OleDbConnection
        Cn = GetCn()

        If STOKYENIMI.Text = "YENI" Then

            Try
                Cn.Open()
                ' OleDb binds the ? placeholder by position, so the parameter name is not used.
                ' VARSAYILAN is compared with the text 'False', which filters out default units.
                Dim myCommand As New OleDbCommand("SELECT * FROM TBLSTOKBIRIM WHERE STOKIND = ? AND VARSAYILAN = 'False'", Cn)
                myCommand.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                Dim OleDbDa As New OleDbDataAdapter(myCommand)
                Dim OleDbDt As New DataTable
                OleDbDa.Fill(OleDbDt)
                TUMBIRIMLERGD.DataSource = OleDbDt
                myCommand.Dispose()
                ' Errors from restoring the layout, such as a missing layout file, are swallowed
                ' so the loaded data still shows.
                Try

                    TUMBIRIMLERGW.RestoreLayoutFromXml("View/Layout/StokTumBirimler.idll")

                Catch ex As Exception

                End Try
                Cn.Close()

            Catch ey As Exception
                Cn.Close()
                MsgBox(ey.Message)
            End Try


        Else

            If ISLEMTIPI.Text = "ISLEMTIPI" Then

                Try
                    Cn.Open()
                    Dim myCommand As New OleDbCommand("SELECT * FROM TBLSTOKBIRIM WHERE STOKIND = ? AND VARSAYILAN = 'False'", Cn)
                    myCommand.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                    Dim OleDbDa As New OleDbDataAdapter(myCommand)
                    Dim OleDbDt As New DataTable
                    OleDbDa.Fill(OleDbDt)
                    TUMBIRIMLERGD.DataSource = OleDbDt
                    myCommand.Dispose()
                    Try

                        TUMBIRIMLERGW.RestoreLayoutFromXml("View/Layout/StokTumBirimler.idll")

                    Catch ex As Exception

                    End Try
                    Cn.Close()

                Catch ey As Exception
                    Cn.Close()
                    MsgBox(ey.Message)
                End Try

            Else

                Try
                    Cn.Open()
                    Dim myCommand As New OleDbCommand("SELECT * FROM TBLSTOKBIRIM WHERE STOKIND = ?", Cn)
                    myCommand.Parameters.AddWithValue("@STOKIND", STOKIND.Text)
                    Dim OleDbDa As New OleDbDataAdapter(myCommand)
                    Dim OleDbDt As New DataTable
                    OleDbDa.Fill(OleDbDt)
                    TUMBIRIMLERGD.DataSource = OleDbDt
                    myCommand.Dispose()
                    Try

                        TUMBIRIMLERGW.RestoreLayoutFromXml("View/Layout/StokTumBirimler.idll")

                    Catch ex As Exception

                    End Try
                    Cn.Close()
                    ' Only this branch changes BTN_KAYDET: it is enabled after a successful load
                    ' and disabled after a failed one.
                    BTN_KAYDET.Enabled = True

                Catch ey As Exception
                    Cn.Close()
                    BTN_KAYDET.Enabled = False
                    MsgBox(ey.Message)
                End Try


            End If

        End If

    End Sub

    Private Sub SimpleButton16_Click(sender As Object, e As EventArgs) Handles SimpleButton16.Click

        Try

            Dim Selection = TUMBIRIMLERGW.GetSelectedRows()
            ' With no selected row, Selection(0) throws and the Catch shows the error
            ' message.
            Dim BIRIMIND As String = TUMBIRIMLERGW.GetRowCellValue(Selection(0), "IND").ToString.Trim
            Dim FIYATADI As String = TUMBIRIMLERGW.GetRowCellValue(Selection(0), "FIYATADI").ToString.Trim

            ' Rows whose FIYATADI is MUADIL are refused before the edit form opens.
            If FIYATADI = "MUADIL" Then

                MessageBox.Show("MUADIL Birim Düzenlenemez!", "Hata!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If

            Dim frmBirim As New IF_frmYeniBirim
            frmBirim.BIRIMIND.Text = BIRIMIND
            frmBirim.STOKIND.Text = STOKIND.Text
            ' Runs after both indexes are set on the unit form and before the dialog is shown.
            frmBirim.ESKIBILGILERIGETIR()
            frmBirim.ShowDialog(Me)

            If frmBirim.DialogResult = DialogResult.OK Then

                TUMBIRIMLERBILGILERI()

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub SimpleButton18_Click(sender As Object, e As EventArgs) Handles SimpleButton18.Click

        Try

            Dim frmBirim As New IF_frmYeniBirim
            ' Passes 0 as the unit index, whereas the edit path passes the selected row's IND.
            frmBirim.BIRIMIND.Text = "0"
            frmBirim.STOKIND.Text = STOKIND.Text
            frmBirim.ShowDialog(Me)

            If frmBirim.DialogResult = DialogResult.OK Then

                TUMBIRIMLERBILGILERI()

            End If

        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Sub TUMBIRIMLERGW_DoubleClick(sender As Object, e As EventArgs) Handles TUMBIRIMLERGW.DoubleClick
        ' Double-click and Enter both reuse the edit button's handler, so they go through the same
        ' MUADIL check.
        SimpleButton16.PerformClick()
    End Sub

    Private Sub TUMBIRIMLERGW_KeyDown(sender As Object, e As KeyEventArgs) Handles TUMBIRIMLERGW.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            SimpleButton16.PerformClick()
        End If
    End Sub

    Private Sub IF_frmTumBirimler_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub IF_frmTumBirimler_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Runs on every close, including BTN_IPTAL and a successful BTN_KAYDET, so callers of
        ' ShowDialog get OK whether the user saved or cancelled.
        DialogResult = DialogResult.OK
    End Sub

End Class
