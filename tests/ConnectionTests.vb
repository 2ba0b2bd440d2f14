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

    <Fact>
    Public Sub The_connection_dialog_shows_and_keeps_the_shipped_database()
        Using fc As New CRDal.frm_connect
            fc.Show()
            fc.SetConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db.mdb")
            ' The file shown is the program's database (Tester's rule: it exists); Valid keeps the
            ' shipped string.
            Dim bin = AppDomain.CurrentDomain.BaseDirectory
            Assert.Equal(Path.Combine(bin, "db.mdb"), fc.Controls.Find("ed_mdb_file", True).Single().Text)
            DirectCast(fc.Controls.Find("btn_ok", True).Single(), DevExpress.XtraEditors.SimpleButton).PerformClick()
            Assert.Equal(DialogResult.OK, fc.DialogResult)
            Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db.mdb;Persist Security Info=True", fc.ConnectionString)
        End Using
    End Sub
End Class
