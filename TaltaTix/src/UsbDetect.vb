' Finds the name of a serial port in two independent ways, and each returns an empty string when
' nothing matches. One reads the Windows registry map of serial devices. The other queries WMI for
' a serial port whose instance is a USB device.
Imports System.Management
Imports Microsoft.Win32

Public Class UsbDetect
    Public Function SearchforCom() As String
        ' Value names under SERIALCOMM are device names and their data are port names, so the port
        ' comes from the value data.
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey("HARDWARE\\DEVICEMAP\\SERIALCOMM")
            If key Is Nothing Then
                Return ""
            End If
            Dim values As String() = key.GetValueNames
            Dim name As String
            Dim portname As String
            For i As Integer = 0 To values.Length - 1
                portname = ""
                portname = key.GetValue(values(i)).ToString
                If portname = "" Then
                    Continue For
                End If
                name = values(i)
                ' The value name is matched by substring, and the first matching entry is
                ' returned.
                If values(i).Contains("\Device\ProlificSerial0") Then
                    Return portname
                End If
            Next
        End Using
        Return ""
    End Function

    Public Function SerachUsbComm() As String
        Try
            Using Searcher2 As New ManagementObjectSearcher("root\WMI", "SELECT * FROM MSSerial_PortName")
                Using results As ManagementObjectCollection = Searcher2.Get()
                    For Each Port As ManagementObject In results  'Cari perangkat di .WMI Buat Pelacakan
                        ' The first port whose instance name contains "USB" wins.
                        If Port!InstanceName.ToString.Contains("USB") Then  'Lihat USB bisa.....
                            Return Port!PortName.ToString
                        End If
                    Next
                End Using
            End Using
        Catch ex As ManagementException
        Catch ex As NotImplementedException
            ' Mono has no WMI: the query cannot run, as when it fails.
        End Try
        ' Reached when no port matched or the query raised one of the caught exceptions.
        Return ""
    End Function
End Class
