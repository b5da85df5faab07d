''' <summary>
''' Cancels the report when it has no data; otherwise fills each detail label from the application
''' settings plus an OS string built from the product name and volume serial.
''' </summary>
Public Class r023_ユーザー登録票
    Private Sub r023_ユーザー登録票_NoData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.NoData

        ' Cancelling here stops the report from rendering when its data is empty.
        Me.Cancel()

    End Sub
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Dim sOSProductName As String = GetOSProductName()
        Dim sVolumeSerialNumber As String = GetOSVolumeSerialNumber()
        ' An eight-character serial keeps its last six characters, e.g. "1A2B3C4D" becomes
        ' "2B3C4D"; any other length yields six zeros.
        If (sVolumeSerialNumber.Length = 8) Then
            sVolumeSerialNumber = sVolumeSerialNumber.Substring(2, 6)
        Else
            sVolumeSerialNumber = "000000"
        End If

        法人名.Text = mMain.AppSetting.法人名
        役職名.Text = mMain.AppSetting.役職名
        代表者氏名.Text = mMain.AppSetting.代表者氏名
        郵便番号.Text = mMain.AppSetting.郵便番号
        住所１.Text = mMain.AppSetting.住所１
        住所２.Text = mMain.AppSetting.住所２
        TEL.Text = mMain.AppSetting.TEL
        FAX.Text = mMain.AppSetting.FAX
        MAIL.Text = mMain.AppSetting.MAIL
        CDキー.Text = mMain.AppSetting.CDKey
        OS.Text = sOSProductName + "." + sVolumeSerialNumber

    End Sub

End Class
