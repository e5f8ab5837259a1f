''' <summary>
''' A fresh database for each test: the library's schema applied through the OleDb stand-in. The UDL
''' path stays the same, because the data classes keep a shared connection built from the first
''' UDLFile they see; only the database file it names changes.
''' </summary>
Public Module TestDb
    Public ReadOnly Klasor As String = IO.Path.Combine(IO.Path.GetTempPath(), "jalnoRenTests")
    Public ReadOnly UDL As String = IO.Path.Combine(Klasor, "test.udl")

    Public Function Yeni() As String
        IO.Directory.CreateDirectory(Klasor)
        Dim db As String = IO.Path.Combine(Klasor, Guid.NewGuid().ToString("N") & ".db")
        Dim sema As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "schema.sql")
        System.Data.OleDb.SqliteSetup.CreateDatabase(UDL, db, sema)
        OleHelper.UDLFile = UDL
        OleHelper.UserName = ""
        Return db
    End Function
End Module
