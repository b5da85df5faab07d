' Shows an ActiveReport in a preview window, restoring and saving its page margins and printer
' choice per report class in table T099_ページ設定. On load, the stored margins, printer name and
' DEVMODE bytes are applied before Run() builds the pages, and the database reader is closed
' first. The report's UserData serves as a Boolean flag shared by load and close: True means no
' stored printer applies, False means a stored printer was matched. On close, the current margins
' and, when the flag is False, the printer's DEVMODE are written back to the same row. A settings
' button opens f091_PrintSetting, and the report is then rerun.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Viewer
Public Class f090_PrintViewer

#Region "プロパティ"

    ''' <summary>
    ''' The report being previewed; it must be assigned before the form loads, because Load and
    ''' FormClosed both use it with no Nothing check.
    ''' </summary>
    Private _ActiveReport As ActiveReport
    '印刷するActiveReport

    Public Property ActiveReport() As ActiveReport
        Get
            Return _ActiveReport
        End Get
        Set(ByVal Value As ActiveReport)
            ' A report whose UserData is still Nothing starts as True, so the Boolean cast in
            ' FormClosed always has a value to read.
            _ActiveReport = Value
            If _ActiveReport.UserData Is Nothing Then
                _ActiveReport.UserData = True
            End If
        End Set
    End Property

#End Region

#Region "Win32APIの宣言"

    ''' <summary>
    ''' Raw Win32 calls, used only in FormClosed to copy the printer's DEVMODE block into a byte
    ''' array.
    ''' </summary>
    Private Declare Function GlobalLock Lib "kernel32" (ByVal hmem As IntPtr) As IntPtr
    Private Declare Function GlobalFree Lib "kernel32" (ByVal hmem As IntPtr) As Integer
    Private Declare Function GlobalUnlock Lib "kernel32" (ByVal hMem As IntPtr) As Integer
    Private Declare Unicode Function OpenPrinter Lib "winspool.drv" (ByVal pPrinterName As String, ByRef phPrinter As IntPtr, ByVal pDefault As IntPtr) As Boolean
    Private Declare Unicode Function ClosePrinter Lib "winspool.Drv" (ByVal hPrinter As IntPtr) As Boolean
    Private Declare Unicode Function DocumentProperties Lib "winspool.Drv" (ByVal hWnd As IntPtr, ByVal hPrinter As IntPtr, ByVal pDeviceName As String, ByVal pDevModeOutput As IntPtr, ByVal pDevModeInput As IntPtr, ByVal fMode As Integer) As Integer

