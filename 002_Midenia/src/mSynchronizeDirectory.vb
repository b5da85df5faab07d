' Both routines recurse one folder level per call. CopyDirectory copies files, then subfolders,
' and only then prunes the destination. CompareDirectory checks sorted file names, then each
' file's bytes, then sorted folder names, and stops at the first difference.
Imports System.IO

''' <summary>
''' Copies and compares whole folder trees (the data folder and its backup).
''' </summary>
Module mSynchronizeDirectory

    ''' <summary>
    ''' sourceDir のファイルとサブフォルダをすべて destDir に上書きコピーする。
    ''' 同期削除 True: sourceDir にないファイル・フォルダを destDir から消す。
    ''' フォルダ作成 True: destDir がなければ作る（False でないときは DirectoryNotFoundException）。
    ''' </summary>
    Public Sub CopyDirectory(ByVal sourceDir As String, ByVal destDir As String, ByVal 同期削除 As Boolean, ByVal フォルダ作成 As Boolean)
        If Not Directory.Exists(destDir) Then
            If Not フォルダ作成 Then Throw New DirectoryNotFoundException(destDir)
            Directory.CreateDirectory(destDir)
        End If
        For Each f As String In Directory.GetFiles(sourceDir)
            File.Copy(f, Path.Combine(destDir, Path.GetFileName(f)), True)
        Next
        For Each d As String In Directory.GetDirectories(sourceDir)
            ' Subfolders are always created, so passing False for フォルダ作成 only requires the top
            ' destination folder to exist.
            CopyDirectory(d, Path.Combine(destDir, Path.GetFileName(d)), 同期削除, True)
        Next
        ' Pruning runs after copying, so nothing just copied is removed, and each deleted
        ' subfolder goes with all its contents.
        If 同期削除 Then
            For Each f As String In Directory.GetFiles(destDir)
                If Not File.Exists(Path.Combine(sourceDir, Path.GetFileName(f))) Then File.Delete(f)
            Next
            For Each d As String In Directory.GetDirectories(destDir)
                If Not Directory.Exists(Path.Combine(sourceDir, Path.GetFileName(d))) Then Directory.Delete(d, True)
            Next
        End If
    End Sub

    ''' <summary>2つのフォルダが同じ名前のファイル（内容も同じ）とサブフォルダを持つなら True。</summary>
    Public Function CompareDirectory(ByVal dir1 As String, ByVal dir2 As String) As Boolean
        ' Two missing folders also give False.
        If Not Directory.Exists(dir1) OrElse Not Directory.Exists(dir2) Then Return False
        Dim files1() As String = Names(Directory.GetFiles(dir1))
        If Not files1.SequenceEqual(Names(Directory.GetFiles(dir2))) Then Return False
        For Each f As String In files1
            ' Both whole files are read into memory for the byte comparison.
            If Not File.ReadAllBytes(Path.Combine(dir1, f)).SequenceEqual(File.ReadAllBytes(Path.Combine(dir2, f))) Then Return False
        Next
        Dim dirs1() As String = Names(Directory.GetDirectories(dir1))
        If Not dirs1.SequenceEqual(Names(Directory.GetDirectories(dir2))) Then Return False
        Return dirs1.All(Function(d) CompareDirectory(Path.Combine(dir1, d), Path.Combine(dir2, d)))
    End Function

    Private Function Names(ByVal paths() As String) As String()
        ' Ordinal sorting puts both lists in the same order whatever order the file system returns
        ' them in, and names that differ only in case count as different.
        Return paths.Select(Function(p) Path.GetFileName(p)).OrderBy(Function(n) n, StringComparer.Ordinal).ToArray
    End Function

End Module
