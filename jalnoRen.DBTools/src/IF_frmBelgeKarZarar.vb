' Builds an OleDb connection from the data link file in OleHelper.UDLFile and returns it without
' opening it.
Imports System.Data.OleDb

Partial Public Class IF_frmBelgeKarZarar
    Inherits DevExpress.XtraEditors.XtraForm

    '----------------------------------------------------------------
    Private Shared Function GetCn() As OleDbConnection
        ' The "File Name" keyword makes OLE DB read provider settings from that data link file.
        Dim Cn As New OleDbConnection("File Name = " & OleHelper.UDLFile)
        Dim Cmd As New OleDbCommand
        Dim Dr As OleDbDataReader
        Return Cn
    End Function

End Class
