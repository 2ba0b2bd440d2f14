Imports System.IO
Imports Xunit

''' <summary>The connection dialog's Test and OK: xTestOleDbConnection on the connection string.</summary>
Public Class ConnectionTests

    <Fact>
    Public Sub Connection_test_succeeds_on_the_database_file_only()
        Dim bin = AppDomain.CurrentDomain.BaseDirectory
        Assert.True("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db.mdb".xTestOleDbConnection(False, False))
        Assert.True(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(bin, "db.mdb")).xTestOleDbConnection(False, False))
        ' A file that isn't a database, a missing file, and SQL Server, which can't be had here.
        Assert.False(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(bin, "db.sql")).xTestOleDbConnection(False, False))
        Assert.False(("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path.Combine(bin, "none.mdb")).xTestOleDbConnection(False, False))
        Assert.False(File.Exists(Path.Combine(bin, "none.mdb")))
        Assert.False("Provider=SQLOLEDB;Data Source=localhost;Integrated Security=SSPI".xTestOleDbConnection(False, False))
    End Sub
End Class
