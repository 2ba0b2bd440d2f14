' Stand-in for TaltaTixe.exe, the reader tool that the main window starts with "sync" (set the
' reader's clock to now) or "del" (delete every record on the reader); no source of it exists.
' It looks for the reader on each serial port, drives it through DLLK500.dll as cpn_comm does, and
' prints what happened, which the main window shows in an alert.
Imports System.IO.Ports

Module Program
    Declare Function OpenCommPort Lib "DLLK500.dll" (ByVal ComNum() As Char) As Boolean
    Declare Function CloseCommPort Lib "DLLK500.dll" () As Boolean
    Declare Function GetMachineNumber Lib "DLLK500.dll" (ByVal getchar() As Byte) As Integer
    Declare Function SetTime Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal MachineId() As Char, ByVal pStrTime() As Char, ByVal PStrWeek() As Char) As Integer
    Declare Function DeleteAllRecord Lib "DLLK500.dll" (ByVal getchar() As Byte, ByVal MachineId() As Char) As Integer

    Function Main(ByVal args() As String) As Integer
        Dim job As String = If(args.Length > 0, args(0), "")
        If job <> "sync" AndAlso job <> "del" Then
            Console.WriteLine("TaltaTixe.exe sync | del")
            Return 2
        End If
        Dim port As String = SerialPort.GetPortNames().FirstOrDefault(Function(p) OpenCommPort(p.ToCharArray()))
        Dim rResult(12) As Byte
        If port Is Nothing OrElse GetMachineNumber(rResult) = 0 Then
            If port IsNot Nothing Then CloseCommPort()
            Console.WriteLine(" Veuillez connecter un controleur de ronde ")
            Return 1
        End If
        ' The machine number as the reader gave it, two characters ("01").
        Dim macNum() As Char = {Convert.ToChar(rResult(0)), Convert.ToChar(rResult(1))}
        Dim ok As Boolean
        Dim msg As String
        If job = "sync" Then
            Dim now As Date = Date.Now
            ok = SetTime(rResult, macNum, now.ToString("yyMMddHHmm").ToCharArray(), CInt(now.DayOfWeek).ToString().ToCharArray()) <> 0
            msg = If(ok, " Machine synchronisée : " & now.ToString("dd/MM/yyyy HH:mm") & " (" & port & ")", " Synchronisation échouée")
        Else
            ok = DeleteAllRecord(rResult, macNum) <> 0
            msg = If(ok, " Tous les données sont supprimées (" & port & ")", " Suppression des données echouée")
        End If
        CloseCommPort()
        Console.WriteLine(msg)
        Return If(ok, 0, 1)
    End Function
End Module
