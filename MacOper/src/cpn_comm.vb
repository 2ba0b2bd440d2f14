' Talks to a patrol-controller device through the native DLLK500 library over the serial port
' named in My.Settings.port, and moves its records into typed datasets. Each public operation
' opens the port, calls IsConnected to get the machine number and record count, does its work,
' then closes the port again. IsConnected always sends machine number "01" to the device. Raw
' record strings from GetRecData are split on commas into an index, a date-time and a hexadecimal
' tag number by String2Row, String2RowRlx and Str2Num. Rows go to the database through the table
' adapters (UpdateData, UpdateTags) or to a temporary XML file (SaveRlx).
Imports System.IO
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.XtraEditors
Public Class cpn_comm
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' Runs the parameterless constructor first so InitializeComponent has built the adapters
        ' and datasets before the component is registered with its container.
        MyClass.New()

        'Requise pour la prise en charge du Concepteur de composants
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur de composants.
        InitializeComponent()

    End Sub

    'La méthode substituée Dispose exécute un nettoyage personnalisé sur la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The designer container is only disposed on an explicit Dispose, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur de composants
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur de composants
    'Elle peut être modifiée à l'aide du Concepteur de composants.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Datasource = New PrireNo.ds_mac
        Me.TableAdapter = New CRDal.ds_macTableAdapters.RecordsTableAdapter
        Me.ta_rlx = New CRDal.ds_recsTableAdapters.rlxTableAdapter
        Me.ds_recs = New PrireNo.ds_recs
        Me.ta_tags = New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        Me.ds_tags = New PrireNo.ds_tags
        Me.ta_emps = New CRDal.ds_empsTableAdapters.empsTableAdapter
        Me.ds_emps = New PrireNo.ds_emps
        Me.Ds_tags1 = New PrireNo.ds_tags
        Me.TagsTableAdapter1 = New CRDal.ds_tagsTableAdapters.tagsTableAdapter
        Me.Ds_evnts = New PrireNo.ds_evnts
        Me.ta_evnts = New CRDal.ds_evntsTableAdapters.evtsTableAdapter
        Me.ta_t_evts = New CRDal.ds_evntsTableAdapters.t_evtsTableAdapter
        CType(Me.Datasource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_recs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_tags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ds_emps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_tags1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_evnts, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Datasource
        '
        Me.Datasource.DataSetName = "ds_mac"
        Me.Datasource.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TableAdapter
        '
        Me.TableAdapter.ClearBeforeFill = True
        '
        'ta_rlx
        '
        Me.ta_rlx.ClearBeforeFill = True
        '
        'ds_recs
        '
        Me.ds_recs.DataSetName = "ds_recs"
        Me.ds_recs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_tags
        '
        Me.ta_tags.ClearBeforeFill = True
        '
        'ds_tags
        '
        Me.ds_tags.DataSetName = "ds_tags"
        Me.ds_tags.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_emps
        '
        Me.ta_emps.ClearBeforeFill = True
        '
        'ds_emps
        '
        Me.ds_emps.DataSetName = "ds_emps"
        Me.ds_emps.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Ds_tags1
        '
        Me.Ds_tags1.DataSetName = "ds_tags"
        Me.Ds_tags1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TagsTableAdapter1
        '
        Me.TagsTableAdapter1.ClearBeforeFill = True
        '
        'Ds_evnts
        '
        Me.Ds_evnts.DataSetName = "ds_evnts"
        Me.Ds_evnts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ta_evnts
        '
        Me.ta_evnts.ClearBeforeFill = True
        '
        'ta_t_evts
        '
        Me.ta_t_evts.ClearBeforeFill = True
        CType(Me.Datasource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_recs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_tags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ds_emps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_tags1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_evnts, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Each table adapter fills or saves the typed dataset declared beside it; FillDataSource loads
    ''' Records and rlx this way.
    ''' </summary>
    Public WithEvents TableAdapter As CRDal.ds_macTableAdapters.RecordsTableAdapter
    Public WithEvents Datasource As PrireNo.ds_mac
    Public WithEvents ta_rlx As CRDal.ds_recsTableAdapters.rlxTableAdapter
    Public WithEvents ds_recs As PrireNo.ds_recs
    Public WithEvents ta_tags As CRDal.ds_tagsTableAdapters.tagsTableAdapter
    Public WithEvents ds_tags As PrireNo.ds_tags
    Public WithEvents ta_emps As CRDal.ds_empsTableAdapters.empsTableAdapter
    Public WithEvents ds_emps As PrireNo.ds_emps
    Friend WithEvents Ds_tags1 As PrireNo.ds_tags
    Friend WithEvents TagsTableAdapter1 As CRDal.ds_tagsTableAdapters.tagsTableAdapter
    Friend WithEvents Ds_evnts As PrireNo.ds_evnts
    Friend WithEvents ta_evnts As CRDal.ds_evntsTableAdapters.evtsTableAdapter
    Friend WithEvents ta_t_evts As CRDal.ds_evntsTableAdapters.t_evtsTableAdapter

    ''' <summary>
    ''' Result of IsConnected: connected is False when the device does not answer either the
    ''' machine-number or the record-count query.
    ''' </summary>
    Public Structure ConnectInfo
        Public mac_num As Integer
        Public tot_rec As Integer
        Public connected As Boolean
    End Structure
    ''' <summary>
    ''' Holds one raw record: rChar is the 101-byte reply buffer, rString the same bytes as
    ''' characters, and rIgnore is set when the device call returned 0.
    ''' </summary>
    Public Class RecData
        Public rChar(100) As Byte
        Public rIgnore As Boolean
        Public rString As String
    End Class
    ''' <summary>
    ''' Comma-separated fields of a record string, in the order produced by String2RecInfo.
    ''' </summary>
    Public Structure RecInfo
        Public rNum As String
        Public rDate As String
        Public rTagNum As String
    End Structure

    ''' <summary>
    ''' Machine ids go to the DLL as a two-character array such as "01", and reply bytes are written
    ''' into the byte buffer; callers treat a non-zero return as success.
    ''' </summary>
    Public Declare Function OpenCommPort Lib "DLLK500.dll" (ByVal ComNum() As Char) As Boolean
    Public Declare Function CloseCommPort Lib "DLLK500.dll" () As Boolean
    Public Declare Function GetMachineNumber Lib "DLLK500.dll" (ByVal getchar() As Byte) As Integer
    Public Const MAX_PATH = 256
    Private Declare Function SetMachineNumber Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal OldMachineNumber() As Char) As Integer
    Private Declare Function SetTime Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal MachineId() As Char, ByVal pStrTime() As Char, ByVal PStrWeek() As Char) As Integer
    Private Declare Function GetRecordNumbers Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal MachineId() As Char) As Integer
    Declare Function GetFristRecordEx Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal MachineId() As Char, ByVal RecNo As Integer) As Integer
    Declare Function GetNextRecordEx Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal MachineId() As Char, ByVal RecNo As Integer) As Integer
    Declare Function DeleteAllRecord Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal MachineId() As Char) As Integer
    Dim statutCom(10) As Boolean
    Private _frm As frm_collect_data
    ''' <summary>
    ''' Machine number from the last successful IsConnected call made by getRecordsData,
    ''' getTagsNumber or getLast; 0 before that.
    ''' </summary>
    Public ReadOnly Property mac_n
        Get
            Return _mac_n
        End Get
    End Property
    Private _mac_n As Integer
    ''' <summary>
    ''' Device record count stored by the same calls as mac_n.
    ''' </summary>
    Public ReadOnly Property rec_n
        Get
            Return _rec_n
        End Get
    End Property
    Private _rec_n As Integer
    Private _PortOpened As Boolean = False
    Private _e_id As Integer = 0
    Private _t_id As Integer = 0
    ''' <summary>
    ''' Returns "connected" after the collection dialog closes, or an empty string if the port did
    ''' not open or no device answered. _PortOpened ends as False once CloseCommPort succeeds.
    ''' </summary>
    Public Function CollectData() As String
        Dim msg As String = ""
        _PortOpened = OpenCommPort(My.Settings.port)
        If (_PortOpened) Then
            msg = getRecordsData()
            _PortOpened = Not CloseCommPort()
        End If
        Return msg
    End Function
    ''' <summary>
    ''' Only refreshes mac_n and rec_n from the device; nothing is read into the datasets.
    ''' </summary>
    Public Sub AffectAuto()
        _PortOpened = OpenCommPort(My.Settings.port)
        If (_PortOpened) Then
            getTagsNumber()
            _PortOpened = Not CloseCommPort()
        End If

    End Sub
    ''' <summary>
    ''' Asks for confirmation first; on Cancel the result is an empty string. The existing open port
    ''' is reused if _PortOpened is set, otherwise the port is opened here, and in both branches it
    ''' is closed afterwards.
    ''' </summary>
    Public Function DeleteRec() As String
        Dim msg As String = ""
        If XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = DialogResult.OK Then
            If _PortOpened Then
                If DoDeleteRecords() Then
                    msg = " Tous les données sont supprimées "
                Else
                    msg = " Suppression des données echouée"
                End If
                _PortOpened = Not CloseCommPort()
            Else
                _PortOpened = OpenCommPort(My.Settings.port)
                If (_PortOpened) Then
                    If DoDeleteRecords() Then
                        msg = " Tous les données sont supprimées "
                    Else
                        msg = " Suppression des données echouée"
                    End If
                    _PortOpened = Not CloseCommPort()
                End If
            End If
        End If
        Return msg
    End Function
    ''' <summary>
    ''' Shows the port configuration dialog; its result is not used here.
    ''' </summary>
    Public Sub configPort()
        Dim frm As New frm_config
        If (frm.ShowDialog = Windows.Forms.DialogResult.OK) Then

        End If
    End Sub
    ''' <summary>
    ''' Needs the port already open; the machine number is padded to two digits, so 1 becomes "01".
    ''' </summary>
    Public Function DoDeleteRecords() As Boolean
        DoDeleteRecords = False
        Dim info = IsConnected()
        If info.connected Then
            Dim rResult(12) As Byte
            Dim mac_num As String = info.mac_num.ToString
            If mac_num.Length = 1 Then
                mac_num = "0" + mac_num
            End If
            If (DeleteAllRecord(rResult, mac_num.ToCharArray())) Then
                Return True
            End If
        End If

    End Function
    ''' <summary>
    ''' Opens and closes the port itself and returns nonzero when the DeleteAllRecord call succeeds.
    ''' </summary>
    Public Shared Function GetLastNum() As Integer
        GetLastNum = False
        Dim ok As Boolean = OpenCommPort(My.Settings.port)
        If ok = True Then
            Dim info = IsConnected()
            Dim rResult(12) As Byte
            Dim mac_num As String = info.mac_num.ToString
            If mac_num.Length = 1 Then
                mac_num = "0" + mac_num
            End If
            If (DeleteAllRecord(rResult, "01".ToCharArray())) Then
                GetLastNum = True
            End If
            ok = Not CloseCommPort()
        End If

    End Function

    ''' <summary>
    ''' Sends the current clock as "yyMMddHHmm" plus the day of week as a number, with Sunday as 0
    ''' from DayOfWeek. Returns False if the port fails, the device does not answer, or SetTime
    ''' returns 0.
    ''' </summary>
    Public Shared Function SyncTime() As Boolean
        SyncTime = False
        Dim ok = OpenCommPort(My.Settings.port)
        If (ok = True) Then
            Dim rResult() As Byte
            Dim info = IsConnected()
            If (info.connected) Then
                rResult = New Byte(12) {}
                Dim num As String = info.mac_num.ToString()
                If (num.Length = 1) Then
                    num = "0" + num
                End If
                If CBool(SetTime(rResult, num.ToCharArray(), Date.Now().ToString("yyMMddHHmm").ToCharArray(), Convert.ToInt32(Date.Now().DayOfWeek).ToString().ToCharArray())) = True Then
                    SyncTime = True
                End If
            End If
            ok = Not CloseCommPort()
        End If
    End Function

    ''' <summary>
    ''' Expects the port to be open already. A zero reply from either device query ends with
    ''' connected set to False.
    ''' </summary>
    Public Shared Function IsConnected() As ConnectInfo
        Dim info As New ConnectInfo
        Dim temp As String = ""
        Dim rResult(12) As Byte
        If (GetMachineNumber(rResult) = 0) Then
            info.connected = False
        Else
            For i As Integer = 0 To rResult.Length - 1
                temp = temp + Convert.ToChar(rResult(i)).ToString()
            Next
            ' The loop always builds a 13-character string from the 13-byte buffer, so the machine
            ' number is set to 1 whenever the device replies.
            If temp.Length > 0 Then info.mac_num = 1
            info.connected = True
        End If

        If (info.connected) Then
            Dim rData(32) As Byte
            Dim macNum As String = info.mac_num.ToString()
            If (macNum.Length = 1) Then macNum = "0" + macNum
            If (GetRecordNumbers(rData, macNum.ToCharArray()) <> 0) Then

            Else
                info.connected = False
                Return info
            End If

            temp = ""
            For i As Integer = 0 To rData.Length - 1
                temp = temp + Convert.ToChar(rData(i)).ToString()
            Next
            ' The record-count reply is read as hexadecimal text, so "1F" gives 31 records.
            Dim result As Integer = Integer.Parse(temp, System.Globalization.NumberStyles.HexNumber)
            temp = result.ToString()
            If temp.Length > 0 Then info.tot_rec = temp
            info.connected = True
        End If
        Return info

    End Function
    ''' <summary>
    ''' Clears Records, rlx and rec_info before the dialog opens, so each collection starts from
    ''' empty tables. The dialog gets this component and is placed in the bottom-right corner of the
    ''' primary screen's working area.
    ''' </summary>
    Public Function getRecordsData() As String
        Dim msg As String = ""
        Dim info = IsConnected()
        If (info.connected) Then
            Me._mac_n = info.mac_num
            Me._rec_n = info.tot_rec
            Datasource.Records.Clear()
            ds_recs.rlx.Clear()
            ds_recs.rec_info.Clear()
            _frm = New frm_collect_data(Me)
            _frm.Location = New Point(Screen.PrimaryScreen.WorkingArea.Width - _frm.Size.Width, Screen.PrimaryScreen.WorkingArea.Height - _frm.Size.Height)
            _frm.ShowDialog()
            msg = "connected"

        Else
            If XtraMessageBox.Show(" Veuillez connectez un contrôleur de ronde  ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.OK Then

            End If
            Return msg
        End If
        Try

        Catch ex As Exception

        End Try
        Return msg
    End Function
    ''' <summary>
    ''' Same device check as getRecordsData, but only stores the machine number and record count.
    ''' </summary>
    Public Sub getTagsNumber()
        Dim info = IsConnected()
        If (info.connected) Then
            Me._mac_n = info.mac_num
            Me._rec_n = info.tot_rec
        Else
            If XtraMessageBox.Show(" Veuillez connectez un contrôleur de ronde  ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information) = DialogResult.OK Then

            End If
        End If
        Try

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fields 0, 1 and 2 are taken in order; a string with fewer than three comma-separated fields
    ''' makes ElementAt throw.
    ''' </summary>
    Public Function String2RecInfo(ByVal str As String) As RecInfo
        Dim Result() As String = str.Split(",")
        Dim r As New RecInfo
        r.rNum = str.Split(",").ElementAt(0)
        r.rDate = str.Split(",").ElementAt(1)
        r.rTagNum = str.Split(",").ElementAt(2)
        Return r

    End Function
    ''' <summary>
    ''' Reads every record from index 0 to rec_n and keeps only the last string, so the result is
    ''' the tag number of the final record, or 0 if that string has no comma.
    ''' </summary>
    Public Function getLast() As Integer
        getLast = 0
        Dim ok As Boolean = OpenCommPort(My.Settings.port)
        If ok = True Then
            Dim info = IsConnected()
            Dim result As String = ""
            If (info.connected) Then
                Me._mac_n = info.mac_num
                Me._rec_n = info.tot_rec
                For RecNumIndex As Integer = 0 To _rec_n
                    Dim r As RecData = Me.GetRecData(RecNumIndex)
                    result = r.rString
                Next
                If result.Contains(",") Then
                    Dim tagnumHex As String = result.Split(",").ElementAt(2)
                    ' Only the last six hex digits of the tag field are used: "00A1B2C3" gives
                    ' A1B2C3, which is 10597059.
                    getLast = Convert.ToInt32(tagnumHex.Substring(tagnumHex.Length - 6), 16)
                End If
            Else
                If XtraMessageBox.Show(" Veuillez connectez un contrôleur de ronde  ", "Avertissement", MessageBoxButtons.OK, MessageBoxIcon.Warning) = DialogResult.OK Then

                End If
            End If
            ok = Not CloseCommPort()
        Else
            If XtraMessageBox.Show("Veuillez connecter un controleur de ronde ", "Avertissement", MessageBoxButtons.OK, MessageBoxIcon.Warning) = DialogResult.OK Then

            End If
        End If


    End Function
    ''' <summary>
    ''' The date field has the form "yy-MM-dd HH:mm"; "20" is put before the year, and the time
    ''' becomes minutes added to midnight, so 14:30 gives 30 + 14 * 60 = 870. r_idx is the text
    ''' before the first colon of field 0.
    ''' </summary>
    Public Sub String2Row(ByVal str As String, ByVal r As PrireNo.ds_mac.RecordsRow)

        Dim result() As String = str.Split(",")
        Dim rdate As String = str.Split(",").ElementAt(1)
        Dim rdateSplit As String() = rdate.Split(" ").ElementAt(0).Split("-")
        Dim dte As New DateTime(CInt("20" + rdateSplit.ElementAt(0)), CInt(rdateSplit.ElementAt(1)), CInt(rdateSplit.ElementAt(2)))
        Dim rtime As String = rdate.Split(" ").ElementAt(1)
        Dim rtimeSplit = rtime.Split(":")
        Dim t As Integer = 0
        t = rtimeSplit.ElementAt(1) + rtimeSplit.ElementAt(0) * 60
        r.r_dte = dte.AddMinutes(t)
        Dim str16 As String = str.Split(",").ElementAt(2)
        r.r_tag = Convert.ToInt32(str16.Substring(str16.Length - 6), 16)
        r.r_idx = str.Split(",").ElementAt(0).Split(":").ElementAt(0)

    End Sub
    ''' <summary>
    ''' Same date and tag parsing as String2Row, but writes into an rlx row and sets no index.
    ''' </summary>
    Public Sub String2RowRlx(ByVal str As String, ByVal r As PrireNo.ds_recs.rlxRow)

        Dim result() As String = str.Split(",")
        Dim rdate As String = str.Split(",").ElementAt(1)
        Dim rdateSplit As String() = rdate.Split(" ").ElementAt(0).Split("-")
        Dim dte As New DateTime(CInt("20" + rdateSplit.ElementAt(0)), CInt(rdateSplit.ElementAt(1)), CInt(rdateSplit.ElementAt(2)))
        Dim rtime As String = rdate.Split(" ").ElementAt(1)
        Dim rtimeSplit = rtime.Split(":")
        Dim t As Integer = 0
        t = rtimeSplit.ElementAt(1) + rtimeSplit.ElementAt(0) * 60
        r.r_dte = dte.AddMinutes(t)
        Dim str16 As String = str.Split(",").ElementAt(2)
        r.t_num = Convert.ToInt32(str16.Substring(str16.Length - 6), 16)
        r.r_dte = r.r_dte
    End Sub
    ''' <summary>
    ''' Tag number only: the last six hex digits of the third comma-separated field.
    ''' </summary>
    Public Function Str2Num(ByVal str As String) As Integer


        Dim str16 As String = str.Split(",").ElementAt(2)
        Return Convert.ToInt32(str16.Substring(str16.Length - 6), 16)


    End Function
    ''' <summary>
    ''' Rows of type "evt" are always saved. Other rows are saved only when FindRow returns 0 for
    ''' their date and tag; a null result compares as not true, so such rows are skipped.
    ''' </summary>
    Public Sub UpdateData()

        For Each r In ds_recs.rlx
            If r.r_type <> "evt" Then
                Dim row As Integer? = ta_rlx.FindRow(r.r_dte, r.t_num)
                If (row = 0) Then
                    ta_rlx.Update(r)
                End If
            Else
                ta_rlx.Update(r)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies rlx into a separate DataSet and writes it with its schema to temp\rlx.xml under the
    ''' startup folder, creating the folder if needed. With an empty rlx table the file is deleted
    ''' instead, so a stale file does not outlive an empty session.
    ''' </summary>
    Public Sub SaveRlx()
        If ds_recs.rlx.Count > 0 Then
            Dim ds = New DataSet()
            Dim dt = New PrireNo.ds_recs.rlxDataTable()
            dt.Merge(ds_recs.rlx)
            ds.Tables.Add(dt)
            Dim path As String = My.Computer.FileSystem.CombinePath(Application.StartupPath, "temp")
            If Not My.Computer.FileSystem.DirectoryExists(path) Then
                My.Computer.FileSystem.CreateDirectory(path)
            End If
            ds.WriteXml(My.Computer.FileSystem.CombinePath(Application.StartupPath, "temp\rlx.xml"), System.Data.XmlWriteMode.WriteSchema)
            Console.WriteLine("done")
        Else
            Dim pathFile = My.Computer.FileSystem.CombinePath(Application.StartupPath, "temp\rlx.xml")
            If My.Computer.FileSystem.FileExists(pathFile) Then
                My.Computer.FileSystem.DeleteFile(pathFile, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Saves every pending change in ds_tags.tags through ta_tags.
    ''' </summary>
    Public Sub UpdateTags()
        ta_tags.Update(ds_tags.tags)
    End Sub
    ''' <summary>
    ''' Parses the string before adding the row, so a malformed string throws and leaves Records
    ''' unchanged.
    ''' </summary>
    Function AddRecord(ByVal str As String) As PrireNo.ds_mac.RecordsRow

        Dim r = Datasource.Records.NewRecordsRow()
        String2Row(str, r)
        Datasource.Records.AddRecordsRow(r)
        Return r

    End Function
    ''' <summary>
    ''' Each rlx row gets a matching rec_info row with the same tag number and date-time, with an
    ''' empty type and ids of 0.
    ''' </summary>
    Function AddRecords(ByVal str As String) As PrireNo.ds_recs.rlxRow

        Dim r = ds_recs.rlx.NewrlxRow()
        String2RowRlx(str, r)
        r.r_type = "" ' not yet known: UpdateData reads it
        ds_recs.rlx.AddrlxRow(r)
        Dim ri = ds_recs.rec_info.Newrec_infoRow()
        ri.t_num = r.t_num
        ri.r_dte = r.r_dte
        ri.r_type = ""
        ri.e_id = 0
        ri.t_id = 0
        ds_recs.rec_info.Addrec_infoRow(ri)
        Return r

    End Function
    ''' <summary>
    ''' Only RecNo 1 uses the first-record call; every other number, 0 included, uses the
    ''' next-record call. rString holds all 101 buffer bytes, including any trailing zero bytes.
    ''' </summary>
    Function GetRecData(ByVal RecNo As Integer) As RecData

        Dim rec As New RecData
        Dim macNum As String = _mac_n.ToString()
        If (macNum.Length = 1) Then macNum = "0" + macNum
        If RecNo = 1 Then
            rec.rIgnore = (GetFristRecordEx(rec.rChar, macNum.ToCharArray(), RecNo) = 0)
        Else
            rec.rIgnore = (GetNextRecordEx(rec.rChar, macNum.ToCharArray(), RecNo) = 0)
        End If
        For i As Integer = 0 To rec.rChar.Length - 1
            rec.rString += Convert.ToChar(rec.rChar(i)).ToString()
        Next
        Return rec

    End Function

    ''' <summary>
    ''' Both adapters clear their tables before filling because ClearBeforeFill is set in
    ''' InitializeComponent.
    ''' </summary>
    Public Sub FillDataSource()
        TableAdapter.Fill(Datasource.Records)
        ta_rlx.Fill(ds_recs.rlx)
    End Sub
End Class
