' Backs a dialog for editing one promissory-note row and the slip row linked to it, both keyed by
' the value in IND. BILGILERIGETIR reads the note from TBLSENETHAREKETLERI into the text boxes and
' locks the core fields when the row is locked or endorsed. The save button parses and validates
' the amount and due date, then updates TBLBORDROHAREKET and TBLSENETHAREKETLERI in that order.
' Both steps use the shared connection cn, opening it right before each statement and closing it
' right after.
Imports System.Data.OleDb
Imports System.Windows.Forms.MessageBox

Partial Public Class IF_frmBordroSenetDuzenle

    ''' <summary>
    ''' The single connection that every query in the form uses, built from the UDL file path that
    ''' OleHelper exposes.
    ''' </summary>
    Dim cn As New OleDbConnection("File Name = " & OleHelper.UDLFile)
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader
    Dim com As OleDbCommand
    ''' <summary>
    ''' These two fields are class fields, so they keep their values between calls of
    ''' BILGILERIGETIR. A read that finds no row leaves the previous lock state in place.
    ''' </summary>
    Dim KILIT As String
    Dim DURUM As String

    ''' <summary>
    ''' The Load handler does nothing, so the boxes are filled only when this method is called, and
    ''' IND must already hold the row key at that point.
    ''' </summary>
    Sub BILGILERIGETIR()

        Try
            ' The connection is closed first so that the Open below does not throw on a connection
            ' that is already open. Any error from Close is ignored.
            cn.Close()


        Catch ex As Exception

        End Try

        ' Today's date stays as the due date when no row matches or when the VADE column cannot be
        ' converted.
        txtSenetVade.Text = Date.Now.ToString("dd.MM.yyyy")

        Try

            cn.Open()
            Dim sor As New OleDbCommand("SELECT * FROM TBLSENETHAREKETLERI WHERE SATIRIND = ?", cn)
            sor.Parameters.AddWithValue("SATIRIND", IND.Text)
            Dim oku As OleDbDataReader = sor.ExecuteReader

            ' The loop has no exit after the first row, so if several rows share the key, the last
            ' one read wins.
            While oku.Read

                ' Text columns are read with ToString, so a DBNull gives an empty field. A DBNull
                ' in TUTAR throws, and the outer Catch swallows it, so the fields after it are left unfilled.
                txtSenetKesideEden.Text = oku.Item("KESIDEEDEN").ToString
                txtSenetVergiDairesi.Text = oku.Item("VERGIDAIRESI").ToString
                txtSenetVergiNo.Text = oku.Item("VERGINO").ToString
                txtSenetSehir.Text = oku.Item("SEHIR").ToString
                txtSenetAdres1.Text = oku.Item("ADRES1").ToString
                txtSenetAdres2.Text = oku.Item("ADRES2").ToString
                Try
                    ' A DBNull or non-date value throws here. The inner Catch swallows it and
                    ' keeps today's date.
                    txtSenetVade.Text = Convert.ToDateTime(oku.Item("VADE")).ToString("dd.MM.yyyy")
                Catch ex As Exception

                End Try
                ' The amount is shown with the current culture's decimal separator.
                txtSenetTutar.Text = Convert.ToDecimal(oku.Item("TUTAR")).ToString
                txtSenetNot.Text = oku.Item("NOT").ToString
                Try
                    ' ToString on a Boolean column gives "True" or "False", which is the text the
                    ' check below compares against.
                    KILIT = oku.Item("KILIT").ToString
                Catch ex As Exception
                End Try
                Try
                    DURUM = oku.Item("DURUM").ToString
                Catch ex As Exception
                End Try
            End While
            cn.Close()
        Catch ex As Exception
            cn.Close()
        End Try

        ' Only the city and note boxes stay editable on a locked row. The save still writes every
        ' box, so the disabled ones send back the values that were loaded.
        If KILIT = "True" Then
            txtSenetKesideEden.Enabled = False
            txtSenetVergiDairesi.Enabled = False
            txtSenetVergiNo.Enabled = False
            txtSenetAdres1.Enabled = False
            txtSenetAdres2.Enabled = False
            txtSenetVade.Enabled = False
            txtSenetTutar.Enabled = False
        End If

        ' A note whose status is "Ciro Edildi" gets the same field lock as a locked row.
        If DURUM = "Ciro Edildi" Then
            txtSenetKesideEden.Enabled = False
            txtSenetVergiDairesi.Enabled = False
            txtSenetVergiNo.Enabled = False
            txtSenetAdres1.Enabled = False
            txtSenetAdres2.Enabled = False
            txtSenetVade.Enabled = False
            txtSenetTutar.Enabled = False
        End If

    End Sub

    Private Sub frmBordroSenetDuzenle_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Closes the dialog without saving anything.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Saves only when NERDENGELDI holds one of the two texts checked below. Any other value makes
    ''' the click do nothing.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        '------------------------------------------------------------------------------------------------------------------------------------------------------------------
        If NERDENGELDI.Text = "Cari Giriş Bordrosu" Then
            Try

                Dim SQLKOMUT As String
                Dim TUTAR As Decimal = 0.0
                Dim VADE As Date

                '---------------------------------------------------------------------------------------------------------------
                TUTAR = Convert.ToDecimal(txtSenetTutar.Text.ToString)
                ' An empty or unparsable amount or date throws here, and the outer Catch shows its
                ' message, so nothing is saved and the dialog stays open.
                VADE = CDate(Convert.ToDateTime(txtSenetVade.Text).ToString)
                '---------------------------------------------------------------------------------------------------------------
                If TUTAR = 0 Or txtSenetKesideEden.Text = "" Or txtSenetVergiDairesi.Text = "" Or txtSenetVergiNo.Text = "" Or txtSenetSehir.Text = "" Or txtSenetVade.Text = "" Then
                    MessageBox.Show("Zorunlu Alanlar veya Tutar Değeri Boş veya '0' Olamaz!", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' The amount box is reset and focused, and the dialog stays open.
                    txtSenetTutar.Text = "0,00"
                    txtSenetTutar.Focus()
                Else
                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    'BORDRO
                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    Try

                        ' The slip row's IND uses the same IND.Text value as the note's SATIRIND,
                        ' which links the two rows.
                        SQLKOMUT = "UPDATE TBLBORDROHAREKET SET VADE = ?, TUTAR = ?, ACIKLAMA = ? WHERE IND = ?"

                        Dim cmd As OleDbCommand = New OleDbCommand(SQLKOMUT, cn)

                        ' OleDb binds "?" markers by position, not by parameter name, so the order
                        ' of these AddWithValue calls must match the order of the markers in the
                        ' SQL.
                        cmd.Parameters.AddWithValue("VADE", VADE)
                        cmd.Parameters.AddWithValue("TUTAR", TUTAR)
                        ' The description joins the fields with slashes. For example, drawer A,
                        ' office B, number 123, city C and note x give "A/B/123/C/Not: x".
                        cmd.Parameters.AddWithValue("ACIKLAMA", txtSenetKesideEden.Text & "/" & txtSenetVergiDairesi.Text & "/" & txtSenetVergiNo.Text & "/" & txtSenetSehir.Text & "/Not: " & txtSenetNot.Text)
                        cmd.Parameters.AddWithValue("IND", IND.Text)

                        cn.Open()
                        cmd.CommandText = SQLKOMUT
                        cmd.ExecuteNonQuery()
                        cn.Close()
                    Catch exception As Exception
                        ' The two updates are not in a transaction, so the note update below still
                        ' runs after this one fails.
                        MessageBox.Show(exception.Message)
                        cn.Close()
                    End Try

                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    'SENET
                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    Try

                        ' NOT is bracketed because it is an SQL keyword. The WHERE key here is
                        ' SATIRIND, not IND.
                        SQLKOMUT = "UPDATE TBLSENETHAREKETLERI SET KESIDEEDEN = ?,VERGIDAIRESI = ?,VERGINO = ?,SEHIR = ?,ADRES1 = ?,ADRES2 = ?,VADE = ?,TUTAR = ?,[NOT] = ? WHERE SATIRIND = ?"

                        Dim cmd As OleDbCommand = New OleDbCommand(SQLKOMUT, cn)

                        cmd.Parameters.AddWithValue("KESIDEEDEN", txtSenetKesideEden.Text)
                        cmd.Parameters.AddWithValue("VERGIDAIRESI", txtSenetVergiDairesi.Text)
                        cmd.Parameters.AddWithValue("VERGINO", txtSenetVergiNo.Text)
                        cmd.Parameters.AddWithValue("SEHIR", txtSenetSehir.Text)
                        cmd.Parameters.AddWithValue("ADRES1", txtSenetAdres1.Text)
                        cmd.Parameters.AddWithValue("ADRES2", txtSenetAdres2.Text)
                        cmd.Parameters.AddWithValue("VADE", VADE)
                        cmd.Parameters.AddWithValue("TUTAR", TUTAR)
                        cmd.Parameters.AddWithValue("NOT", txtSenetNot.Text)
                        cmd.Parameters.AddWithValue("SATIRIND", IND.Text)

                        cn.Open()
                        cmd.CommandText = SQLKOMUT
                        cmd.ExecuteNonQuery()
                        cn.Close()
                    Catch exception As Exception
                        MessageBox.Show(exception.Message)
                        cn.Close()
                    End Try

                    ' The dialog closes once both updates have been attempted, even if one of them
                    ' showed an error.
                    Me.Close()

                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            '-------------------------------------------------------------------------------------------------------------------------------------------------------------------
        ElseIf NERDENGELDI.Text = "Cari Çıkış Bordrosu" Then
            ' This branch repeats the slip-entry branch statement for statement, so any change to
            ' one has to be made in the other as well.
            Try

                Dim SQLKOMUT As String
                Dim TUTAR As Decimal = 0.0
                Dim VADE As Date

                '---------------------------------------------------------------------------------------------------------------
                TUTAR = Convert.ToDecimal(txtSenetTutar.Text.ToString)
                ' A blank or unparsable due date throws here. The outer Catch shows the message
                ' and nothing is written.
                VADE = CDate(Convert.ToDateTime(txtSenetVade.Text).ToString)
                '---------------------------------------------------------------------------------------------------------------
                If TUTAR = 0 Or txtSenetKesideEden.Text = "" Or txtSenetVergiDairesi.Text = "" Or txtSenetVergiNo.Text = "" Or txtSenetSehir.Text = "" Or txtSenetVade.Text = "" Then
                    MessageBox.Show("Zorunlu Alanlar veya Tutar Değeri Boş veya '0' Olamaz!", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    txtSenetTutar.Text = "0,00"
                    txtSenetTutar.Focus()
                Else
                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    'BORDRO
                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    Try

                        SQLKOMUT = "UPDATE TBLBORDROHAREKET SET VADE = ?, TUTAR = ?, ACIKLAMA = ? WHERE IND = ?"

                        Dim cmd As OleDbCommand = New OleDbCommand(SQLKOMUT, cn)

                        cmd.Parameters.AddWithValue("VADE", VADE)
                        cmd.Parameters.AddWithValue("TUTAR", TUTAR)
                        ' The description uses the same slash-joined format as in the slip-entry
                        ' branch.
                        cmd.Parameters.AddWithValue("ACIKLAMA", txtSenetKesideEden.Text & "/" & txtSenetVergiDairesi.Text & "/" & txtSenetVergiNo.Text & "/" & txtSenetSehir.Text & "/Not: " & txtSenetNot.Text)
                        cmd.Parameters.AddWithValue("IND", IND.Text)

                        cn.Open()
                        cmd.CommandText = SQLKOMUT
                        cmd.ExecuteNonQuery()
                        cn.Close()
                    Catch exception As Exception
                        MessageBox.Show(exception.Message)
                        cn.Close()
                    End Try

                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    'SENET
                    '----------------------------------------------------------------------------------------------------------------------------------------------------------
                    Try

                        SQLKOMUT = "UPDATE TBLSENETHAREKETLERI SET KESIDEEDEN = ?,VERGIDAIRESI = ?,VERGINO = ?,SEHIR = ?,ADRES1 = ?,ADRES2 = ?,VADE = ?,TUTAR = ?,[NOT] = ? WHERE SATIRIND = ?"

                        Dim cmd As OleDbCommand = New OleDbCommand(SQLKOMUT, cn)

                        cmd.Parameters.AddWithValue("KESIDEEDEN", txtSenetKesideEden.Text)
                        cmd.Parameters.AddWithValue("VERGIDAIRESI", txtSenetVergiDairesi.Text)
                        cmd.Parameters.AddWithValue("VERGINO", txtSenetVergiNo.Text)
                        cmd.Parameters.AddWithValue("SEHIR", txtSenetSehir.Text)
                        cmd.Parameters.AddWithValue("ADRES1", txtSenetAdres1.Text)
                        cmd.Parameters.AddWithValue("ADRES2", txtSenetAdres2.Text)
                        ' The parameter order again follows the marker order in the SQL, ending
                        ' with the SATIRIND key.
                        cmd.Parameters.AddWithValue("VADE", VADE)
                        cmd.Parameters.AddWithValue("TUTAR", TUTAR)
                        cmd.Parameters.AddWithValue("NOT", txtSenetNot.Text)
                        cmd.Parameters.AddWithValue("SATIRIND", IND.Text)

                        cn.Open()
                        cmd.CommandText = SQLKOMUT
                        cmd.ExecuteNonQuery()
                        cn.Close()
                    Catch exception As Exception
                        MessageBox.Show(exception.Message)
                        cn.Close()
                    End Try

                    ' The dialog closes after both update attempts, whatever their result.
                    Me.Close()

                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

End Class
