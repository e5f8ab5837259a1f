' Shows the cheque or note movements of one portfolio in a DevExpress grid, each row joined with
' its account's code, title and contact person. CEKGOSTER and SENETGOSTER each open a fresh OLE DB
' connection from the UDL file, fill a DataTable sorted by due date and bind it to the grid. They
' then record in KAYITTIPI which kind was loaded, restore that kind's saved layout file and format
' the TUTAR column. The save-layout menu item relies on KAYITTIPI to pick the file, so a layout
' can only be saved after one of the show methods has run.
Imports System.Data.OleDb
Imports DevExpress.XtraEditors

Partial Public Class IF_frmCekSenetDetaylari
    ''' <summary>
    ''' Set to "ÇEK" or "SENET" by the show methods; while it is still Nothing, saving the layout
    ''' does nothing.
    ''' </summary>
    Private KAYITTIPI As String
    ''' <summary>
    ''' Returns an unopened connection; each caller opens it and closes it itself.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection
        Dim CN As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim cmd As New OleDbCommand
        Return CN
    End Function

    Public Sub CEKGOSTER()
        Dim baglanti As OleDbConnection
        baglanti = GetCn()
        ' For the "Şahsi" portfolio the query is also narrowed to the number in CEKNO; any other
        ' portfolio lists all of its cheques.
        If PORTFOYNO.Text = "Şahsi" Then
            Try
                baglanti.Open()
                Dim secKomut As OleDbCommand = New OleDbCommand("SELECT CEK.*,CARI.FIRMAKODU,CARI.FIRMAUNVANI,CARI.YETKILI FROM TBLCEKHAREKETLERI AS CEK LEFT JOIN TBLCARI AS CARI ON CARI.IND = CEK.CARIIND WHERE CEK.PORTFOYNO = ? AND CEK.CEKNO = ? ORDER BY CEK.VADE ASC", baglanti)
                ' OLE DB binds the ? placeholders by position and ignores these names, so
                ' PORTFOYNO must be added before CEKNO.
                secKomut.Parameters.AddWithValue("@PORTFOYNO", PORTFOYNO.Text)
                secKomut.Parameters.AddWithValue("@CEKNO", CEKNO.Text)
                Dim Da As OleDbDataAdapter = New OleDbDataAdapter(secKomut)
                Dim Dt As DataTable = New DataTable
                Da.Fill(Dt)
                PORTFOYDEKICEKLERGD.DataSource = Dt
                secKomut.Dispose()
                baglanti.Close()
                KAYITTIPI = "ÇEK"
                ' A layout that fails to restore, such as a file not yet saved, is ignored, and
                ' the grid keeps its default layout.
                Try
                    PORTFOYDEKICEKLERGW.RestoreLayoutFromXml("View/Layout/CekDetaylari.idll")
                Catch ex As Exception
                End Try
                ' "n2" shows two decimals, so 1234.5 displays as 1,234.50 in a culture with comma
                ' grouping; an error here falls to the outer handler.
                PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatString = "n2"
            Catch ex As Exception
                ' If Fill fails, the grid keeps its previous data source, and the message is shown
                ' before the connection is closed.
                MessageBox.Show(ex.Message)
                baglanti.Close()
            End Try
        Else
            Try
                baglanti.Open()
                Dim secKomut As OleDbCommand = New OleDbCommand("SELECT CEK.*,CARI.FIRMAKODU,CARI.FIRMAUNVANI,CARI.YETKILI FROM TBLCEKHAREKETLERI AS CEK LEFT JOIN TBLCARI AS CARI ON CARI.IND = CEK.CARIIND WHERE CEK.PORTFOYNO = ? ORDER BY CEK.VADE ASC", baglanti)
                secKomut.Parameters.AddWithValue("@PORTFOYNO", PORTFOYNO.Text)
                Dim Da As OleDbDataAdapter = New OleDbDataAdapter(secKomut)
                Dim Dt As DataTable = New DataTable
                Da.Fill(Dt)
                PORTFOYDEKICEKLERGD.DataSource = Dt
                secKomut.Dispose()
                baglanti.Close()
                KAYITTIPI = "ÇEK"
                Try
                    PORTFOYDEKICEKLERGW.RestoreLayoutFromXml("View/Layout/CekDetaylari.idll")
                Catch ex As Exception
                End Try
                PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatString = "n2"
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                baglanti.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Follows the same steps as the non-"Şahsi" cheque path, but reads TBLSENETHAREKETLERI and
    ''' uses the note layout file.
    ''' </summary>
    Public Sub SENETGOSTER()
        Dim baglanti As OleDbConnection
        baglanti = GetCn()
        Try
            baglanti.Open()
            Dim secKomut As OleDbCommand = New OleDbCommand("SELECT CEK.*,CARI.FIRMAKODU,CARI.FIRMAUNVANI,CARI.YETKILI FROM TBLSENETHAREKETLERI AS CEK LEFT JOIN TBLCARI AS CARI ON CARI.IND = CEK.CARIIND WHERE CEK.PORTFOYNO = ? ORDER BY CEK.VADE ASC", baglanti)
            secKomut.Parameters.AddWithValue("@PORTFOYNO", PORTFOYNO.Text)
            Dim Da As OleDbDataAdapter = New OleDbDataAdapter(secKomut)
            Dim Dt As DataTable = New DataTable
            Da.Fill(Dt)
            PORTFOYDEKICEKLERGD.DataSource = Dt
            secKomut.Dispose()
            baglanti.Close()
            KAYITTIPI = "SENET"
            Try
                PORTFOYDEKICEKLERGW.RestoreLayoutFromXml("View/Layout/SenetDetaylari.idll")
            Catch ex As Exception
            End Try
            PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            PORTFOYDEKICEKLERGW.Columns("TUTAR").DisplayFormat.FormatString = "n2"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            baglanti.Close()
        End Try
    End Sub

    Private Sub GörünümüDüzenleToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GörünümüDüzenleToolStripMenuItem.Click
        ' Column changes made here last only for this session unless the save menu item is used.
        PORTFOYDEKICEKLERGW.ShowCustomization()
    End Sub

    Private Sub GörünümüKaydetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GörünümüKaydetToolStripMenuItem.Click
        ' Writes to the same file that the matching show method restores, so the next load of that
        ' kind reuses the layout.
        If KAYITTIPI = "ÇEK" Then
            PORTFOYDEKICEKLERGW.SaveLayoutToXml("View/Layout/CekDetaylari.idll")
        ElseIf KAYITTIPI = "SENET" Then
            PORTFOYDEKICEKLERGW.SaveLayoutToXml("View/Layout/SenetDetaylari.idll")
        End If
    End Sub

    ''' <summary>
    ''' Despite its name, this handles the Kapat button and closes the form.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As System.Object, e As System.EventArgs) Handles btnKapat.Click
        Me.Close()
    End Sub


End Class
