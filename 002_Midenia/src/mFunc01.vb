Imports System.Drawing.Drawing2D
Imports System.IO

''' <summary>
''' Thumbnails of the attached files (&lt;AttachedFileDir&gt;\&lt;ID 6 digits&gt;\&lt;file&gt;).
''' </summary>
Module mFunc01

    ''' <summary>180px 四方に収まる縮小画像（一覧・参照・印刷用）。</summary>
    Public Function GetThumbnailImage180(ByVal id As Object, ByVal fileName As Object) As Image
        Return GetThumbnailImage(id, fileName, 180)
    End Function

    ''' <summary>72px 四方に収まる縮小画像（添付ファイル一覧用）。</summary>
    Public Function GetThumbnailImage72(ByVal id As Object, ByVal fileName As Object) As Image
        Return GetThumbnailImage(id, fileName, 72)
    End Function

    ''' <summary>
    ''' 画像ファイルは size 四方に収まるよう縮小（拡大はしない）。画像でないファイルはそのアイコン、
    ''' ファイルがないときやアイコンが取れないときは NoImage。
    ''' </summary>
    Private Function GetThumbnailImage(ByVal id As Object, ByVal fileName As Object, ByVal size As Integer) As Image
        Dim name As String = Nz(fileName, "").ToString
        ' The ID is padded to 6 digits, for example 42 becomes folder 000042.
        Dim file As String = Path.Combine(AttachedFileDir, id.ToString.PadLeft(6, "0"c), name)
        If name.Length = 0 OrElse Not IO.File.Exists(file) Then Return My.Resources.NoImage
        ' GetExtension includes the dot and is compared without regard to case.
        If imageext.Contains(Path.GetExtension(file), StringComparer.OrdinalIgnoreCase) Then
            Try
                Using bmp As New Bitmap(file)
                    ' The rate is capped at 1, so images are never enlarged. For example, 720×360
                    ' at size 180 gives 0.25 and a 180×90 thumbnail.
                    Dim rate As Double = Math.Min(1, Math.Min(size / bmp.Width, size / bmp.Height))
                    ' A new bitmap is returned, so the one read from the file can be disposed,
                    ' which releases the file.
                    Return CreateThumbnail(bmp, bmp.Width * rate, bmp.Height * rate)
                End Using
            Catch ex As Exception
                ' 画像として読めないファイルはアイコンで表示する
            End Try
        End If
        ' Non-image files, and image files that failed to load, come here.
        Dim icon As Image = mFileIcon.GetFileIcon(file)
        If icon Is Nothing Then Return My.Resources.NoImage
        Return icon
    End Function

    ''' <summary>src を w×h に高画質で縮小（拡大）した複製。</summary>
    Public Function CreateThumbnail(ByVal src As Bitmap, ByVal w As Integer, ByVal h As Integer) As Bitmap
        ' Bitmap rejects zero sizes, so each side is at least 1. For example, 1000×2 at size 180
        ' gives a height of 0.36, which converts to 0 and is raised to 1.
        Dim bmp As New Bitmap(Math.Max(1, w), Math.Max(1, h))
        Using g As Graphics = Graphics.FromImage(bmp)
            g.InterpolationMode = InterpolationMode.HighQualityBicubic
            g.DrawImage(src, 0, 0, bmp.Width, bmp.Height)
        End Using
        Return bmp
    End Function

End Module
