' Packs existing files into a zip archive and extracts archives into a folder, using the
' DevExpress zip classes. Instance methods pass the stored FileName to shared versions. Extraction
' opens the archive, then hands each entry to Unzip. Unzip skips any entry that would resolve
' outside the target folder, creates folder entries, and writes file entries from
' ZipFileAsByteArray.
Imports DevExpress.Utils.Zip
Imports System.IO
Imports Microsoft.VisualBasic.FileIO.FileSystem

Public Class XZip

    Public Property FileName As String

    Public Sub New(ByVal fn As String)
        Me.FileName = fn
    End Sub

    Public Sub DoZipFiles(ByVal fns As IEnumerable(Of String))
        DoZipFiles(Me.FileName, fns)
    End Sub

    Public Shared Sub DoZipFiles(ByVal zfn As String, ByVal fns As IEnumerable(Of String))

        Using z As New ZipArchive(zfn)
            For Each fn In fns
                ' Paths that do not exist are skipped silently instead of failing the whole
                ' archive.
                If FileExists(fn) Then z.Add(fn)
            Next
        End Using

    End Sub

    Public Sub UnzipTo(ByVal dir As String)
        UnzipTo(Me.FileName, dir)
    End Sub

    Public Shared Sub UnzipTo(ByVal fn As String, ByVal dir As String)

        Dim fs As New FileStream(fn, FileMode.Open, FileAccess.Read)
        Dim zfiles As ZipFileCollection = ZipArchive.Open(fs)
        For Each zfile In zfiles
            Unzip(zfile, dir)
        Next
        ' The stream is closed only after every entry has been passed to Unzip.
        fs.Close()

    End Sub

    Public Shared Sub Unzip(ByVal z As ZipFile, ByVal dir As String)
        Dim fn As String = CombinePath(dir, z.FileName)
        ' For example, with dir "C:\out" and entry "..\x.txt", the combined path lies outside dir,
        ' so the entry is skipped without error.
        If Not IsWithinFolder(fn, dir) Then Return

        ' An entry whose name ends in "/" is a folder entry.
        If z.FileName.EndsWith("/") Then
            Dim di = New DirectoryInfo(CombinePath(dir, z.FileName))
            If Not di.Exists Then CreateDirectory(fn)
        Else
            System.IO.File.WriteAllBytes(fn, ZipFileAsByteArray(z))
        End If
    End Sub

    Private Shared Function IsWithinFolder(ByVal target As String, ByVal folder As String) As Boolean
        ' An empty folder means the current directory. Trimming separators lets "C:\out\" equal
        ' "C:\out". Appending one to the prefix stops "C:\output\a" from matching "C:\out".
        Dim baseDir As String = Path.GetFullPath(If(String.IsNullOrEmpty(folder), ".", folder))
        Dim baseTrimmed As String = baseDir.TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        Dim full As String = Path.GetFullPath(target).TrimEnd(Path.DirectorySeparatorChar, Path.AltDirectorySeparatorChar)
        Return full.Equals(baseTrimmed, StringComparison.OrdinalIgnoreCase) OrElse
            full.StartsWith(baseTrimmed & Path.DirectorySeparatorChar, StringComparison.OrdinalIgnoreCase)
    End Function

    Public Shared Function ZipFileAsByteArray(ByVal z As ZipFile) As Byte()
        Dim stream As System.IO.Compression.DeflateStream = z.FileDataStream
        Dim ar As Byte() = New Byte(CInt(z.UncompressedSize) - 1) {}
        Dim offset As Integer = 0
        ' Read may return fewer bytes than requested, so the loop repeats until the buffer is full
        ' or the stream ends.
        Do While offset < ar.Length
            Dim count As Integer = stream.Read(ar, offset, ar.Length - offset)
            If count <= 0 Then Exit Do
            offset += count
        Loop
        stream.Close()
        Return ar
    End Function

    Private Function GetStreamAsByteArray(ByVal stream As System.IO.Stream, ByVal len As Long) As Byte()
        Dim bytearray As Byte() = New Byte(len) {}
        stream.Read(bytearray, 0, len)
        stream.Close()
        Return bytearray
    End Function

End Class
