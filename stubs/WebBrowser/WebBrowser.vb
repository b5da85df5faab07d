' Stand-in for the WinForms WebBrowser control (and its HtmlDocument, HtmlElementCollection, HtmlElement),
' which has no engine under Mono. Compiled into OnlineBackup; a source type wins over System.Windows.Forms.dll's.
' Only what fMenu uses: Navigate fetches the page with WebRequest (http, https, file) and parses it with HtmlAgilityPack.
Imports System.Net

Namespace Global.System.Windows.Forms

    Public Class WebBrowser
        Inherits Global.System.ComponentModel.Component
        Public ReadOnly Property ReadyState As WebBrowserReadyState = WebBrowserReadyState.Uninitialized
        Public ReadOnly Property Document As HtmlDocument

        ' GET で取得する（呼び出し側の postData は常に空）。additionalHeaders は「名前: 値」の行（CRLF 区切り）
        Public Sub Navigate(ByVal urlString As String, ByVal targetFrameName As String, ByVal postData As Byte(), ByVal additionalHeaders As String)
            _ReadyState = WebBrowserReadyState.Loading
            Dim req As WebRequest = WebRequest.Create(urlString)
            If additionalHeaders IsNot Nothing Then
                For Each line As String In additionalHeaders.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
                    Dim i As Integer = line.IndexOf(":"c)
                    If i > 0 Then req.Headers(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
                Next
            End If
            Dim html As New HtmlAgilityPack.HtmlDocument()
            Using res = req.GetResponse(), s = res.GetResponseStream()
                html.Load(s, True)
            End Using
            _Document = New HtmlDocument(html)
            _ReadyState = WebBrowserReadyState.Complete
        End Sub
    End Class

    Public Class HtmlDocument
        Private ReadOnly html As HtmlAgilityPack.HtmlDocument

        Friend Sub New(ByVal html As HtmlAgilityPack.HtmlDocument)
            Me.html = html
        End Sub

        Public ReadOnly Property Title As String
            Get
                Dim node = html.DocumentNode.SelectSingleNode("//title")
                Return If(node Is Nothing, "", HtmlAgilityPack.HtmlEntity.DeEntitize(node.InnerText))
            End Get
        End Property

        Public ReadOnly Property All As HtmlElementCollection
            Get
                Return New HtmlElementCollection(html)
            End Get
        End Property
    End Class

    Public Class HtmlElementCollection
        Private ReadOnly html As HtmlAgilityPack.HtmlDocument

        Friend Sub New(ByVal html As HtmlAgilityPack.HtmlDocument)
            Me.html = html
        End Sub

        ' id が一致する要素。無ければ Nothing
        Default Public ReadOnly Property Item(ByVal elementId As String) As HtmlElement
            Get
                Dim node = html.DocumentNode.Descendants().FirstOrDefault(Function(n) n.Id = elementId)
                Return If(node Is Nothing, Nothing, New HtmlElement(node))
            End Get
        End Property
    End Class

    Public Class HtmlElement
        Private ReadOnly node As HtmlAgilityPack.HtmlNode

        Friend Sub New(ByVal node As HtmlAgilityPack.HtmlNode)
            Me.node = node
        End Sub

        ' 空の要素は Nothing
        Public ReadOnly Property InnerText As String
            Get
                Dim text As String = HtmlAgilityPack.HtmlEntity.DeEntitize(node.InnerText)
                Return If(text.Length = 0, Nothing, text)
            End Get
        End Property
    End Class

End Namespace
