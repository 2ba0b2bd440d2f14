' Talks to a handheld patrol controller through native DLLK500.dll calls on the serial port named
' in My.Settings.port, and turns its comma-separated record strings into rows of typed datasets
' that table adapters load and save. Each public workflow opens the port, calls IsConnected to get
' the machine number and record count, does its work, then closes the port; IsConnected and the
' record or delete calls only answer while the port is open. The number and count are kept in
' _mac_n and _rec_n, which GetRecData later reads. The collection and assignment dialogs receive
' this component itself, so they share its datasets.
Imports System.Runtime.InteropServices
Imports CRDal.ds_macTableAdapters
Imports CRDal.ds_empsTableAdapters
Imports DevExpress.XtraEditors
Imports PrireNo.ds_mac

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class cpn_comm
    Inherits System.ComponentModel.Component

    <DllImportAttribute("DLLK500.dll")> _
    Public Shared Function OpenCommPort(ByVal ComNum() As Char) As Boolean
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Public Shared Function CloseCommPort() As Boolean
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Public Shared Function GetMachineNumber(ByVal getchar() As Byte) As Integer
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Private Shared Function SetMachineNumber(ByVal getchar() As Byte, ByVal OldMachineNumber() As Char) As Integer
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Private Shared Function SetTime(ByVal getchar() As Byte, ByVal MachineId() As Char, ByVal pStrTime() As Char, ByVal PStrWeek() As Char) As Integer
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Private Shared Function GetRecordNumbers(ByVal getchar() As Byte, ByVal MachineId() As Char) As Integer
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Public Shared Function GetFristRecordEx(ByVal getchar() As Byte, ByVal MachineId() As Char, ByVal RecNo As Integer) As Integer
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Public Shared Function GetNextRecordEx(ByVal getchar() As Byte, ByVal MachineId() As Char, ByVal RecNo As Integer) As Integer
    End Function

    <DllImportAttribute("DLLK500.dll")> _
    Public Shared Function DeleteAllRecord(ByVal getchar() As Byte, ByVal MachineId() As Char) As Integer
    End Function

#Region " Component Designer generated code "

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Requise pour la prise en charge du concepteur Windows Forms
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur de composants.
        InitializeComponent()

    End Sub

    'Component remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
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
    ''' Typed datasets and adapters built in InitializeComponent; every adapter has ClearBeforeFill
    ''' set, so each Fill replaces a table's rows instead of appending to them.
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

