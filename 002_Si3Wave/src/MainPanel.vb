' Finds the devices connected to the PC's serial ports and lists them, then hands the chosen one
' to the parent form or opens that form offline. RefreshValidPorts builds the list of port names.
' ExecuteUpdateDevice resets the scan cursors and sends the first query. From then on,
' SerialTimer1 ticks, the DataReceived handler and UpdateGridViewDevice take turns moving through
' port, axis and baud index. DataReceived runs on the port's thread, stops the timer while it
' reads, and passes complete frames to the UI thread through BeginInvoke. FlgSerch, ReceiveNow and
' BaudSetFg are the shared state that keeps these steps in order.
Imports System.IO.Ports

Public Class MainPanel
    Private Const NO_SERCH As Short = 0
    Private Const USB_SERCH As Short = 1
    Private Const PORT_SERCH As Short = 2
    ''' <summary>
    ''' Holds one of NO_SERCH, USB_SERCH or PORT_SERCH; the receive handler ignores incoming data
    ''' and stops restarting the timer once this is NO_SERCH.
    ''' </summary>
    Private FlgSerch As Short
    Public FlgOpenWave As Boolean
    Private ArrCOM(257) As String
    Private IndexArr As Integer
    Private IndexBaud As Integer
    Private SerialErr As SerialError
    Private CountCOM As Short
    Private CommCOMNum As String
    Private ShortCOMNum As Short

    ''' <summary>
    ''' Port names to scan, rebuilt by RefreshValidPorts; ComNumIdx indexes into it.
    ''' </summary>
    Private ComPortName As New List(Of String)
    ''' <summary>
    ''' Lets the receive handler, which runs on the serial port's thread, stop and start
    ''' SerialTimer1 on the UI thread through BeginInvoke.
    ''' </summary>
    Friend Delegate Sub UpdateTimerDelegate()
    Friend Delegate Sub MainPanelDelegate1(ByVal Str As String)
    ''' <summary>
    ''' Scan cursor over ComPortName; moving it past the last entry ends the search.
    ''' </summary>
    Private ComNumIdx As Integer

    ''' <summary>
    ''' Index into Grob_Serial.SerialBaudRate for the next query; the value 4 also marks a fixed
    ''' baud that the timer does not step past.
    ''' </summary>
    Private BaudRateIdx As Integer
    Private AxisNum As Integer
    Private Const AXISNUM_MAX As Short = 15
    Private InitSeriaFlg As Boolean = False
    ''' <summary>
    ''' Set once a reply arrives on the current port, so the remaining axes on that port reuse the
    ''' baud that answered instead of cycling through the others.
    ''' </summary>
    Private BaudSetFg As Boolean

    ''' <summary>
    ''' -1 means probe every port the system reports; 1 to 256 means use only that COM number; any
    ''' other value leaves the port list empty.
    ''' </summary>
    Private PortSelect As Integer

    Private IconNG As Icon
    Private IconSi3 As Icon
    Private IconOld As Icon

    Private ColorConect As Color = Color.Yellow
    Private ColorRemove As Color = SystemColors.Window

    ''' <summary>
    ''' Per-port status indexed by COM number, as returned by GetCOMNum, so "COM12" uses StsCOM(12);
    ''' indices run 0 to 257.
    ''' </summary>
    Friend StsCOM(257) As StatusCOM


    '*********************************************************************************
    '関数名：	WndProc
    '機能：		メッセージ処理 (メインパネルからの軸検索機能)
    '引数：		WindowsMessage - Windowsメッセージ 受取り
    '戻り値：	なし  
    '備考：		メッセージに応じたメッセージ機種確認処理の呼出し
    '*********************************************************************************
    Protected Overrides Sub WndProc(ByRef WindowsMessage As Message)
        MyBase.WndProc(WindowsMessage)
        ' A device-change message, such as a USB adapter being plugged in or removed, starts a new
        ' search through the same path as the update button.
        If WindowsMessage.Msg = Grob_Serial.WM_DEVICECHANGE Then
            BtnUpdateDevice.PerformClick()
        End If
    End Sub

    '*********************************************************************************
    '関数名：	MainPanel_Load
    '機能：		ＩＣコンポーネント  初期処理
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub MainPanel_Load(ByVal Sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        StatusLbl.Text = ""
        ComNumIdx = 0
        Grob_Serial.CommMode = 1
        InitMainSerialPort()         'シリアルフォームコントロール

        Grob_Str.InitStrMainPanel()
        IconNG = My.Resources.ConectNG
        IconSi3 = My.Resources.SiWaveInspectVer
        IconOld = My.Resources.Si
        Me.ColumnImage.ValuesAreIcons = True
        ' PortSelect is read from the settings before LoadSetting_MainPanel runs, and it decides
        ' which ports RefreshValidPorts scans.
        PortSelect = My.Settings.MainPanel_PortSelect
        Grob_Settings.LoadSetting_MainPanel()
        FlgOpenWave = False
    End Sub

    '*********************************************************************************
    '関数名：	InitMainSerialPort
    '機能：		シリアルフォームコントロール初期処理
    '引数：		なし
    '戻り値：	なし
    '*********************************************************************************
    Private Sub InitMainSerialPort()
        ' Configures the device form's port, not MainSerialPort, with 8 data bits, even parity,
        ' one stop bit and 500 ms read and write timeouts.
        With Grob_Tbl.FrmDevice.SerialPort1
            .Parity = IO.Ports.Parity.Even
            .DataBits = 8
            .StopBits = IO.Ports.StopBits.One
            .ReadTimeout = 500
            .WriteTimeout = 500
        End With
        ' SerialTimer_Tick does nothing until this flag is set.
        InitSeriaFlg = True
    End Sub

    '*********************************************************************************
    '関数名：	MainPanel_Shown
    '機能：		ＩＣコンポーネント表示後の処理
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub MainPanel_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' StartupFg is set by ConectWave, so once a device has been opened, showing this panel
        ' again does not rescan by itself.
        If Not Grob_Serial.StartupFg Then
            RefreshValidPorts()
            ExecuteUpdateDevice()
        End If

    End Sub

    '*********************************************************************************
    '関数名：	RefreshValidPorts
    '機能：		すべてのシリアルポートのオープン/クローズでシリアルポートの存在を確認
    '        　	(設定されたCOMポートを抽出)
    '引数：		なし
    '戻り値：	なし
    '*********************************************************************************
    Private Sub RefreshValidPorts()
        ComPortName.Clear()
        ' If the port list stays empty, the first INFDR_send throws on ComPortName(0);
        ' ExecuteUpdateDevice catches this, and the search stops before the timer is enabled.
        If PortSelect = -1 Then
            Dim PortNames As String()

            ' システムに有効なシリアルポート名を取得する
            PortNames = IO.Ports.SerialPort.GetPortNames()

            ' With no ports on the system, the status label shows a message and the list stays
            ' empty.
            If PortNames.Count = 0 Then
                StatusLbl.Text = Grob_Str.GetStr("MpStr", 204 + Grob_Str.Lang_Offset)
                Return
            End If

            ' シリアルポート開放を試みる
            For Each s As String In PortNames
                Try
                    ' The port is closed before it is renamed, because PortName cannot be changed
                    ' while the port is open; the short sleeps give the driver time between close
                    ' and reopen.
                    MainSerialPort.Close()
                    System.Threading.Thread.Sleep(20)
                    Me.MainSerialPort.PortName = s
                    Me.MainSerialPort.Open()
                    ' Only ports that open without an exception are kept; ports that fail, for
                    ' example because they are busy, fall into the empty Catch and are skipped.
                    ComPortName.Add(s)
                Catch ex As Exception
                Finally
                    System.Threading.Thread.Sleep(10)
                    MainSerialPort.Close()
                End Try
            Next
        ElseIf PortSelect >= 1 And PortSelect <= 256 Then
            ComPortName.Add("COM" & PortSelect.ToString)
        End If
    End Sub

    '*********************************************************************************
    '関数名：	BtnUpdateDevice_Click
    '機能：		接続軸検索
    '        　	(シリアルポートを検索)
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Friend Sub BtnUpdateDevice_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles BtnUpdateDevice.Click
        RefreshValidPorts()
        ExecuteUpdateDevice()
    End Sub

    '*********************************************************************************
    '関数名：	ExecuteUpdateDevice
    '機能：		接続軸検索
    '        　	(シリアルポート・ボーレートを検索)
    '引数：		なし
    '戻り値：	なし
    '*********************************************************************************
    Private Sub ExecuteUpdateDevice()
        Dim i As Integer
        Dim j As Integer
        Dim port As IO.Ports.SerialPort
        'シリアル通信実行中でなければ
        If Not Grob_Serial.ReceiveNow Then
            Try

                FlgSerch = PORT_SERCH
                GridViewDevice.Rows.Clear()
                ' In PCSET mode, the PCSET command with address 7F is first sent on every port at
                ' every baud rate, and the scan then queries each axis only at baud index 4.
                If My.Settings.PCSET_Fg Then
                    For i = 0 To ComPortName.Count - 1
                        For j = 0 To Grob_Serial.SerialBaudRate.Count - 1
                            port = Me.MainSerialPort
                            port.Close()
                            port.BaudRate = Grob_Serial.SerialBaudRate(j)
                            port.PortName = ComPortName(i)
                            UpdateCommCOMNum(port.PortName)
                            port.Open()
                            port.DiscardInBuffer()
                            port = Nothing
                            SendStart("7F" & Grob_Serial.CMD_SEPARATOR & Grob_Serial.CMD_PCSET)
                            Threading.Thread.Sleep(20)
                        Next j
                    Next i
                    ' Index 4 makes the timer advance the axis on each tick instead of trying
                    ' other baud rates.
                    BaudRateIdx = 4
                Else
                    BaudRateIdx = 0
                End If
                'プログレスバーの初期設定を取得。
                Grob_Tbl.InitProgress(ProgressBar1, ComPortName.Count * AXISNUM_MAX * Grob_Serial.SerialBaudRate.Count, 0, 1)
                'プログレスバーを実行。
                ComNumIdx = 0
                AxisNum = 0
                BaudSetFg = False
                ' The first query goes out here; each later one is sent by SerialTimer_Tick after
                ' the CommWait_Axdet interval or after a reply.
                Call INFDR_send()
                SerialTimer1.Interval = My.Settings.CommWait_Axdet
                SerialTimer1.Enabled = True
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Keeps the name and number of the port currently being queried; the receive handler passes
    ''' CommCOMNum to UpdateGridViewDevice to tell which port answered.
    ''' </summary>
    Private Sub UpdateCommCOMNum(ByVal StrCOM As String)
        CommCOMNum = StrCOM
        ShortCOMNum = GetCOMNum(StrCOM)
    End Sub

    Private Function GetCOMNum(ByVal ComNum As String) As Short
        ' Takes the text from the 4th character on, so "COM12" gives 12; a suffix that is not a
        ' number makes CShort throw.
        Return CShort(Mid$(ComNum, 4))
    End Function

    Private Sub SerialTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SerialTimer1.Tick
        ' A tick that comes while a reply is being read is consumed and only clears ReceiveNow;
        ' the receive handler's Finally restarts the timer.
        If Grob_Serial.ReceiveNow Or Not InitSeriaFlg Then
            Grob_Serial.ReceiveNow = False
            Exit Sub
        End If
        SerialTimer1.Enabled = False
        ' Once the baud is fixed, each axis counts as a full block of SerialBaudRate.Count
        ' progress units, because the other baud tries are skipped.
        If My.Settings.PCSET_Fg Or BaudSetFg Then
            Grob_Tbl.ProgressPls(ProgressBar1, Grob_Serial.SerialBaudRate.Count)
        Else
            Grob_Tbl.ProgressNext(ProgressBar1)
        End If
        ' With the baud fixed, or after index 4 has been tried, the scan moves to the next axis;
        ' otherwise it only tries the next baud rate on the same axis.
        If BaudSetFg Or BaudRateIdx = 4 Then
            If My.Settings.PCSET_Fg Then
                BaudRateIdx = 4
            ElseIf Not (BaudSetFg) Then
                BaudRateIdx = 0
            Else
                BaudRateIdx = BaudRateIdx
            End If
            ' Axes 0 to 14 are queried on each port; when AxisNum reaches 15, the scan moves to
            ' the next port and clears BaudSetFg for it.
            AxisNum += 1
            If (AxisNum >= AXISNUM_MAX) Then
                AxisNum = 0
                BaudSetFg = False
                ComNumIdx += 1
                If (ComNumIdx > ComPortName.LongCount - 1) Then
                    SerialTimer1.Enabled = False
                    EndSearch()
                Else
                    Call INFDR_send()
                End If

            Else
                Call INFDR_send()
            End If
        Else
            ' Without a reply, the same axis is retried at the next baud index, so indices 0 to 4
            ' are tried before the axis advances.
            BaudRateIdx += 1
            Call INFDR_send()
        End If

    End Sub

    Private Sub INFDR_send()
        Dim SendTxt As String
        ' 送信COMポートの設定
        With Me.MainSerialPort
            ' The port is closed before its baud and name are changed, because both are set again
            ' for every query.
            .Close()
            .BaudRate = Grob_Serial.SerialBaudRate(BaudRateIdx)
            .PortName = ComPortName(ComNumIdx)
            UpdateCommCOMNum(.PortName)
            ' If the open fails, the error goes to the status label and the timer is re-enabled,
            ' so the next tick moves on instead of stopping the search.
            Try
                .Open()
                .DiscardInBuffer()
            Catch ex As Exception
                StatusLbl.Text = CommCOMNum & ": " & ex.Message
                SerialTimer1.Enabled = True
                Exit Sub
            End Try
        End With
        ' The axis number, formatted by FormatHex with width 2, is the address in front of the
        ' INFDR command.
        SendTxt = Grob_Tbl.FormatHex(AxisNum, 2)
        SendStart(SendTxt & Grob_Serial.CMD_SEPARATOR & Grob_Serial.CMD_INFDR)
        StatusLbl.Text = ComPortName(ComNumIdx) & "  Axis" & SendTxt & Grob_Serial.CMD_SEPARATOR & Grob_Serial.CMD_INFDR
    End Sub

    '*********************************************************************************
    '関数名：	SendStart
    '機能：		データ送信処理
    '引数：		SendText 送信データ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub SendStart(ByVal SendText As String)
        Dim strSend As String
        Dim strEr As String
        strSend = SendText
        ' Before each send, SerialErr is cleared so that only errors reported after this request
        ' are kept; AddSTXEOT frames the text, and the CommWait_Send delay comes before the write.
        Try
            ' 受信エラー状態のクリア
            SerialErr = 0

            'STX,EOTの付加
            strSend = Grob_Serial.AddSTXEOT(strSend)
            '送信前の待ち時間
            System.Threading.Thread.Sleep(My.Settings.CommWait_Send)

            '送信
            Me.MainSerialPort.Write(strSend)

            ' Enabling the timer starts the wait for a reply; if no data arrives, the next tick
            ' moves the scan on.
            SerialTimer1.Enabled = True
        Catch ex As Exception
            strEr = ex.Message
            StatusLbl.Text = strEr
        End Try
    End Sub

    '*********************************************************************************
    '関数名：	EndSearch
    '機能：		検索停止処理
    '引数：		なし
    '戻り値：	なし
    '*********************************************************************************
    Private Sub EndSearch()
        ' Called when the last port has been scanned; it sets FlgSerch to NO_SERCH so that late
        ' replies are ignored.
        SerialTimer1.Enabled = False
        StatusLbl.Text = ""
        BtnUpdateDevice.Enabled = True
        FlgSerch = NO_SERCH
        If Auto_Connect.Checked = True Then
            ' Auto connect only opens the device when the search found exactly one row.
            If GridViewDevice.Rows.Count = 1 Then
                System.Threading.Thread.Sleep(2000)
                ConectWave(0)
            End If
        End If

    End Sub

    '*********************************************************************************
    '関数名：	UpdateGridViewDevice
    '機能：		シリアル受信完了時にグリッドビュー更新
    '　　    　	シリアル受信状況を更新、シリアル受信完了時グリッドビュー更新
    '引数：		AcceptCOM 	COM1等シリアル通信ポート番号
    '戻り値：	なし  
    '*********************************************************************************
    Friend Sub UpdateGridViewDevice(ByVal AcceptCOM As String)
        Dim IndexRow As Integer
        Dim RowUpdate As Boolean = False
        Dim idx As Short = GetCOMNum(AcceptCOM)
        Dim StatusMatrix As Integer
        Dim AcceptImage As Icon


        '受信データの検証
        Grob_Serial.RecvMk_INFDR(StsCOM(idx))
        ' Records the baud rate that got this reply and sets BaudSetFg, so the remaining axes on
        ' this port use the same rate.
        StsCOM(idx).CommBaudrate = Grob_Serial.SerialBaudRate(BaudRateIdx)
        BaudSetFg = True
        'INFDRが受信されている行があれば更新,なければ追加
        RowUpdate = False
        ' An existing row is reused when it has the same port and either the same axis ID or the
        ' NG placeholder, so repeated searches update rows instead of adding duplicates.
        For iLoop As Integer = 0 To GridViewDevice.Rows.Count - 1
            With GridViewDevice.Rows(iLoop)

                If CStr(.Cells(ColumnCOM.Index).Value) = AcceptCOM Then
                    If CStr(.Cells(ColumnAxisID.Index).Value) = StsCOM(idx).ConectID _
                        Or CStr(.Cells(ColumnNameDriver.Index).Value) = Grob_Serial.STR_CONNECTION_NG Then
                        RowUpdate = True
                        IndexRow = iLoop
                    End If
                End If
            End With
        Next

        ' The reply's command chooses the icon: INFDR marks a device that answered, "ERR" a device
        ' that answered with an error, and anything else a failed connection.
        Select Case Grob_Serial.RecvCmd
            Case Grob_Serial.CMD_INFDR
                StatusMatrix = StsCOM(idx).FlgINF
                AcceptImage = IconSi3
                StsCOM(idx).FlgINF = 1
            Case "ERR"
                AcceptImage = IconOld
                StsCOM(idx).FlgINF = 0
            Case Else
                '未接続処理に接続状況のリセット追加
                AcceptImage = IconNG
                StsCOM(idx).FlgINF = 0
        End Select
        If Not RowUpdate Then
            AddDeviceItem(AcceptCOM, AcceptImage)
        Else
            UpdateDeviceItem(IndexRow, AcceptCOM, AcceptImage)
        End If

        ' After the row is written, rows whose port status has FlgINF set to -1 are removed.
        UpdateList_Del()
        ' An answer with ID "9A" or "9a" ends this port early. For example, at AxisNum 3 the
        ' progress bar gains (15 − 3) × the baud count, and the next tick pushes AxisNum past the
        ' maximum, so the scan moves to the next port.
        If StsCOM(idx).ConectID = "9A" Or StsCOM(idx).ConectID = "9a" Then
            Grob_Tbl.ProgressPls(ProgressBar1, (AXISNUM_MAX - AxisNum) * Grob_Serial.SerialBaudRate.Count)
            AxisNum = AXISNUM_MAX
            BaudRateIdx = 4
        End If
    End Sub

    '*********************************************************************************
    '関数名：	AddDeviceItem
    '機能：		行の追加
    '引数：		AcceptCOM 	COM1等シリアル通信ポート、
    '　　    　	IconImage     	グリッドビューに表示するアイコン
    '戻り値：	なし  
    '*********************************************************************************
    Private Sub AddDeviceItem(ByVal AcceptCOM As String, ByVal IconImage As Icon)
        Dim idx As Short = GetCOMNum(AcceptCOM)
        GridViewDevice.Rows.Add()

        ' The new row is the last one, so it is filled by the same code that updates existing
        ' rows.
        Dim Index As Integer = GridViewDevice.Rows.Count - 1
        UpdateDeviceItem(Index, AcceptCOM, IconImage)
    End Sub

    '*********************************************************************************
    '関数名：	UpdateDeviceItem
    '機能：		グリッドビュー更新
    '引数：		IndexRow 	グリッドビュー行の添字
    '  　   	　	AcceptCOM    	COM1等シリアル通信ポート
    '　　    　	IconImage	グリッドビューに表示するアイコン
    '戻り値：	なし  
    '*********************************************************************************
    Private Sub UpdateDeviceItem(ByVal IndexRow As Integer, ByVal AcceptCOM As String, ByVal IconImage As Icon)
        Dim idx As Short = GetCOMNum(AcceptCOM)
        With GridViewDevice.Rows(IndexRow)
            ' As a bitmap: Mono's image cell cannot format an Icon value and fails while painting.
            .Cells(ColumnImage.Index).Value = IconImage.ToBitmap()
            .Cells(ColumnNameDriver.Index).Tag = AcceptCOM 'DoubleClickにて必要
            .Cells(ColumnNameDriver.Index).Value = StsCOM(idx).NameDriver
            .Cells(ColumnSerialDriver.Index).Value = StsCOM(idx).SerialDriver
            .Cells(ColumnAxisID.Index).Value = StsCOM(idx).ConectID.ToString
            .Cells(ColumnCOM.Index).Value = AcceptCOM.ToString

            ' For motor code 200, the motor's serial text is shown instead of a name looked up
            ' from the InfMotor string table.
            If StsCOM(idx).CodeMotor = 200 Then
                .Cells(ColumnMotorType.Index).Value = StsCOM(idx).SerialMotor
            Else
                .Cells(ColumnMotorType.Index).Value = Grob_Str.GetStr("InfMotor", StsCOM(idx).CodeMotor)
            End If
        End With

    End Sub

    '*********************************************************************************
    '関数名：	UpdateList_Del
    '機能：		グリッドビューのinf存在チェック
    '引数：		なし
    '戻り値：	なし  
    '*********************************************************************************
    Friend Sub UpdateList_Del()
        Dim GridView_DeviceItem As DataGridView
        GridView_DeviceItem = GridViewDevice
        ' The loop goes from the last row to the first, so RemoveAt does not shift rows that have
        ' not been checked yet.
        For iLoop As Integer = GridViewDevice.Rows.Count - 1 To 0 Step -1
            Dim COMItem As String
            Dim idx As Short
            COMItem = CStr(GridView_DeviceItem.Rows(iLoop).Cells(ColumnCOM.Index).Value)
            idx = GetCOMNum(COMItem)
            If StsCOM(idx).FlgINF = -1 Then GridView_DeviceItem.Rows.RemoveAt(iLoop)
        Next
        GridView_DeviceItem = Nothing
    End Sub

    '*********************************************************************************
    '関数名：	GridViewDevice_CellContentClick
    '機能：		グリッドビューセルクリック時
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub GridViewDevice_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles GridViewDevice.CellContentClick
        ' Clicks are ignored while a search is running, because the scan port is still in use.
        If Not SerialTimer1.Enabled Then
            GridViewDevice.ClearSelection()
            Dim rw As Integer = e.RowIndex
            Dim cl As Integer = e.ColumnIndex
            If rw >= 0 Then
                With GridViewDevice.Rows(rw)
                    ' Only a click on the driver-name column opens the device; header clicks come
                    ' with a row index of -1 and are skipped.
                    If cl = ColumnNameDriver.Index Then
                        ConectWave(rw)
                    End If
                End With
            End If
        End If
    End Sub

    '*********************************************************************************
    '関数名：	ConectWave
    '機能：		初期化メインフォームを開く
    '引数：		選択された行
    '戻り値：	なし
    '*********************************************************************************
    Private Sub ConectWave(ByVal IndexRow As Integer)
        Try
            With GridViewDevice.Rows(IndexRow)
                If .Cells(ColumnNameDriver.Index).Value IsNot Grob_Serial.STR_CONNECTION_NG Then
                    Try
                        Dim COM As String
                        Dim idx As Short
                        COM = CStr(.Cells(ColumnCOM.Index).Value)
                        idx = GetCOMNum(COM)
                        '対象軸初期処理
                        'StsSerial初期化
                        Grob_Serial.StsSerial = StsCOM(idx)
                        ' The status of the selected port becomes the active connection, with the
                        ' row's COM name and axis ID, and FlgINF is cleared.
                        Grob_Serial.StsSerial.CommCOM = COM
                        Grob_Serial.StsSerial.FlgINF = 0
                        Grob_Serial.StsSerial.ConectID = CStr(.Cells(ColumnAxisID.Index).Value)
                        ' The scan port is closed so that it no longer holds the COM port the
                        ' opened device needs.
                        If MainSerialPort.IsOpen Then MainSerialPort.Close()
                        ' Setting FlgOpenWave keeps MainPanel_Closing from ending the application
                        ' while the parent form is in use.
                        FlgOpenWave = True
                        Grob_Tbl.FrmDevice.UpdateCommMode(True)
                        ' StartupFg stops MainPanel_Shown from starting another search when this
                        ' panel is shown again.
                        Grob_Serial.StartupFg = True
                        Me.Hide()
                        Grob_Tbl.FrmParent.Show()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*********************************************************************************
    '関数名：	CmdOffLine_Click
    '機能：		オフラインボタン押下時処理
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub CmdOffLine_Click(ByVal Sender As Object, ByVal e As System.EventArgs) Handles BtnOffLine.Click
        ' The device form's port is closed only after its receive has finished; the loop waits on
        ' the UI thread until ReceiveNow is cleared.
        With Grob_Tbl.FrmDevice.SerialPort1
            ' While a receive is in progress, the click waits until ReceiveNow is cleared.
            Do While Grob_Serial.ReceiveNow
                Threading.Thread.Sleep(10)
            Loop
            .Close()
        End With
        ' The search is stopped and the scan port released before going offline.
        SerialTimer1.Enabled = False
        FlgSerch = NO_SERCH
        If MainSerialPort.IsOpen Then MainSerialPort.Close()
        ' Without a device, the parameters come from a default file in the application directory,
        ' loaded with mode 2.
        Grob_Tbl.FrmUprm.LoadPrmFile(My.Application.Info.DirectoryPath & "\Si-02DT_default.s3pm", 2)
        FlgOpenWave = True
        Grob_Tbl.FrmDevice.UpdateCommMode(False)
        Grob_Tbl.FrmDevice.BtnOnOffLine.Enabled = False
        ' The offline session gets driver version 9999 in StsSerial.
        Grob_Serial.StsSerial.VersionDriver = 9999
        Grob_Str.InitStr_PrmUser()
        Me.Hide()
        Grob_Tbl.FrmParent.Show()
    End Sub

    '*********************************************************************************
    '関数名：	MainSerialPorts_DataReceived
    '機能：		シリアル受信処理(シリアル受信完成時メッセージ送信)
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub MainSerialPorts_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles MainSerialPort.DataReceived
        Try
            ' Data that arrives when no search is running is ignored, and the Finally does not
            ' restart the timer.
            If FlgSerch = NO_SERCH Then Exit Try
            ' The timer is stopped so that no tick sends the next query while this reply is being
            ' read.
            Me.BeginInvoke(New UpdateTimerDelegate(AddressOf SerialTimer1.Stop))
            ' 受信処理中の場合は、しばらく待つ
            Grob_Serial.ReceiveNow = True

            If e.EventType = SerialData.Chars Then
                Dim strAns As String = ""
                Dim IdxSTX As Integer
                Dim IdxETX As Integer
                ' Waiting CommWait_Recv ms before ReadExisting lets more of the frame arrive in
                ' one read.
                Threading.Thread.Sleep(My.Settings.CommWait_Recv)
                strAns = Me.MainSerialPort.ReadExisting()
                ' An STX in the new chunk marks a new frame, so anything left over from an earlier
                ' partial frame is dropped.
                If InStr(strAns, Grob_Serial.STX) > 0 Then
                    Grob_Serial.RecvBuf = ""
                End If

                Grob_Serial.RecvBuf = Grob_Serial.RecvBuf & strAns

                IdxSTX = InStr(Grob_Serial.RecvBuf, Grob_Serial.STX)
                IdxETX = InStr(Grob_Serial.RecvBuf, Grob_Serial.ETX)
                ' ETX ends a frame; EOT is accepted as the end marker when there is no ETX.
                If IdxETX = 0 Then
                    IdxETX = InStr(Grob_Serial.RecvBuf, Grob_Serial.EOT)
                End If
                If IdxSTX > 0 And IdxETX > 0 And IdxETX > IdxSTX Then
                    ' Only the text between the markers is kept. For example, with STX at position
                    ' 1 and ETX at position 10, Mid$ takes 8 characters starting at position 2. A
                    ' frame without an end marker stays in RecvBuf, and the next chunk is added to
                    ' it.
                    Grob_Serial.RecvBuf = Mid$(Grob_Serial.RecvBuf, IdxSTX + 1, IdxETX - IdxSTX - 1)
                    ' The grid is updated on the UI thread with the port that was queried, because
                    ' this handler runs on the serial port's thread.
                    Me.BeginInvoke(New MainPanelDelegate1(AddressOf UpdateGridViewDevice), CommCOMNum)
                End If
            End If
        Catch ex As Exception
        Finally
            Grob_Serial.ReceiveNow = False
            ' The timer restarts only while a search is running; after EndSearch, replies do not
            ' restart the scan.
            If FlgSerch <> NO_SERCH Then Me.BeginInvoke(New UpdateTimerDelegate(AddressOf SerialTimer1.Start))
        End Try
    End Sub

    '*********************************************************************************
    '関数名：	MainSerialPort_ErrorReceived
    '機能：		エラー処理
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub MainSerialPort_ErrorReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialErrorReceivedEventArgs) Handles MainSerialPort.ErrorReceived
        Dim strWork As String = ""

        ' Error types not listed here leave strWork empty, so the label shows only the port name
        ' and a colon.
        Select Case e.EventType
            Case SerialError.Frame      ' フレーミングエラーが発生した
                strWork = "フレーミングエラー"
            Case SerialError.RXParity   ' パリティエラーが発生した
                strWork = "パリティエラー"
            Case SerialError.Overrun    ' 文字のバッファオーバーランが発生した
                strWork = "オーバーラン"
            Case SerialError.TXFull     ' 出力バッファが一杯
                strWork = "出力バッファ一杯"
            Case SerialError.RXOver     ' 入力バッファオーバーフロー
                strWork = "入力バッファオーバーフロー"
        End Select

        Dim strStatus As String = CommCOMNum & ": " & strWork
        ' The label is written on the UI thread, because this event is raised on a serial port
        ' thread.
        Me.BeginInvoke(New MethodInvoker(Sub() StatusLbl.Text = strStatus))
        SerialErr = e.EventType  ' エラー状態を保存

    End Sub

    '*********************************************************************************
    '関数名：	MainPanel_Closing
    '機能：		メインパネルがクローズするとき
    '引数：		sender - イベント元オブジェクト
    '　　		e - イベントデータ
    '戻り値：	なし
    '*********************************************************************************
    Private Sub MainPanel_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Grob_Settings.SaveSetting_MainPanel()
        ' Unless a device or the offline mode has been opened, closing this panel ends the whole
        ' application with End; otherwise the flag is cleared and only the panel closes.
        If Not FlgOpenWave Then
            End
        Else
            FlgOpenWave = False
        End If

    End Sub

    '*********************************************************************************
    '関数名：	SuperUser
    '機能：		スーパーユーザー処理
    '引数： 	OffOn     スーパーユーザー 切換
    '戻り値：	なし
    '*********************************************************************************
    Friend Sub SuperUser(ByVal OffOn As Boolean)
        ' The grid is shown in aqua in super user mode and in the normal window color otherwise.
        GridViewDevice.BackColor = Grob_debug.GetDebugColor(OffOn, Color.Aqua, SystemColors.Window)

        Select Case OffOn
            Case True

            Case False

        End Select
        StatusLbl.Visible = True


    End Sub

    Private Sub BtnSerialPort_Click(sender As System.Object, e As System.EventArgs) Handles BtnSerialPort.Click
        ' The port choice is made in a modal dialog, and then the saved PortSelect is read back to
        ' rebuild the port list and search again.
        Using frm As New CommSetting
            frm.ShowDialog()
        End Using
        PortSelect = My.Settings.MainPanel_PortSelect
        RefreshValidPorts()
        ExecuteUpdateDevice()
    End Sub
End Class
