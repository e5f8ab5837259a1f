' Fills in a customer account's code fields by looking up the typed account type, city and
' district in three lookup tables. It then joins the codes it found into a firm code. Each lookup
' reuses one connection, opening and closing it in turn.
Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class IF_frmCariKart
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents IND As System.Windows.Forms.Label

    ''' <summary>
    ''' Returns an unopened connection built from the UDL file path; the caller must open and close
    ''' it.
    ''' </summary>
    Private Shared Function GetCn() As OleDbConnection
        Dim Cn As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim CmX As New OleDbCommand
        Dim Rdd As OleDbDataReader
        Return Cn
    End Function

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub


    Private Sub Timer1_Tick_1(sender As Object, e As EventArgs)
        Dim Cn As OleDbConnection = GetCn()
        Dim Rd As OleDbDataReader


        Dim KS1 As OleDbCommand = New OleDbCommand("select * from TBLCARITIPLERI WHERE CARITIPI = ?", Cn)
        KS1.Parameters.AddWithValue("@CARITIPI", TXT_CARITIPI.Text)


        Try
        CN.Open()
        Rd = KS1.ExecuteReader

        While Rd.Read

            ' If several rows match, the last one's code wins; if none match, the label keeps its
            ' earlier text.
            If Rd.Item("CARITIPI") = TXT_CARITIPI.Text Then


                CARITIPIKODU.Text = Rd.Item("KOD")

            Else

            End If

        End While

        ' Closing here lets the same connection be reopened for the next command.
        Cn.Close()

        Dim KS4 As OleDbCommand = New OleDbCommand("select * from TBLSEHIRLER WHERE SEHIR = ?", Cn)
        KS4.Parameters.AddWithValue("@SEHIR", TXT_SEHIR.Text)


        Cn.Open()
        Rd = KS4.ExecuteReader

        While Rd.Read

            If Rd.Item("SEHIR") = TXT_SEHIR.Text Then


                SEHIRKODU.Text = Rd.Item("PLAKAKODU")

            Else

            End If

        End While

        Cn.Close()
        Dim KS7 As OleDbCommand = New OleDbCommand("select * from TBLILCELER WHERE ILCE = ?", Cn)
        KS7.Parameters.AddWithValue("@ILCE", TXT_ILCE.Text)


        Cn.Open()
        Rd = KS7.ExecuteReader

        While Rd.Read

            If Rd.Item("ILCE") = TXT_ILCE.Text Then


                ILCEKODU.Text = Rd.Item("ILCEKODU")

            Else

            End If

        End While

        Cn.Close()
        Finally
            ' Runs even if a query throws, so the connection does not stay open.
            Cn.Close()
        End Try


        SONSERINO.Text = "0001"
        ' With type code "A", city code "34" and district code "05", this gives "A.3405.0001";
        ' there is no dot between city and district.
        TXT_FIRMAKODU.Text = CARITIPIKODU.Text + "." + SEHIRKODU.Text + ILCEKODU.Text + "." + SONSERINO.Text

        SSONSERINO.Text = "0001"

        KODYOKISE.Stop()

    End Sub

End Class
