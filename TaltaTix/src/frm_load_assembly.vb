' Loads every .dll in the application's startup folder into the process on a background worker
' while the form shows progress. The worker's DoWork enumerates the files and loads each one with
' Assembly.LoadFrom, and ProgressChanged shows each loaded assembly's name on the UI thread.
' Closing is refused while the worker runs, and completion sets DialogResult to OK or Abort.
Imports System.IO
Imports System.Reflection
Public Class frm_load_assembly

    Public Sub IncrementPb(ByVal name_ass As String)
        ' Update forces an immediate repaint, so the label and bar refresh even if the caller
        ' doesn't return to the message loop.
        l_name.Text = name_ass
        pb.Increment(1)
        pb.Update()
        Me.Update()
    End Sub

    Public Property canShow As Boolean = False

    Private Sub frm_load_assembly_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        pgw.RunWorkerAsync()
    End Sub

    Private Sub pgw_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles pgw.DoWork
        Dim path As String = Application.StartupPath
        Dim filesdll = (From f As String In My.Computer.FileSystem.GetFiles(path) _
                     Where f.EndsWith(".dll") Select My.Computer.FileSystem.GetFileInfo(f))

        If filesdll.Count > 0 Then
            Dim v As Integer = 0
            For Each dllFile As FileInfo In filesdll
                ' This is an exact, case-sensitive string match, so only that precise full path is
                ' skipped.
                If dllFile.FullName <> path + "\DLLK500.dll" Then
                    If File.Exists(dllFile.FullName) Then
                        ' v counts every attempted file, including ones that fail to load, but
                        ' only successful loads report progress.
                        v += 1
                        Try
                            Dim asse As Assembly = Assembly.LoadFrom(dllFile.FullName)
                            pgw.ReportProgress(v, asse.FullName)
                        Catch ex As BadImageFormatException
                        Catch ex As FileLoadException
                        End Try
                        ' The short pause gives the UI thread time to process queued progress
                        ' updates.
                        System.Threading.Thread.Sleep(10)
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub pgw_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles pgw.ProgressChanged
        l_name.Text = e.UserState.ToString
        ' The reported percentage is ignored, and the bar advances one step per loaded assembly.
        pb.Increment(1)
    End Sub

    Private Sub frm_mprgss_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If pgw.IsBusy Then
            e.Cancel = True
        End If
    End Sub

    Private Sub pgw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles pgw.RunWorkerCompleted
        ' Any exception DoWork doesn't catch arrives here, and Abort lets the caller tell failure
        ' from success.
        If e.Error IsNot Nothing Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Abort
        Else
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
