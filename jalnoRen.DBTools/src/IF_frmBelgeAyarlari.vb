Partial Public Class IF_frmBelgeAyarlari

    ' Names of the HKCU\ILKDESK\BelgeAyarlari values that hold the series and the design folder
    ' for BELGETIPI. Empty when the type has none.
    Dim SERIANAHTARI As String = ""
    ''' <summary>
    ''' ESKIBILGILERIGETIR sets both names and btnKAYDET reads them back. A save therefore writes
    ''' only the keys chosen when the settings were loaded.
    ''' </summary>
    Dim DIZAYNANAHTARI As String = ""

    Private Function AYAROKU(_Anahtar As String) As String
        Try
            ' A missing ILKDESK key, BelgeAyarlari key or value makes the chained call throw. That
            ' exception is caught here, so any absent setting reads as "".
            Return Microsoft.Win32.Registry.CurrentUser.OpenSubKey("ILKDESK").OpenSubKey("BelgeAyarlari").GetValue(_Anahtar).ToString
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Shows the stored settings that documents of type BELGETIPI read.
    ''' </summary>
    Public Sub ESKIBILGILERIGETIR()
        ' The caller must fill BELGETIPI before calling this. The series checks run in order, so
        ' the first match wins.
        Dim tip As String = BELGETIPI.Text
        ' The series value per type, as Belge.BELGESERIBUL and IF_frmCariBordro read them.
        If tip.Contains("Bordro") Then
            SERIANAHTARI = "CRBSERI"
        ElseIf tip.StartsWith("Peşin") Or tip.Contains("Fiş") Then
            ' A type starting with "Peşin" gets FISSERI even when it also contains "Fatura",
            ' because this branch is tested before the Fatura one.
            SERIANAHTARI = "FISSERI"
        ElseIf tip.Contains("Fatura") Then
            SERIANAHTARI = "FATSERI"
        ElseIf tip.Contains("İrsaliye") Then
            SERIANAHTARI = "IRSSERI"
        ElseIf tip.Contains("Sipariş") Then
            SERIANAHTARI = "SIPSERI"
        ElseIf tip.Contains("Teklif") Then
            SERIANAHTARI = "TEKSERI"
        End If
        ' The voucher print reads CRBGIRDIZAYN; the profit/loss print reads the purchase or sales
        ' key for the same type lists as IF_frmBelgeKarZarar.
        If tip.Contains("Bordro") Then
            DIZAYNANAHTARI = "CRBGIRDIZAYN"
        ElseIf tip = "Alınan Teklif" Or tip = "Verilen Sipariş" Or tip = "Alış İrsaliyesi" Or tip = "Alış Faturası" Then
            ' A type in none of these lists keeps DIZAYNANAHTARI "" and the label's designer text,
            ' and its design box is disabled.
            DIZAYNANAHTARI = "ALISKARZARARDIZAYN"
            lblDizayn.Text = "Kar Zarar Dizaynı :"
        ElseIf tip = "Verilen Teklif" Or tip = "Alınan Sipariş" Or tip = "Satış İrsaliyesi" Or tip = "Satış Faturası" Then
            DIZAYNANAHTARI = "SATISKARZARARDIZAYN"
            lblDizayn.Text = "Kar Zarar Dizaynı :"
        End If
        ' A disabled box is also skipped on save, because btnKAYDET tests the same key names and
        ' txtKasa.Enabled.
        txtSeri.Enabled = SERIANAHTARI <> ""
        txtDizayn.Enabled = DIZAYNANAHTARI <> ""
        txtKasa.Enabled = tip.Contains("Bordro")

        ' Items are appended to whatever the lists already hold. A failed query leaves the lists
        ' unchanged, and the stored values below are still shown.
        Try
            For Each r As DataRow In OleHelper.GetDataTable("SELECT DOVIZSEMBOLU FROM TBLDOVIZLER").Rows
                txtParaBirimi.Properties.Items.Add(r("DOVIZSEMBOLU"))
            Next
            For Each r As DataRow In OleHelper.GetDataTable("SELECT SUBE FROM TBLSUBELER").Rows
                txtSube.Properties.Items.Add(r("SUBE"))
            Next
        Catch ex As Exception

        End Try

        ' These run after the lists are filled. The combo text is set directly, so a stored value
        ' need not be one of the listed items.
        txtSeri.Text = AYAROKU(SERIANAHTARI)
        txtParaBirimi.Text = AYAROKU("DEFPB")
        txtSube.Text = AYAROKU("DEFSUBE")
        txtKasa.Text = AYAROKU("DEFKASA")
        txtIslemTipi.Text = AYAROKU("DEFISLEMTIPI")
        ' The documents fall back to "Toptan" when nothing is stored.
        If txtIslemTipi.Text = "" Then txtIslemTipi.Text = "Toptan"
        txtDizayn.Text = AYAROKU(DIZAYNANAHTARI)
    End Sub

    Private Sub txtDizayn_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtDizayn.ButtonClick
        If FolderBrowserDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Stores the chosen path as text; nothing checks the folder later.
            txtDizayn.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub btnKAYDET_Click(sender As Object, e As EventArgs) Handles btnKAYDET.Click
        Try
            ' CreateSubKey opens or creates both levels, so the first save works even where
            ' AYAROKU found nothing.
            Dim rk As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ILKDESK").CreateSubKey("BelgeAyarlari")
            If SERIANAHTARI <> "" Then rk.SetValue(SERIANAHTARI, txtSeri.Text)
            If DIZAYNANAHTARI <> "" Then rk.SetValue(DIZAYNANAHTARI, txtDizayn.Text)
            ' DEFKASA is written only for voucher types, so saving any other type keeps the cash
            ' box a voucher saved.
            If txtKasa.Enabled Then rk.SetValue("DEFKASA", txtKasa.Text)
            ' DEFPB, DEFSUBE and DEFISLEMTIPI are not per type. Saving from any document type
            ' changes them for all documents.
            rk.SetValue("DEFPB", txtParaBirimi.Text)
            rk.SetValue("DEFSUBE", txtSube.Text)
            rk.SetValue("DEFISLEMTIPI", txtIslemTipi.Text)
            rk.Close()
            ' The form closes only after every write succeeds. On failure the message shows and
            ' the edits stay on screen.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnIPTAL_Click(sender As Object, e As EventArgs) Handles btnIPTAL.Click
        ' Closing here leaves the registry as it was.
        Me.Close()
    End Sub

End Class
