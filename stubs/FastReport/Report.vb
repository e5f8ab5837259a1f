' Stand-in for the FastReport report engine (FastReport.Report). It renders nothing: Load reads
' the named design file, RegisterData keeps the data, and Show/Design open a plain window that
' names the design and lists the registered data.
Namespace FastReport

    Public Class Report

        Private ReadOnly registered As New Dictionary(Of String, DataSet)

        ''' <summary>The design file last loaded, and its text.</summary>
        Public Property FileName As String = ""
        Public Property ReportText As String = ""

        ''' <summary>Keeps the data under its name; a later Load does not drop it.</summary>
        Public Sub RegisterData(data As DataSet, name As String)
            registered(name) = data
        End Sub

        ''' <summary>Reads the design file; a missing file throws, as a real load does.</summary>
        Public Sub Load(fileName As String)
            ReportText = IO.File.ReadAllText(fileName.Replace("\"c, IO.Path.DirectorySeparatorChar))
            Me.FileName = fileName
        End Sub

        Public Sub Show()
            OpenWindow("Rapor Önizleme")
        End Sub

        Public Sub Design()
            OpenWindow("Rapor Tasarımı")
        End Sub

        Private Sub OpenWindow(title As String)
            Dim frm As New Form With {.Text = title & " - " & FileName, .Width = 700, .Height = 450}
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
            Dim list As New ListBox With {.Dock = DockStyle.Top, .Height = 90}
            Dim lbl As New Label With {.Dock = DockStyle.Top, .Text = "Dizayn: " & FileName}
            Dim tables As New List(Of DataTable)
            For Each item In registered
                For Each t As DataTable In item.Value.Tables
                    list.Items.Add(item.Key & "." & t.TableName & " (" & t.Rows.Count & " satır)")
                    tables.Add(t)
                Next
            Next
            AddHandler list.SelectedIndexChanged, Sub() grid.DataSource = tables(list.SelectedIndex)
            frm.Controls.Add(grid)
            frm.Controls.Add(list)
            frm.Controls.Add(lbl)
            If tables.Count > 0 Then list.SelectedIndex = 0
            frm.Show()
        End Sub

    End Class

End Namespace
