''' <summary>
''' Reads the background colour, image path and layout choice from the T090_オプション option table, then
''' sizes and positions PictureBox1 to match that layout. SetImage loads the settings and the image,
''' then calls the Resize handler directly. Resize also runs on its own whenever the form changes
''' size. The layout code reads the haichiNum value that SetImage stored, so SetImage must run
''' first, which the Load handler ensures. Form_Move keeps the form pinned just to the right of
''' fMainMenu.
''' </summary>
Public Class f001_MainImage

    Dim haikeiCol As Integer    '背景色に設定する色
    Dim gazouPath As String     '背景画像のパス
    Dim haichiNum As Integer    '画像の配置

    Public Overloads Sub SetImage()
        '背景色と画像位置の取得
        haikeiCol = DLookup(CnData, "T090_オプション", "背景色", , 0)
        ' The stored colour is a Win32 (BGR) integer, so FromWin32 converts it rather than
        ' FromArgb.
        PictureBox1.BackColor = ColorTranslator.FromWin32(haikeiCol)
        gazouPath = DLookup(CnData, "T090_オプション", "背景画像", , "")
        haichiNum = DLookup(CnData, "T090_オプション", "画像配置", , 3)
        '画像設定
        Dim oldImage As Image = PictureBox1.BackgroundImage
        If System.IO.File.Exists(gazouPath) Then
            PictureBox1.BackgroundImage = Image.FromFile(gazouPath)
        Else
            PictureBox1.BackgroundImage = Nothing
        End If
        If oldImage IsNot Nothing Then oldImage.Dispose()
        'アレンジ
        f001_MainImage_Resize(Nothing, Nothing)
    End Sub

    ' フォームのタイトルが移動
    Private Sub Form_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Any move, including a user drag, snaps the form back to the top edge beside fMainMenu.
        Me.Location = New Point(fMainMenu.Width, 0)
    End Sub

    Private Sub f001_MainImage_Load(sender As Object, e As EventArgs) Handles Me.Load
        SetImage()
    End Sub

    Private Sub f001_MainImage_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Dim f_x As Double = Me.Size.Width
        Dim f_y As Double = Me.Size.Height
        Dim img_x As Double     '画像底辺サイズ
        Dim img_y As Double
        If PictureBox1.BackgroundImage IsNot Nothing Then
            img_x = PictureBox1.BackgroundImage.Size.Width
            img_y = PictureBox1.BackgroundImage.Size.Height
        Else
            ' With no image, the image size equals the form size, so both zoom factors are 1.
            img_x = f_x
            img_y = f_y
        End If
        Dim zoom_x As Double = f_x / img_x
        Dim zoom_y As Double = f_y / img_y
        ' The stored layout value is 0-based. Values outside 0 to 4 match no case and leave the
        ' current bounds unchanged.
        Select Case haichiNum + 1
            Case 1
                PictureBox1.BackgroundImageLayout = ImageLayout.Zoom
                If zoom_x <= zoom_y Then
                    ' Covers the form and crops the overflow. For example, an 800x600 form with a
                    ' 400x400 image gives zoom_x 2 and zoom_y 1.5, so the else branch sets Top
                    ' -100 and Height 800.
                    PictureBox1.Left = (f_x - (img_x * zoom_y)) / 2
                    PictureBox1.Width = img_x * zoom_y
                    PictureBox1.Top = 0
                    PictureBox1.Height = f_y
                Else
                    PictureBox1.Left = 0
                    PictureBox1.Width = f_x
                    PictureBox1.Top = (f_y - (img_y * zoom_x)) / 2
                    PictureBox1.Height = img_y * zoom_x
                End If
            Case 2
                PictureBox1.BackgroundImageLayout = ImageLayout.Zoom
                If zoom_x <= zoom_y Then
                    ' Fits the whole image inside the form. With the same 800x600 form and 400x400
                    ' image, the else branch gives Top 0 and Height 600, and ImageLayout.Zoom
                    ' letterboxes it.
                    PictureBox1.Left = (f_x - (img_x * zoom_x)) / 2
                    PictureBox1.Width = img_x * zoom_x
                    PictureBox1.Top = 0
                    PictureBox1.Height = f_y
                Else
                    PictureBox1.Left = 0
                    PictureBox1.Width = f_x
                    PictureBox1.Top = (f_y - (img_y * zoom_y)) / 2
                    PictureBox1.Height = img_y * zoom_y
                End If
            Case 3  'ストレッチ
                PictureBox1.BackgroundImageLayout = ImageLayout.Stretch
                PictureBox1.Left = 0
                PictureBox1.Width = f_x
                PictureBox1.Top = 0
                PictureBox1.Height = f_y
            Case 4  '敷き詰め
                PictureBox1.BackgroundImageLayout = ImageLayout.Tile
                PictureBox1.Left = 0
                PictureBox1.Width = f_x
                PictureBox1.Top = 0
                PictureBox1.Height = f_y
            Case 5 '中央に並べる
                PictureBox1.BackgroundImageLayout = ImageLayout.Center
                ' When the image is wider than the form, Left goes negative. A 1000-wide image on
                ' an 800-wide form gives Left -100 and Width 900.
                If f_x < img_x Then
                    PictureBox1.Left = (f_x - img_x) / 2
                    PictureBox1.Width = f_x + (img_x - f_x) / 2
                Else
                    PictureBox1.Left = 0
                    PictureBox1.Width = f_x
                End If
                If f_y < img_y Then
                    PictureBox1.Top = (f_y - img_y) / 2
                    PictureBox1.Height = f_y + (img_y - f_y) / 2
                Else
                    PictureBox1.Top = 0
                    PictureBox1.Height = f_y
                End If
        End Select
    End Sub

End Class
