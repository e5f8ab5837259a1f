' Builds a customer account code from the selected account type, city and district, and checks a
' tax number against an e-invoice registry. Code generation first scans TBLCARIKARTSERISI for a
' series row matching the three text boxes. When none fits, it starts the KODYOKISE timer, whose
' tick looks the codes up in separate tables and starts the series at 0001. The code parts are
' kept in label controls (CARITIPIKODU, SEHIRKODU, ILCEKODU, SSONSERINO) that both paths write and
' later steps read.
Partial Public Class IF_frmCariKart
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every row is read and compared in code, and when several rows match, the last one read
    ''' supplies the codes and serial. The labels are not cleared first, so with no match they keep
    ''' their earlier text and SONRAKISERINO stays Nothing.
    ''' </summary>
    Public Sub ETICFIRMAKODUURET()
        Dim kn As OleDb.OleDbConnection
        kn = GetCn()
        Dim sorgu As New OleDb.OleDbCommand("SELECT * FROM TBLCARIKARTSERISI", kn)
        kn.Open()
        Dim oku As OleDb.OleDbDataReader
        oku = sorgu.ExecuteReader
        Dim SONRAKISERINO As String
        While oku.Read = True

            If oku.Item("FIRMATIPI") = TXT_CARITIPI.Text And oku.Item("SEHIRADI") = TXT_SEHIR.Text And oku.Item("ILCEADI") = TXT_ILCE.Text Then
                CARITIPIKODU.Text = oku.Item("FIRMATIPIKODU")
                SEHIRKODU.Text = oku.Item("SEHIRKODU")
                ILCEKODU.Text = oku.Item("ILCEKODU")
                SONRAKISERINO = oku.Item("SONSERINO")
            End If
        End While
        kn.Close()

        Dim ILKSERINO As String = "0001"
        Dim FIRMATIPIKODU As String = CARITIPIKODU.Text
        Dim SEHIRKODUSTR As String = Me.SEHIRKODU.Text
        Dim ILCEKODUSTR As String = Me.ILCEKODU.Text
        ' The timer builds a first code from the lookup tables when no series row matched or all
        ' three labels hold these values.
        If SONRAKISERINO Is Nothing OrElse (FIRMATIPIKODU = "Label5" And SEHIRKODUSTR = "00" And ILCEKODUSTR = "00") Then
            KODYOKISE.Start()
        Else

            ' Example: type code 120, city 34, district 05 and last serial 0041 give
            ' 120.3405.0042. CInt drops the zeros, adding 1 yields 42, and PadLeft restores 0042.
            ' PadLeft never truncates, so past 9999 the serial grows to five digits.
            TXT_FIRMAKODU.Text = CARITIPIKODU.Text & "." & SEHIRKODU.Text & ILCEKODU.Text & "." & CStr(CInt(SONRAKISERINO) + 1).PadLeft(4, "0"c)
            SSONSERINO.Text = CStr(CInt(SONRAKISERINO) + 1).PadLeft(4, "0"c)

        End If

        TXT_FIRMAUNVANI.Focus()

    End Sub

    ''' <summary>
    ''' Runs the same scan as ETICFIRMAKODUURET and differs only in when the timer path is chosen.
    ''' </summary>
    Private Sub BTN_FIRMAKODUURET_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTN_FIRMAKODUURET.Click
        Dim kn As OleDb.OleDbConnection
        kn = GetCn()
        Dim sorgu As New OleDb.OleDbCommand("SELECT * FROM TBLCARIKARTSERISI", kn)
        kn.Open()
        Dim oku As OleDb.OleDbDataReader
        oku = sorgu.ExecuteReader
        Dim SONRAKISERINO As String
        While oku.Read = True

            If oku.Item("FIRMATIPI") = TXT_CARITIPI.Text And oku.Item("SEHIRADI") = TXT_SEHIR.Text And oku.Item("ILCEADI") = TXT_ILCE.Text Then
                CARITIPIKODU.Text = oku.Item("FIRMATIPIKODU")
                SEHIRKODU.Text = oku.Item("SEHIRKODU")
                ILCEKODU.Text = oku.Item("ILCEKODU")
                SONRAKISERINO = oku.Item("SONSERINO")
            End If
        End While
        kn.Close()

        Dim ILKSERINO As String = "0001"
        Dim FIRMATIPIKODU As String = CARITIPIKODU.Text
        Dim SEHIRKODUSTR As String = Me.SEHIRKODU.Text
        Dim ILCEKODUSTR As String = Me.ILCEKODU.Text
        ' Or and OrElse share precedence and group left to right, so any one label at its
        ' placeholder value (Label5, 00 or 00) sends the code to the timer. ETICFIRMAKODUURET
        ' needs all three at once.
        If SONRAKISERINO Is Nothing OrElse FIRMATIPIKODU = "Label5" Or SEHIRKODUSTR = "00" Or ILCEKODUSTR = "00" Then
            KODYOKISE.Start()
        Else

            TXT_FIRMAKODU.Text = CARITIPIKODU.Text & "." & SEHIRKODU.Text & ILCEKODU.Text & "." & CStr(CInt(SONRAKISERINO) + 1).PadLeft(4, "0"c)
            SSONSERINO.Text = CStr(CInt(SONRAKISERINO) + 1).PadLeft(4, "0"c)

        End If

        TXT_FIRMAUNVANI.Focus()

    End Sub

    ''' <summary>
    ''' Runs once per start because it stops itself at the end. Each lookup reopens the same
    ''' connection after the previous lookup closed it, and closing an already closed connection in
    ''' Finally has no effect. Stop comes last, so an exception before it leaves the timer running
    ''' and the lookups repeat on the next tick.
    ''' </summary>
    Private Sub KODYOKISE_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles KODYOKISE.Tick
        Dim kn As OleDb.OleDbConnection
        kn = GetCn()
        Try
        Dim okucaritipi As OleDb.OleDbDataReader
        Dim sorgucaritipi As New OleDb.OleDbCommand("select * from TBLCARITIPLERI WHERE CARITIPI = ?", kn)
        sorgucaritipi.Parameters.AddWithValue("?", TXT_CARITIPI.Text)
        kn.Open()
        okucaritipi = sorgucaritipi.ExecuteReader
        While okucaritipi.Read = True
            ' When no row matches, the label keeps its previous text.
            If okucaritipi.Item("CARITIPI") = TXT_CARITIPI.Text Then
                CARITIPIKODU.Text = CStr(okucaritipi.Item("KOD"))
            Else

            End If
        End While
        kn.Close()

        Dim oku As OleDb.OleDbDataReader
        Dim sorgu As New OleDb.OleDbCommand("select * from TBLSEHIRLER WHERE SEHIR = ?", kn)
        sorgu.Parameters.AddWithValue("?", TXT_SEHIR.Text)
        kn.Open()
        oku = sorgu.ExecuteReader
        While oku.Read = True
            If oku.Item("SEHIR") = TXT_SEHIR.Text Then
                SEHIRKODU.Text = CStr(oku.Item("PLAKAKODU"))
            Else

            End If
        End While
        kn.Close()

        Dim okuilce As OleDb.OleDbDataReader
        Dim sorguilce As New OleDb.OleDbCommand("select * from TBLILCELER WHERE ILCE = ?", kn)
        sorguilce.Parameters.AddWithValue("?", TXT_ILCE.Text)
        kn.Open()
        okuilce = sorguilce.ExecuteReader
        While okuilce.Read = True
            If okuilce.Item("ILCE") = TXT_ILCE.Text Then
                ILCEKODU.Text = CStr(okuilce.Item("ILCEKODU"))
            Else

            End If
        End While
        kn.Close()
        Finally
            kn.Close()
        End Try

        ' A fresh series starts at 0001, so the example codes above give 120.3405.0001. Both
        ' serial labels are set here, while the other path sets only SSONSERINO.
        SONSERINO.Text = "0001"
        TXT_FIRMAKODU.Text = CARITIPIKODU.Text & "." & SEHIRKODU.Text & ILCEKODU.Text & "." & SONSERINO.Text
        SSONSERINO.Text = "0001"
        KODYOKISE.Stop()
    End Sub

    Private Sub TXT_FIRMAUNVANI_KeyDown_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_FIRMAUNVANI.KeyDown
        If e.KeyCode = Keys.Tab Then
            TXT_VERGIDAIRESI.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Each returned row is handled in turn, so with several rows the last one decides the document
    ''' type and alias. Exceptions from the lookup or the service are rethrown to the caller.
    ''' </summary>
    Public Sub efaturaSISTEMDENSORGULA()
        If Me.TXT_VERGIHESAPNO.Text = "" Then
            MessageBox.Show("Vergi No veya TC Kimlik No Girmeden Sorgulama Yapamazsınız!", "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' This tax number skips the service and is marked as export with electronic delivery and
        ' no alias.
        If Me.TXT_VERGIHESAPNO.Text = "2222222222" Then
            Me.txtefaturaBelgeTipi.Text = "IHRACAT"
            Me.txtefaturaAlias.Text = ""
            Me.txtefaturaTeslimTipi.Text = "ELEKTRONIK"
            Exit Sub
        End If

        Try


            OleHelper.FirmaBilgileriniAl()

            Dim dt As New DataTable
            dt = Cari.CariEFaturaMukellefSorgula(OleHelper.efaturaUserName, OleHelper.efaturaPassword, 1, True, TXT_VERGIHESAPNO.Text)
            For Each dr In dt.Rows
                Dim sorgutip As String = ""
                ' A result without a FirmaAdi column falls back to an empty name, which skips the
                ' title prompt.
                Try
                    sorgutip = dr("FirmaAdi").ToString()
                Catch ex As Exception
                    sorgutip = ""
                End Try

                ' The success word becomes a sentence containing Mükellefidir, so the Contains
                ' check below also accepts any service text that already has that word.
                Dim sonuc As String = dr("Sonuc").ToString().Replace("Başarılı", TXT_VERGIHESAPNO.Text & " hesap nolu cari E-Fatura Vergi Mükellefidir.")
                If sonuc.Contains("Mükellefidir") Then
                    MessageBox.Show(sonuc, "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    If sorgutip = "" Then
                    Else
                        Dim ST As Windows.Forms.DialogResult = MessageBox.Show("Carinin Portaldaki Ünvanı " & sorgutip & " Olarak Kayıtlıdır. Firma Ünvanını Değiştirmek İster misiniz?", "Soru?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                        If ST = Windows.Forms.DialogResult.No Then
                        ElseIf ST = Windows.Forms.DialogResult.Yes Then
                            Me.TXT_FIRMAUNVANI.Text = sorgutip
                        End If

                    End If

                    ' Only an e-archive type is switched to commercial invoice; any other type,
                    ' and its alias, stay as they were.
                    If Me.txtefaturaBelgeTipi.Text = "EARSIVFATURA" Then
                        Me.txtefaturaBelgeTipi.Text = "TICARIFATURA"
                        Me.txtefaturaAlias.Text = dr("Alias").ToString()
                    End If
                Else
                    ' A non-registered result always resets the type to e-archive with no alias,
                    ' whatever was set before.
                    Me.txtefaturaBelgeTipi.Text = "EARSIVFATURA"
                    Me.txtefaturaAlias.Text = ""
                    MessageBox.Show(sonuc, "Uyarı!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If


            Next

        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub SimpleButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton5.Click
        efaturaSISTEMDENSORGULA()
    End Sub

    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        efaturaSISTEMDENSORGULA()
    End Sub

    Private Sub IF_frmCariKart_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close, including the window's close box, reports OK to a caller that used
        ' ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
