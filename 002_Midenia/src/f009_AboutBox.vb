Public NotInheritable Class f009_AboutBox

    Private Sub f009_AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' フォームのタイトルをアセンブリ情報に設定します。
        Dim ApplicationTitle As String
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = My.Application.Info.Title
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        ' The designer text must contain a {0} placeholder. LabelVersion likewise needs {0} to {2}
        ' for major, minor and build.
        Me.Text = String.Format(Me.Text, ApplicationTitle)
        ' すべてのラベルをアセンブリ情報に設定します。
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format(Me.LabelVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build)
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.LabelCopyright1.Text = My.Application.Info.Copyright.Substring(0, My.Application.Info.Copyright.IndexOf(".") + 1)
        Me.LabelCopyright2.Text = My.Application.Info.Copyright.Substring(My.Application.Info.Copyright.IndexOf(".") + 2)
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
