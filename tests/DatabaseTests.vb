Imports System.IO
Imports Xunit

''' <summary>The database connection the user chooses: kept in config.ini and in the settings.</summary>
<Collection("The program's settings")>
Public Class DatabaseTests

    <Fact>
    Public Sub Config_ini_keeps_the_chosen_connection_and_its_other_options()
        ' The config.ini shipped next to the program, changed as SetConnectionString and the login
        ' form change it, then read again as the next start reads it.
        Dim path = IO.Path.GetTempFileName()
        File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "config.ini"), path, True)
        Dim ini As New IniFileClass(path)
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db.mdb", ini.GetString("Options", "DBConnection", ""))

        ini.WriteString("Options", "DBConnection", "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/data/other.mdb")
        ini.WriteString("options", "LANGUAGE", "en-GB")
        ini.WriteString("Grid", "Skin", "Black")

        Dim again As New IniFileClass(path)
        Assert.Equal("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/data/other.mdb", again.GetString("Options", "DBConnection", ""))
        Assert.Equal("en-GB", again.GetString("Options", "language", "fr-FR"))
        Assert.Equal("%APP%\rpts", again.GetString("Options", "RptsPath", ""))
        Assert.Equal("Black", again.GetString("Grid", "Skin", ""))
        Assert.Equal("en-GB", again.GetString("Grid", "language", "en-GB"))
        Assert.Equal(4, File.ReadAllLines(path).Count(Function(l) l.Contains("=")))
        File.Delete(path)

        ' No config.ini yet: every value is its default.
        Assert.Equal("", New IniFileClass(path).GetString("Options", "DBConnection", ""))
    End Sub

    <Fact>
    Public Sub Every_reader_of_the_connection_reads_the_users_choice()
        Dim settings = Global.My.MySettings.Default
        Dim chosen = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=/data/chosen.mdb"
        settings.Conn_User = chosen
        Assert.Equal(chosen, settings.conn)
    End Sub
End Class