#End Region
    Private statutCom(10) As Boolean
    Public Const MAX_PATH As Integer = 256
    Private _PortOpened As Boolean = False
    Private _e_id As Integer = 0
    Private _t_id As Integer = 0

    '''Infos Générale 

    Private _frm As frm_collect_data
    ''' <summary>
    ''' Set from IsConnected by getRecordsData, getTagsNumber and getLast; GetRecData sends it as
    ''' the two-digit machine id, so one of those must run first.
    ''' </summary>
    Private _mac_n As Integer 'Numero de la machine connectée
    Private _rec_n As Integer 'Numero du dernier enregistrement de la machine


    ''' <summary>
    ''' No type is declared, so the property returns Object, and callers get a late-bound value.
    ''' </summary>
    Public ReadOnly Property mac_n()
        Get
            Return _mac_n
        End Get
    End Property

    Public ReadOnly Property rec_n()
        Get
            Return _rec_n
        End Get
    End Property
    'Obtenir les données 
    Public Sub CollectData()

        ' The port setting is a String, converted implicitly to the Char array that the native
        ' call takes.
        Dim chars() As Char = My.Settings.port

        _PortOpened = OpenCommPort(chars)
        If _PortOpened = True Then

            Call getRecordsData()

            ' CloseCommPort returns True on success, so the flag is left False once the port is
            ' really closed.
            _PortOpened = Not CloseCommPort()
        End If

    End Sub

    ''' <summary>
    ''' Same open, work and close sequence as CollectData, but runs the tag-assignment dialog
    ''' instead of data collection.
    ''' </summary>
    Public Sub AffectAuto()

        Dim chars() As Char = My.Settings.port

        _PortOpened = OpenCommPort(chars)
        If _PortOpened = True Then

            Call getTagsNumber()

            _PortOpened = Not CloseCommPort()
        End If

    End Sub


    ''' <summary>
    ''' Asks the user to confirm, then erases the device's records, reusing the port if the flag
    ''' says it is open and otherwise opening it; in both branches the port is closed afterwards and
    ''' the result is shown in a message box.
    ''' </summary>
    Public Sub DeleteRec()

        Dim tst As DialogResult
        Dim tst_cancel As DialogResult
        Dim tst_ex As DialogResult

        tst = XtraMessageBox.Show("Procéder à la suppression?", "Suppresion", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)
        If tst = DialogResult.OK Then
            If _PortOpened Then
                If DoDeleteRecords() Then
                    tst_cancel = XtraMessageBox.Show(" votre machine est  vide ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    If tst_cancel = DialogResult.OK Then
                    End If
                Else
                    tst_ex = XtraMessageBox.Show(" vérifier la connexion de votre machine  ", "Avertissment", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    If tst_ex = DialogResult.OK Then
                    End If
                End If
                _PortOpened = Not CloseCommPort()
            Else
                Dim chars() As Char = My.Settings.port
                _PortOpened = OpenCommPort(chars)
                ' A Boolean is stored in a DialogResult variable here, so True becomes a nonzero
                ' value and the following If tests it as true.
                tst_ex = _PortOpened
                If tst_ex Then
                    If DoDeleteRecords() Then
                        tst_cancel = XtraMessageBox.Show(" votre machine est  vide ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        If tst_cancel = DialogResult.OK Then
                        End If
                    Else
                        tst_ex = XtraMessageBox.Show(" vérifier la connexion de votre machine  ", "Avertissement", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        If tst_ex = DialogResult.OK Then
                        End If
                    End If
                    _PortOpened = Not CloseCommPort()
                End If
            End If
        End If

    End Sub

    Public Sub configPort()
        Dim frm_cfg As New frm_config
        Dim result As DialogResult

        result = frm_cfg.ShowDialog()
        If result = DialogResult.OK Then

        End If

    End Sub

    ''' <summary>
    ''' Returns True only when the device answers IsConnected and DeleteAllRecord returns nonzero;
    ''' the port must already be open, because nothing here opens it.
    ''' </summary>
    Public Function DoDeleteRecords() As Boolean

        Dim getChars() As Byte
        Dim getNums As String
        Dim res As Integer
        Dim ok As Boolean = False
        Dim tmp_res As ConnectInfo
        tmp_res = IsConnected()
        If tmp_res.connected Then
            ' ReDim getChars(12) gives a 13-byte buffer (indices 0 to 12) for the native call to
            ' write into.
            ReDim getChars(12)
            getNums = tmp_res.mac_num.ToString()
            ' The device expects a two-digit id, so machine number 1 is sent as "01".
            If getNums.Length = 1 Then
                getNums = "0" & getNums
            End If
            res = DeleteAllRecord(getChars, getNums.ToCharArray())
            ok = If(res = 0, False, True)
        End If

        Return ok
    End Function


    Public Shared Function GetLastNum() As Integer
        Dim getChars() As Byte
        Dim getNums As String
        Dim res As Integer
        Dim ok As Boolean = False
        Dim tmp_res As ConnectInfo

        Dim chars() As Char = My.Settings.port

        If OpenCommPort(chars) Then

            tmp_res = IsConnected()
            ReDim getChars(12)
            getNums = tmp_res.mac_num.ToString()
            If getNums.Length = 1 Then
                getNums = "0" & getNums
            End If
            res = DeleteAllRecord(getChars, "01".ToCharArray())
            ok = If(res = 0, False, True)

            CloseCommPort()

        End If

        Return ok
    End Function

    ''' <summary>
    ''' Opens the port, then sends the current local time to the device as a yyMMddHHmm string and
    ''' the weekday as a number. For example, 08:30 becomes the last four digits "0830", and a
    ''' Sunday becomes "0" because DayOfWeek counts from Sunday = 0.
    ''' </summary>
    Public Shared Function SyncTime() As Boolean
        Dim getChars() As Byte
        Dim getNums As String
        Dim res As Integer
        Dim ok As Boolean = False
        Dim tmp_res As ConnectInfo
        If OpenCommPort(My.Settings.port) Then

            tmp_res = IsConnected()
            If tmp_res.connected Then
                ReDim getChars(12)
                getNums = tmp_res.mac_num.ToString()
                If getNums.Length = 1 Then
                    getNums = "0" & getNums
                End If
                res = SetTime(getChars, getNums.ToCharArray(), Date.Now.ToString("yyMMddHHmm").ToCharArray, Convert.ToInt32(Date.Now.DayOfWeek).ToString.ToCharArray)
                ok = If(res = 0, False, True)
            End If
            CloseCommPort()
        End If

        Return ok
    End Function

    ''' <summary>
    ''' Result of IsConnected: whether the device answered, its machine number and how many records
    ''' it holds.
    ''' </summary>
    Public Structure ConnectInfo
        Public mac_num As Integer
        Public tot_rec As Integer
        Public connected As Boolean
    End Structure

    ''' <summary>
    ''' Needs an open port. First it asks for the machine number; if that call returns 0, the result
    ''' is not connected. Otherwise it asks how many records the device holds and reads the reply as
    ''' hexadecimal text. A second 0 return also marks the result as not connected.
    ''' </summary>
    Public Shared Function IsConnected() As ConnectInfo
        Dim resultS As String
        Dim resultB As Byte()
        Dim r As Integer
        Dim resInfo As ConnectInfo

        resultS = ""
        ReDim resultB(12)
        If GetMachineNumber(resultB) = 0 Then
            'mac non connecte
            resInfo.connected = False
        Else
            ' Converts all 13 buffer bytes to characters, so resultS always has length 13 here and
            ' mac_num is set to 1 whenever the device answers; the returned bytes themselves are
            ' not parsed.
            For r = 0 To resultB.Length - 1
                resultS += Convert.ToChar(resultB(r)).ToString
            Next
            If resultS.Length > 0 Then
                resInfo.mac_num = 1

            End If
            resInfo.connected = True
        End If

        If resInfo.connected Then
            'controleur de ronde connecte
            Dim result_s As String

            ' result_b(32) is a 33-byte buffer, indices 0 to 32.
            Dim result_b(32) As Byte
            Dim returnNumber As Integer

            result_s = resInfo.mac_num.ToString()
            If result_s.Length = 1 Then
                result_s = "0" & result_s
            End If


            If GetRecordNumbers(result_b, result_s.ToCharArray()) = 0 Then
                resInfo.connected = False
            Else

                resultS = ""
                For r = 0 To result_b.Length - 1
                    resultS += Convert.ToChar(result_b(r)).ToString
                Next

                ' The reply is hexadecimal text: "1F" would give 31, which is then stored as
                ' tot_rec through an implicit string-to-Integer conversion.
                returnNumber = Int32.Parse(resultS, System.Globalization.NumberStyles.HexNumber)
                resultS = returnNumber.ToString
                If resultS.Length > 0 Then
                    resInfo.tot_rec = resultS
                End If
                resInfo.connected = True
            End If
        End If

        Return resInfo
    End Function

    ''' <summary>
    ''' Stores the machine number and record count, then empties Records, rlx and rec_info so each
    ''' collection starts with no rows before the collection dialog opens modally with this
    ''' component.
    ''' </summary>
    Public Sub getRecordsData()
        Dim mac As cpn_comm.ConnectInfo = IsConnected()
        If mac.connected Then
            _mac_n = mac.mac_num
            _rec_n = mac.tot_rec

            Datasource.Records.Clear()
            ds_recs.rlx.Clear()
            ds_recs.rec_info.Clear()


            _frm = New frm_collect_data(Me)
            ' Places the dialog in the bottom-right corner of the primary screen's working area: x
            ' is the working width minus the form width, and y is the working height minus the
            ' form height.
            _frm.Location = New Point((Screen.PrimaryScreen.WorkingArea.Width - _frm.Size.Width), (Screen.PrimaryScreen.WorkingArea.Height - _frm.Size.Height))
            _frm.ShowDialog()
        Else
            Dim tst As DialogResult = XtraMessageBox.Show(" Veuillez connectez un contrôleur de ronde  ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If tst = DialogResult.OK Then
            End If
        End If
        Try

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Same connection check as getRecordsData, but it leaves the datasets untouched and opens the
    ''' tag-assignment dialog.
    ''' </summary>
    Public Sub getTagsNumber()
        Dim mac As cpn_comm.ConnectInfo = IsConnected()
        If mac.connected Then
            _mac_n = mac.mac_num
            _rec_n = mac.tot_rec

            Dim frm_affect As New frm_affect_auto(Me)
            frm_affect.Location = New Point((Screen.PrimaryScreen.WorkingArea.Width - frm_affect.Size.Width), (Screen.PrimaryScreen.WorkingArea.Height - frm_affect.Size.Height))
            frm_affect.ShowDialog()
        Else
            Dim tst As DialogResult = XtraMessageBox.Show(" Veuillez connectez un contrôleur de ronde  ", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If tst = DialogResult.OK Then
            End If
        End If
        Try

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Raw text fields of one device record, split from its comma-separated string.
    ''' </summary>
    Public Structure RecInfo
        Public rNum As String
        Public rDate As String
        Public rTagNum As String
    End Structure
    ''' <summary>
    ''' Takes the first three comma-separated fields, in order, as record number, date and tag. A
    ''' string with fewer than three fields makes ElementAt throw ArgumentOutOfRangeException.
    ''' </summary>
    Public Function String2RecInfo(ByVal str As String) As RecInfo

        Dim sSplit() As String = str.Split(",")
        Dim r As New RecInfo

        With str.Split(",")
            r.rNum = .ElementAt(0)
            r.rDate = .ElementAt(1)
            r.rTagNum = .ElementAt(2)
        End With

        Return r
    End Function

    ''' <summary>
    ''' Opens the port and walks the records from 0 to the record count, keeping only the last
    ''' string read. It returns that string's tag, read as the last six hex digits of the third
    ''' field, or 0 when the device does not answer. The Finally block closes the port even if
    ''' parsing throws.
    ''' </summary>
    Public Function getLast() As Integer
        Dim isOpen As Boolean
        Dim lastTagNum As Integer = 0

        Dim chars() As Char = My.Settings.port

        isOpen = OpenCommPort(chars)
        If isOpen = True Then
            Try
                Dim result_s As String

                Dim MachInfo As cpn_comm.ConnectInfo = IsConnected()

                result_s = ""


                If MachInfo.connected Then
                    _mac_n = MachInfo.mac_num
                    _rec_n = MachInfo.tot_rec
                    Dim rec As cpn_comm.RecData
                    Dim strRec As String = ""
                    Dim r As Integer
                    For r = 0 To _rec_n
                        rec = GetRecData(r)
                        strRec = rec.rString
                    Next
                    Dim tmp() As String = strRec.Split(",")
                    Dim t As String = tmp.ElementAt(2)
                    ' Reads the last six characters as hexadecimal: a tag field "00A1B2C3" keeps
                    ' "A1B2C3" and gives 10597059.
                    lastTagNum = Convert.ToInt32(t.Substring(t.Length - 6), 16)

                Else
                    Dim tst As DialogResult = XtraMessageBox.Show(" Veuillez connectez un contrôleur de ronde  ", "Avertissement", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    If tst = DialogResult.OK Then
                    End If
                End If
            Finally
                isOpen = Not CloseCommPort()
            End Try

        Else
            Dim tst As DialogResult = XtraMessageBox.Show("Veuillez connecter un controleur de ronde ", "Avertissement", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            If tst = DialogResult.OK Then
            End If
        End If

        Return lastTagNum
    End Function

    ''' <summary>
    ''' Fills a Records row from a string shaped as "index:..., yy-MM-dd HH:mm, tag". The year gets
    ''' a "20" prefix, the time becomes minutes after midnight, the tag becomes its last six hex
    ''' digits, and the index is the text before the first colon of the first field.
    ''' </summary>
    Public Sub String2Row(ByVal str As String, ByVal r As PrireNo.ds_mac.RecordsRow)
        Dim sSplit() As String = str.Split(",")
        Dim rDate As String = str.Split(",").ElementAt(1)
        Dim sDate As String = rDate.Split(" ").ElementAt(0)
        Dim dr As Date = New Date("20" & sDate.Split("-").ElementAt(0), sDate.Split("-").ElementAt(1), sDate.Split("-").ElementAt(2))

        Dim time As String = rDate.Split(" ").ElementAt(1)
        Dim offset As Integer = 0
        With time.Split(":")

            ' Relies on implicit string-to-number conversion: for "08:30", "08" * 60 gives 480 and
            ' "30" + 480 gives 510 minutes, so the date moves to 08:30.
            offset = .ElementAt(1) + .ElementAt(0) * 60
        End With


        r.r_dte = dr.AddMinutes(offset)
        Dim tag As String = str.Split(",").ElementAt(2)

        r.r_tag = Convert.ToInt32(tag.Substring(tag.Length - 6), 16)


        r.r_idx = str.Split(",").ElementAt(0).Split(":").ElementAt(0)

    End Sub

    ''' <summary>
    ''' Same date, time and tag parsing as String2Row, but it writes to an rlx row and copies e_id
    ''' and t_id from this component's _e_id and _t_id fields.
    ''' </summary>
    Public Sub String2RowRlx(ByVal str As String, ByVal r As PrireNo.ds_recs.rlxRow)
        Dim sSplit() As String = str.Split(",")
        Dim rDate As String = str.Split(",").ElementAt(1)
        Dim sDate As String = rDate.Split(" ").ElementAt(0)
        Dim dr As Date = New Date("20" & sDate.Split("-").ElementAt(0), sDate.Split("-").ElementAt(1), sDate.Split("-").ElementAt(2))

        Dim time As String = rDate.Split(" ").ElementAt(1)
        Dim offset As Integer = 0
        With time.Split(":")

            offset = .ElementAt(1) + .ElementAt(0) * 60
        End With


        r.r_dte = dr.AddMinutes(offset)
        Dim tag As String = str.Split(",").ElementAt(2)

        r.t_num = Convert.ToInt32(tag.Substring(tag.Length - 6), 16)
        r.e_id = _e_id
        r.t_id = _t_id

        r.r_dte = r.r_dte
        r.t_num = r.t_num

    End Sub

    ''' <summary>
    ''' Returns only the tag number, using the same rule as the row converters: the last six hex
    ''' digits of the third comma field.
    ''' </summary>
    Public Function Str2Num(ByVal str As String) As Integer

        Dim sSplit() As String = str.Split(",")

        Dim tag As String = str.Split(",").ElementAt(2)

        Return Convert.ToInt32(tag.Substring(tag.Length - 6), 16)
    End Function

    ''' <summary>
    ''' Saves rlx rows through ta_rlx. Rows whose type is "evt" are always saved, and other rows
    ''' only when FindRow returns 0 for their date and tag number, which keeps a record already
    ''' stored from being saved twice.
    ''' </summary>
    Public Sub UpdateData()
        Dim r As PrireNo.ds_recs.rlxRow
        For Each r In ds_recs.rlx
            If r.r_type <> "evt" Then
                'check if is already there
                Dim is_new As Boolean = If(ta_rlx.FindRow(r.r_dte, r.t_num) = 0, True, False)
                If is_new Then
                    ta_rlx.Update(r)
                End If
            Else
                ta_rlx.Update(r)
            End If
        Next

    End Sub


    Public Sub UpdateTags()
        ta_tags.Update(ds_tags.tags)
    End Sub


    ''' <summary>
    ''' One raw record read from the device: a 101-byte buffer (indices 0 to 100), a flag set when
    ''' the native read returned 0, and the buffer turned into text.
    ''' </summary>
    Public Class RecData
        Public rChar(100) As Byte
        Public rIgnore As Boolean
        Public rString As String
    End Class

    ''' <summary>
    ''' Parses the string into a new Records row and adds it to Datasource; a malformed string
    ''' throws in String2Row before the row is added.
    ''' </summary>
    Public Function AddRecord(ByVal str As String) As PrireNo.ds_mac.RecordsRow
        Dim nRec As PrireNo.ds_mac.RecordsRow = Datasource.Records.NewRecordsRow
        String2Row(str, nRec)
        Datasource.Records.AddRecordsRow(nRec)

        Return nRec
    End Function
    ''' <summary>
    ''' Adds the parsed rlx row, then a matching rec_info row with the same ids, tag number and
    ''' date, so both tables grow together.
    ''' </summary>
    Public Function AddRecords(ByVal str As String) As PrireNo.ds_recs.rlxRow
        Dim nRec As PrireNo.ds_recs.rlxRow = ds_recs.rlx.NewrlxRow
        String2RowRlx(str, nRec)
        nRec.r_type = "" ' not yet known: UpdateData reads it
        ds_recs.rlx.AddrlxRow(nRec)
        'add info
        Dim ninfo As PrireNo.ds_recs.rec_infoRow = ds_recs.rec_info.Newrec_infoRow
        ninfo.e_id = nRec.e_id
        ninfo.t_id = nRec.t_id
        ninfo.t_num = nRec.t_num
        ninfo.r_dte = nRec.r_dte
        ninfo.r_type = ""
        ds_recs.rec_info.Addrec_infoRow(ninfo)
        Return nRec
    End Function

    ''' <summary>
    ''' Reads record RecNo for the machine in _mac_n: number 1 uses the first-record call and any
    ''' other number uses the next-record call. rString is built from all 101 buffer bytes,
    ''' including any unused trailing bytes.
    ''' </summary>
    Public Function GetRecData(ByVal RecNo As Integer) As RecData
        Dim result_s As String

        Dim rdata As New RecData

        Dim r As Integer
        result_s = _mac_n.ToString

        If result_s.Length = 1 Then
            result_s = "0" & result_s
        End If

        If RecNo = 1 Then
            rdata.rIgnore = If(GetFristRecordEx(rdata.rChar, result_s.ToCharArray, RecNo) = 0, True, False)
        Else
            rdata.rIgnore = If(GetNextRecordEx(rdata.rChar, result_s.ToCharArray, RecNo) = 0, True, False)
        End If

        For r = 0 To rdata.rChar.Length - 1
            rdata.rString += Convert.ToChar(rdata.rChar(r)).ToString
        Next
        Return rdata
    End Function
    ''' <summary>
    ''' Reloads Records and rlx from the database; because ClearBeforeFill is set, the rows already
    ''' in those tables are replaced.
    ''' </summary>
    Public Sub FillDataSource()
        TableAdapter.Fill(Datasource.Records)
        ta_rlx.Fill(ds_recs.rlx)
    End Sub
End Class