#End Region

    ''' <summary>
    ''' Load shapes the toolbar, then loads the stored settings, then runs the report; the settings
    ''' must be in place before Run() lays out the pages.
    ''' </summary>
    Private Sub f090_PrintViewer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim lpHdevmode As IntPtr = IntPtr.Zero

        Me.Icon = My.Resources.Midenia_Icon
        Me.WindowState = fMain.WindowState
        Me.Bounds = fMain.Bounds

        Try
            Me.Viewer1.Toolbar.Tools(4).Visible = False
            Me.Viewer1.Toolbar.Tools(5).Visible = False
            Me.Viewer1.Toolbar.Tools(6).Visible = False
            Me.Viewer1.Toolbar.Tools(7).Visible = False
            Me.Viewer1.Toolbar.Tools(19).Visible = False
            Me.Viewer1.Toolbar.Tools(20).Visible = False
            Me.Viewer1.Toolbar.Tools(21).Visible = False
            Me.Viewer1.Toolbar.Tools(22).Visible = False
            Me.Viewer1.Toolbar.Tools(23).Visible = False

            CType(Me.Viewer1.Toolbar.Tools(2), Toolbar.Button).ButtonStyle = CType(1, Toolbar.ButtonStyle)
            ' Custom buttons are told apart by Id in Viewer1_ToolClick: 91 opens the settings
            ' dialog and 99 closes the form.
            Dim prSetting = New Toolbar.Button
            prSetting.Id = 91
            prSetting.ButtonStyle = CType(1, Toolbar.ButtonStyle)
            prSetting.Caption = "設定(&U)..."
            Me.Viewer1.Toolbar.Tools.Insert(2, prSetting)

            Dim Sep = New Toolbar.Separator
            Me.Viewer1.Toolbar.Tools.Insert(3, Sep)

            Dim sepExit = New Toolbar.Separator
            Me.Viewer1.Toolbar.Tools.Add(sepExit)

            Dim closeBtn = New Toolbar.Button
            closeBtn.Id = 99
            closeBtn.ButtonStyle = CType(1, Toolbar.ButtonStyle)
            closeBtn.Caption = "閉じる(&C)"
            Me.Viewer1.Toolbar.Tools.Add(closeBtn)

            Dim SQL As String = "SELECT T099_ページ設定.* FROM T099_ページ設定" & _
                " WHERE ReportName=?"
            Dim CmdReader09 As New OleDbCommand(SQL, CnData)
            ' The report's runtime class name is the row key, so every instance of one report
            ' class shares one stored row.
            CmdReader09.Parameters.AddWithValue("ReportName", Me._ActiveReport.GetType().Name)
            Dim RS09 As OleDbDataReader
            RS09 = CmdReader09.ExecuteReader

            If RS09.Read() Then
                Me._ActiveReport.PageSettings.Margins.Top = CSng(RS09("MarginsTop"))
                Me._ActiveReport.PageSettings.Margins.Bottom = CSng(RS09("MarginsBottom"))
                Me._ActiveReport.PageSettings.Margins.Left = CSng(RS09("MarginsLeft"))
                Me._ActiveReport.PageSettings.Margins.Right = CSng(RS09("MarginsRight"))
                Me._ActiveReport.UserData = True    '初期値取得済みフラグとして使用。
                If Not IsDBNull(RS09("PrinterName")) Then
                    ' The stored printer is used only if it is still installed. If it is not,
                    ' UserData stays True, and FormClosed will then store nulls in place of the
                    ' old printer name and DEVMODE.
                    For Each Prt As String In PrinterSettings.InstalledPrinters
                        If Prt = RS09("PrinterName").ToString Then
                            Me._ActiveReport.UserData = False   'プリンター設定を取得。
                            Me._ActiveReport.Document.Printer.PrinterName = Prt
                            Try
                                ' Turns the stored bytes into unmanaged memory so SetHdevmode can
                                ' read them; the Finally block frees that buffer whether or not
                                ' the apply succeeds.
                                Dim Ary = CType(RS09("DevMode"), Byte())
                                lpHdevmode = System.Runtime.InteropServices.Marshal.AllocHGlobal(Ary.Length)
                                System.Runtime.InteropServices.Marshal.Copy(Ary, 0, lpHdevmode, Ary.Length)
                                Me._ActiveReport.Document.Printer.PrinterSettings.SetHdevmode(lpHdevmode)
                            Finally
                                System.Runtime.InteropServices.Marshal.FreeHGlobal(lpHdevmode)
                                lpHdevmode = IntPtr.Zero
                            End Try
                        End If
                    Next
                End If
            End If
            RS09.Close()    'DBに接続中はプリンタードライバが使えない
            ' Without any pages, CurrentPage is Nothing; the user is told there is nothing to
            ' print and the form closes.
            Me._ActiveReport.Run()
            If Me._ActiveReport.CurrentPage Is Nothing Then
                MessageBox.Show("印刷可能なデータがありません。印刷を中止します。", _
                                "確認", _
                                System.Windows.Forms.MessageBoxButtons.OK, _
                                System.Windows.Forms.MessageBoxIcon.Information)
                Me.Close()
            Else
                Me.Viewer1.Document = Me._ActiveReport.Document
                ' Any exception during setup or Run is shown by ShowErrorMessage, and the form
                ' stays open.
                Me.Viewer1.ReportViewer.Zoom = -2
            End If
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try

    End Sub

    ''' <summary>
    ''' Saves the settings back with the same class-name key that Load used, so the next preview of
    ''' this report reuses them.
    ''' </summary>
    Private Sub f090_PrintViewer_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Dim SQL As String = "SELECT T099_ページ設定.* FROM T099_ページ設定" & _
            " WHERE ReportName Like ?"
        Dim Cmd09 = New OleDbCommand(SQL, CnData)
        Cmd09.Parameters.AddWithValue("ReportName", _ActiveReport.GetType().Name)

        Dim DA09 As New OleDbDataAdapter(Cmd09)
        Dim CB09 As New OleDbCommandBuilder(DA09)

        Dim DS09 As New DataSet()
        ' The command builder derives the INSERT or UPDATE statement from this SELECT. A report
        ' with no row gets a new one, which Update then inserts.
        DA09.Fill(DS09)
        Dim DT09 As DataTable = DS09.Tables(0)

        Dim DR09 As DataRow
        If DT09.Rows.Count = 0 Then
            DT09.Rows.Add(DT09.NewRow)
            DR09 = DT09.Rows(0)
            DR09("ReportName") = Me._ActiveReport.GetType().Name
        Else
            DR09 = DT09.Rows(0)
        End If

        DR09("MarginsTop") = Me._ActiveReport.PageSettings.Margins.Top
        DR09("MarginsBottom") = Me._ActiveReport.PageSettings.Margins.Bottom
        DR09("MarginsLeft") = Me._ActiveReport.PageSettings.Margins.Left
        DR09("MarginsRight") = Me._ActiveReport.PageSettings.Margins.Right

        ' True means no matched printer, so both printer columns are cleared and the report falls
        ' back to default printer handling next time.
        If CType(Me._ActiveReport.UserData, Boolean) Then
            DR09("PrinterName") = DBNull.Value
            DR09("DevMode") = DBNull.Value
        Else
            DR09("PrinterName") = Me._ActiveReport.Document.Printer.PrinterName
            Dim lpHdevmode As IntPtr = IntPtr.Zero
            Dim lpHPrinter As IntPtr = IntPtr.Zero
            Dim phDevModeOut As Integer
            Dim pDevMode As IntPtr = IntPtr.Zero
            Try
                Call OpenPrinter(Me._ActiveReport.Document.Printer.PrinterName, lpHPrinter, IntPtr.Zero)
                ' Passing zero buffers and mode 0 makes DocumentProperties return the size in
                ' bytes that the driver's DEVMODE needs. For example, a return of 220 gives
                ' ary(219), which is 220 bytes, and that is exactly the amount copied from the
                ' locked block.
                phDevModeOut = DocumentProperties(Me.Handle, lpHPrinter, Me._ActiveReport.Document.Printer.PrinterName, IntPtr.Zero, IntPtr.Zero, 0)
                lpHdevmode = Me._ActiveReport.Document.Printer.PrinterSettings.GetHdevmode()
                pDevMode = GlobalLock(lpHdevmode)
                Dim ary(phDevModeOut - 1) As Byte
                System.Runtime.InteropServices.Marshal.Copy(pDevMode, ary, 0, phDevModeOut)
                DR09("DevMode") = ary
            Finally
                GlobalUnlock(lpHdevmode)
                GlobalFree(lpHdevmode)
                ClosePrinter(lpHPrinter)
            End Try
        End If

        ' Writes the row through the builder's generated command, inserting it or updating it
        ' depending on how it was obtained above.
        DA09.Update(DT09)
    End Sub

    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            ' Ids 91 and 99 are the buttons added in Load; clicks on any other tool fall through
            ' with no action here.
            Select Case e.Tool.Id
                Case 91
                    Dim prSetF As New f091_PrintSetting
                    prSetF.ActiveReport = Me._ActiveReport
                    If prSetF.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                        ' Takes back the report the dialog returns and reruns it so the preview
                        ' shows the changed page settings.
                        Me._ActiveReport = prSetF.ActiveReport
                        Me._ActiveReport.Run()
                    End If
                    prSetF.Dispose()
                Case 99
                    Me.Close()
            End Select
        Catch ex As Exception
            ShowErrorMessage(ex)
        End Try
    End Sub
End Class
