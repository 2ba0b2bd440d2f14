' ReaderWarper: the reader read in-process, through cpn_comm and the port in My.Settings.port: the
' newest tag number (frm_tags_edit, frm_emps), the clock (Down_Splash) and the records
' (Down_Splash). The six flags its callers pass are not read here.
Public Class ReaderWarper
    Public Shared Function GetLastTag(ByVal ParamArray flags() As Boolean) As String
        Return New cpn_comm().getLast().ToString()
    End Function

    Public Shared Function SyncTime() As Boolean
        Return cpn_comm.SyncTime()
    End Function

    ''' <summary>
    ''' The records on the reader, oldest first: each record's text (number, date and time, tag)
    ''' with its date. Empty when no reader answers.
    ''' </summary>
    Public Function GetRecords2(ByVal ParamArray flags() As Boolean) As Dictionary(Of String, Date)
        Dim recs As New Dictionary(Of String, Date)
        Dim comm As New cpn_comm
        If cpn_comm.OpenCommPort(My.Settings.port) Then
            For i As Integer = 1 To cpn_comm.IsConnected().tot_rec
                Dim rec As New cpn_comm.RecData
                If cpn_comm.GetNextRecordEx(rec.rChar, "01".ToCharArray(), i) <> 0 Then
                    Dim s As String = Text.Encoding.ASCII.GetString(rec.rChar).TrimEnd(ChrW(0), ","c)
                    recs(s) = comm.AddRecords(s).r_dte
                End If
            Next
            cpn_comm.CloseCommPort()
        End If
        Return recs
    End Function
End Class
