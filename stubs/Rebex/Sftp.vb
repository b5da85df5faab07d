' Stand-in for the Rebex SFTP client (Rebex.Net: Sftp, SftpItem, SftpItemCollection, SftpException,
' SftpTransferProgressEventArgs), with only the members OnlineBackup calls. It hands on to SSH.NET (Renci.SshNet.SftpClient).
Imports System.IO
Imports Renci.SshNet

Namespace Rebex.Net

    Public Class SftpException
        Inherits Exception

        Public Sub New(ByVal message As String, Optional ByVal inner As Exception = Nothing)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class SftpItem
        Public ReadOnly Property Name As String
        Public ReadOnly Property IsFile As Boolean
        Public ReadOnly Property IsDirectory As Boolean
        Public ReadOnly Property Size As Long
        Public ReadOnly Property Modified As DateTime

        Friend Sub New(ByVal f As Renci.SshNet.Sftp.SftpFile)
            Name = f.Name
            IsFile = f.IsRegularFile
            IsDirectory = f.IsDirectory
            Size = f.Length
            Modified = f.LastWriteTime
        End Sub
    End Class

    Public Class SftpItemCollection
        Implements IEnumerable(Of SftpItem)

        Private ReadOnly items As New List(Of SftpItem)

        Friend Sub New(ByVal list As IEnumerable(Of SftpItem))
            items.AddRange(list)
        End Sub

        'ファイル名で項目を返す（無ければ Nothing）
        Public ReadOnly Property Item(ByVal name As String) As SftpItem
            Get
                Return items.Find(Function(i) i.Name = name)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of SftpItem) Implements IEnumerable(Of SftpItem).GetEnumerator
            Return items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function
    End Class

    Public Class SftpTransferProgressEventArgs
        Inherits EventArgs

        Public ReadOnly Property RemotePath As String
        Public ReadOnly Property LocalPath As String
        Public ReadOnly Property BytesTotal As Long
        Public ReadOnly Property BytesTransferred As Long
        Public ReadOnly Property BytesPerSecond As Long

        Friend Sub New(ByVal remotePath As String, ByVal localPath As String, ByVal total As Long, ByVal transferred As Long, ByVal perSecond As Long)
            Me.RemotePath = remotePath
            Me.LocalPath = localPath
            BytesTotal = total
            BytesTransferred = transferred
            BytesPerSecond = perSecond
        End Sub
    End Class

    Public Class Sftp
        Private client As SftpClient
        Private host As String
        Private port As Integer

        ''' <summary>タイムアウト（ミリ秒）</summary>
        Public Property Timeout As Integer = 60000

        ''' <summary>転送中、チャンクごとに呼出し元のスレッドで発生する。ハンドラー内の Disconnect で転送は中止される。</summary>
        Public Event TransferProgress As EventHandler(Of SftpTransferProgressEventArgs)

        Public Sub Connect(ByVal host As String, Optional ByVal port As Integer = 22)
            Me.host = host
            Me.port = port
        End Sub

        Public Sub Login(ByVal userName As String, ByVal password As String)
            Dim c As New SftpClient(host, port, userName, password)
            c.ConnectionInfo.Timeout = TimeSpan.FromMilliseconds(Timeout)
            c.OperationTimeout = TimeSpan.FromMilliseconds(Timeout)
            Try
                Run(Sub() c.Connect())
            Catch
                c.Dispose()
                Throw
            End Try
            client = c
        End Sub

        Public Sub Disconnect()
            Dim c As SftpClient = client
            client = Nothing
            If c IsNot Nothing Then c.Dispose()
        End Sub

        Public Function FileExists(ByVal path As String) As Boolean
            Dim a = GetAttributes(path)
            Return a IsNot Nothing AndAlso a.IsRegularFile
        End Function

        Public Function DirectoryExists(ByVal path As String) As Boolean
            Dim a = GetAttributes(path)
            Return a IsNot Nothing AndAlso a.IsDirectory
        End Function

        Public Function GetList(ByVal path As String) As SftpItemCollection
            Dim c = Connected()
            Return Run(Function() New SftpItemCollection(
                c.ListDirectory(path).Where(Function(f) f.Name <> "." AndAlso f.Name <> "..").Select(Function(f) New SftpItem(f)).ToList()))
        End Function

        Public Function GetFileDateTime(ByVal path As String) As DateTime
            Dim c = Connected()
            Return Run(Function() c.GetLastWriteTime(path))
        End Function

        Public Sub SetFileDateTime(ByVal path As String, ByVal time As DateTime)
            Dim c = Connected()
            Run(Sub()
                    Dim a = c.GetAttributes(path)
                    a.LastWriteTime = time
                    c.SetAttributes(path, a)
                End Sub)
        End Sub

        Public Sub DeleteFile(ByVal path As String)
            Dim c = Connected()
            Run(Sub() c.DeleteFile(path))
        End Sub

        Public Sub CreateDirectory(ByVal path As String)
            Dim c = Connected()
            Run(Sub() c.CreateDirectory(path))
        End Sub

        Public Sub RemoveDirectory(ByVal path As String)
            Dim c = Connected()
            Run(Sub() c.DeleteDirectory(path))
        End Sub

        Public Sub Rename(ByVal oldPath As String, ByVal newPath As String)
            Dim c = Connected()
            Run(Sub() c.RenameFile(oldPath, newPath))
        End Sub

        Public Sub PutFile(ByVal localPath As String, ByVal remotePath As String)
            Dim c = Connected()
            Using src As FileStream = File.OpenRead(localPath)
                Transfer(Function() c.Open(remotePath, FileMode.Create, FileAccess.Write), src, False, src.Length, localPath, remotePath)
            End Using
        End Sub

        Public Sub GetFile(ByVal remotePath As String, ByVal localPath As String)
            Dim c = Connected()
            Dim total As Long = Run(Function() c.GetAttributes(remotePath).Size)
            Using dst As FileStream = File.Create(localPath)
                Transfer(Function() c.OpenRead(remotePath), dst, True, total, localPath, remotePath)
            End Using
        End Sub

        '------------------------------------------------------------------
        ' チャンクごとに複写し、進捗イベントを呼出し元のスレッドで発生させる
        Private Sub Transfer(ByVal openRemote As Func(Of Stream), ByVal local As Stream, ByVal download As Boolean,
                             ByVal total As Long, ByVal localPath As String, ByVal remotePath As String)
            Dim remote As Stream = Nothing
            Try
                remote = Run(openRemote)
                Dim src As Stream = If(download, remote, local)
                Dim dst As Stream = If(download, local, remote)
                Dim buf(65535) As Byte
                Dim done As Long = 0
                Dim sw As Stopwatch = Stopwatch.StartNew()
                Do
                    Dim n As Integer = Run(Function() src.Read(buf, 0, buf.Length))
                    If n <= 0 Then Exit Do
                    Run(Sub() dst.Write(buf, 0, n))
                    done += n
                    Dim ms As Long = sw.ElapsedMilliseconds
                    RaiseEvent TransferProgress(Me, New SftpTransferProgressEventArgs(remotePath, localPath, total, done, If(ms > 0, done * 1000 \ ms, done)))
                    If client Is Nothing Then
                        Throw New SftpException("The transfer was aborted by Disconnect.")
                    End If
                Loop
                Run(Sub() remote.Dispose())
                remote = Nothing
            Finally
                If remote IsNot Nothing Then
                    Try
                        remote.Dispose()
                    Catch
                    End Try
                End If
            End Try
        End Sub

        Private Function GetAttributes(ByVal path As String) As Renci.SshNet.Sftp.SftpFileAttributes
            Dim c = Connected()
            Try
                Return Run(Function() c.GetAttributes(path))
            Catch ex As SftpException When TypeOf ex.InnerException Is Renci.SshNet.Common.SftpPathNotFoundException
                Return Nothing
            End Try
        End Function

        Private Function Connected() As SftpClient
            If client Is Nothing Then Throw New InvalidOperationException("Not connected to the server.")
            Return client
        End Function

        ' SSH.NET とソケットの例外を SftpException にする
        Private Shared Function Run(Of T)(ByVal f As Func(Of T)) As T
            Try
                Return f()
            Catch ex As Renci.SshNet.Common.SshException
                Throw New SftpException(ex.Message, ex)
            Catch ex As System.Net.Sockets.SocketException
                Throw New SftpException(ex.Message, ex)
            End Try
        End Function

        Private Shared Sub Run(ByVal f As Action)
            Run(Function()
                    f()
                    Return True
                End Function)
        End Sub
    End Class

End Namespace
