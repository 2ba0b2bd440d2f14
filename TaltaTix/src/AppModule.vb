' Provides app-wide helpers: lazy access to config.ini beside the executable, and reads and writes
' that default to its Options section. It also exports the current settings to AppConfig.xml and
' fills DevExpress lookup editors with fixed French choices. Lookup items are encoded as
' key;caption pairs joined by '#' and passed to xLookUpEdit.xSimple.
Imports DevExpress.XtraEditors.Repository

Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraTreeList
Imports DevExpress.Data.Filtering
Imports Crainiate.ERM4
Imports DevExpress.XtraLayout.Utils
Imports DevExpress.XtraLayout
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars.Utils
Imports Xtenssions
Imports DevExpress.Charts.Native
Imports DevExpress.XtraCharts

Module AppModule


    Private _ConfigIniFile As IniFileClass
    Public ReadOnly Property ConfigIniFile() As IniFileClass
        Get
            ' The object is created on first use and reused afterwards. Its path comes from
            ' Application.StartupPath, so it follows the executable's folder rather than the
            ' working directory.
            If (_ConfigIniFile Is Nothing) Then
                _ConfigIniFile = New IniFileClass(My.Computer.FileSystem.CombinePath(Application.StartupPath, "config.ini"))
            End If
            Return _ConfigIniFile
        End Get
    End Property
    
    ''' <summary>
    ''' A missing key yields DefaultValue, which is empty unless given. Options is the same section
    ''' where SetConnectionString writes DBConnection.
    ''' </summary>
    Public Function GetIniConfigValue(ByVal ParaName As String, Optional ByVal Section As String = "Options", Optional ByVal DefaultValue As String = "") As String
        Return ConfigIniFile.GetString(Section, ParaName, DefaultValue)
    End Function

    Public Sub SetIniConfigValue(ByVal ParaName As String, ByVal Value As String, Optional ByVal Section As String = "Options")
        ConfigIniFile.WriteString(Section, ParaName, Value)
    End Sub

    Public Sub SaveXSettings()
        ' Builds a one-row DtParams table holding the connection, skin and port. AcceptChanges
        ' marks that row as unchanged before writing.
        Dim xds As New ExpSettings.XSDataSet
        With xds.DtParams
            Dim dr = .NewDtParamsRow
            dr.DbConn = My.Settings.conn_User
            dr.PrgSkin = My.Settings.SkinName
            dr.Port = My.Settings.port ' MacOper.exe drives the reader on this port
            .AddDtParamsRow(dr)
            .AcceptChanges()
        End With

        ' WriteSchema embeds the table schema in the file, so it can be read back with its column
        ' types.
        xds.WriteXml(My.Computer.FileSystem.CombinePath(Application.StartupPath, "AppConfig.xml"), XmlWriteMode.WriteSchema)


    End Sub


    Public Sub MakeMacConnectionType(ByVal red As RepositoryItemLookUpEdit)
        ' Traced: Ip=0, MODEM=4, USB=3, RS232=1, RS485=2, which gives
        ' "0;Réseaux#4;Modem#3;USB#1;RS232#2;RS485" with Integer keys.
        xLookUpEdit.xSimple(Of Integer)(red, _
            String.Concat(CInt(AppEnums.xMacType.Ip).ToString, ";Réseaux#", CInt(AppEnums.xMacType.MODEM).ToString, ";Modem#", CInt(AppEnums.xMacType.USB).ToString, ";USB#", CInt(AppEnums.xMacType.RS232).ToString, ";RS232#", CInt(AppEnums.xMacType.RS485).ToString, ";RS485"), "#"c, ";"c, True)
    End Sub

    Public Sub MakeMacStateType(ByVal red As RepositoryItemLookUpEdit)
        ' The keys i, o and io are text, hence Of String instead of Integer.
        xLookUpEdit.xSimple(Of String)(red, _
            "i;Entrée#o;Sortie#io;Entrée/Sortie", "#"c, ";"c, True)
    End Sub
    Public Sub MakeMacPrivilege(ByVal red As RepositoryItemLookUpEdit)
        ' Keys 0 to 3 are parsed as Integer, in ascending order of privilege.
        xLookUpEdit.xSimple(Of Integer)(red, _
            "0;Utilisateur#1;Enregistreur#2;Administrateur#3;Supper Administrateur", "#"c, ";"c, True)

    End Sub


    Public Sub DoReportLog(ByVal frm As Object, ByVal op As AppEnums.EditOperationEnum, ByVal note As String)

    End Sub


End Module
