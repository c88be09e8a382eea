Imports System.Windows.Forms
Imports SmartGenHEM.Common

''' <summary>
''' The main window and MDI container: the model's tree on the left, its pages on the right, the
''' link settings and the commands above, the progress of a read or write below.
''' </summary>
Public Class Frm_Main
    Inherits Form

    ' Model name, assembly of the part that holds it, model class.
    Private Shared ReadOnly Models(,) As String = {
        {"HEM4100", "HEM4100", "HEM4100.HEM4100"},
        {"HEM4000", "HEM4100", "HEM4100.HEM4100"},
        {"HEM4300RCU", "HEM4300RCU", "HEM4300RCU.HEM4300RCU"}}

    ''' <summary>
    ''' The model created by SelectModel. It is Nothing until one is chosen, and the handlers that
    ''' use it check for that first.
    ''' </summary>
    Private Model As Common
    ''' <summary>
    ''' Set while Main_Cycle runs, so a tick that arrives meanwhile returns at once.
    ''' </summary>
    Private Busy As Boolean

    Private ReadOnly MenuMain As New MenuStrip
    Private ReadOnly MnuFile As New ToolStripMenuItem
    Private ReadOnly MnuOpen As New ToolStripMenuItem
    Private ReadOnly MnuSave As New ToolStripMenuItem
    Private ReadOnly MnuExit As New ToolStripMenuItem
    Private ReadOnly MnuModel As New ToolStripMenuItem
    Private ReadOnly MnuController As New ToolStripMenuItem
    Private ReadOnly MnuRead As New ToolStripMenuItem
    Private ReadOnly MnuWrite As New ToolStripMenuItem
    Private ReadOnly MnuPicture As New ToolStripMenuItem
    Private ReadOnly MnuPicturePIC As New ToolStripMenuItem
    Private ReadOnly MnuLanguage As New ToolStripMenuItem
    Private ReadOnly MnuChinese As New ToolStripMenuItem("中文")
    Private ReadOnly MnuTW As New ToolStripMenuItem("繁體中文")
    Private ReadOnly MnuEnglish As New ToolStripMenuItem("English")

    Private ReadOnly PnlLink As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 32, .WrapContents = False}
    Private ReadOnly LblPort As New Label With {.AutoSize = True, .Margin = New Padding(3, 8, 0, 0)}
    Friend ReadOnly TxtPort As New ComboBox With {.Width = 170}
    Private ReadOnly LblBaud As New Label With {.AutoSize = True, .Margin = New Padding(3, 8, 0, 0)}
    Friend ReadOnly CmbBaud As New ComboBox With {.Width = 80, .DropDownStyle = ComboBoxStyle.DropDownList}
    Private ReadOnly LblStop As New Label With {.AutoSize = True, .Margin = New Padding(3, 8, 0, 0)}
    Friend ReadOnly CmbStop As New ComboBox With {.Width = 50, .DropDownStyle = ComboBoxStyle.DropDownList}
    Friend ReadOnly ChkUSB As New CheckBox With {.Text = "USB", .AutoSize = True, .Margin = New Padding(6, 6, 0, 0)}
    Friend ReadOnly BtnLink As New Button With {.AutoSize = True}
    Private ReadOnly Tree As New TreeView With {.Dock = DockStyle.Left, .Width = 230, .HideSelection = False}
    Private ReadOnly Lbl_Top As New Label With {.Dock = DockStyle.Top, .Height = 24, .TextAlign = Drawing.ContentAlignment.MiddleLeft, .Font = New Drawing.Font(Font.FontFamily, 11, Drawing.FontStyle.Bold)}
    Private ReadOnly PnlStatus As New Panel With {.Dock = DockStyle.Bottom, .Height = 28}
    Public ReadOnly LblStatus As New Label With {.AutoSize = True, .Location = New Drawing.Point(6, 7)}
    Private ReadOnly Bar As New ProgressBar With {.Width = 300, .Dock = DockStyle.Right, .Visible = False}
    Private ReadOnly Btn_Cancel As New Button With {.Width = 90, .Dock = DockStyle.Right, .Visible = False}
    ''' <summary>
    ''' Drives Main_Cycle every 50 ms while the link is open. OpenLink starts it and CloseLink stops
    ''' it.
    ''' </summary>
    Private ReadOnly Timer1 As New Timer With {.Interval = 50}

    Public Sub New()
        Text = "SmartGenHEM  V" & Application.ProductVersion
        IsMdiContainer = True
        Size = New Drawing.Size(1200, 800)
        For Each Baud As Integer In {2400, 4800, 9600, 19200, 38400, 57600, 115200}
            CmbBaud.Items.Add(Baud)
        Next
        CmbBaud.SelectedItem = 9600
        CmbStop.Items.AddRange({"1", "2"})
        CmbStop.SelectedIndex = 0
        TxtPort.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        ' Lists the ports found on the machine. When there are none, COM1 is typed in as a
        ' starting value.
        TxtPort.Text = If(TxtPort.Items.Count > 0, TxtPort.Items(0), "COM1")
        PnlLink.Controls.AddRange(New Control() {LblPort, TxtPort, LblBaud, CmbBaud, LblStop, CmbStop, ChkUSB, BtnLink})
        PnlStatus.Controls.AddRange(New Control() {LblStatus, Bar, Btn_Cancel})
        For i As Integer = 0 To Models.GetLength(0) - 1
            ' Each model's menu item has the model name as its text. Model_Click passes that text
            ' to SelectModel, so item texts must match the table's first column.
            MnuModel.DropDownItems.Add(Models(i, 0), Nothing, AddressOf Model_Click)
        Next
        MnuFile.DropDownItems.AddRange({MnuOpen, MnuSave, New ToolStripSeparator, MnuExit})
        MnuController.DropDownItems.AddRange({MnuRead, MnuWrite, New ToolStripSeparator, MnuPicture, MnuPicturePIC})
        MnuLanguage.DropDownItems.AddRange({MnuChinese, MnuTW, MnuEnglish})
        MenuMain.Items.AddRange({MnuFile, MnuModel, MnuController, MnuLanguage})
        ' Docked controls take their room first; the pages fill what is left.
        Controls.AddRange(New Control() {Lbl_Top, Tree, PnlStatus, PnlLink, MenuMain})
        MainMenuStrip = MenuMain

        AddHandler MnuOpen.Click, AddressOf MnuOpen_Click
        AddHandler MnuSave.Click, AddressOf MnuSave_Click
        AddHandler MnuExit.Click, Sub() Close()
        ' Read and Write only set a flag on ComCmd once Ready passes; nothing is sent from here.
        AddHandler MnuRead.Click, Sub() If Ready() Then ComCmd.RConfig = True
        AddHandler MnuWrite.Click, Sub() If Ready() Then ComCmd.WConfig = True
        AddHandler MnuPicture.Click, AddressOf MnuPicture_Click
        AddHandler MnuPicturePIC.Click, AddressOf MnuPicture_Click
        AddHandler MnuChinese.Click, Sub() SetLanguage(_Language.Chinese)
        AddHandler MnuTW.Click, Sub() SetLanguage(_Language.TW)
        AddHandler MnuEnglish.Click, Sub() SetLanguage(_Language.English)
        AddHandler BtnLink.Click, AddressOf BtnLink_Click
        ' Cancel only sets CancelFlag.
        AddHandler Btn_Cancel.Click, Sub() CancelFlag = True
        AddHandler Tree.AfterSelect, AddressOf Tree_AfterSelect
        AddHandler Timer1.Tick, AddressOf Timer1_Tick
        ' A page opens maximized; under Mono a maximized child that also sizes itself to its
        ' contents lays itself out again and again and never paints, so the child keeps its size.
        AddHandler MdiChildActivate, Sub() If ActiveMdiChild IsNot Nothing Then ActiveMdiChild.AutoSize = False

        ' Publishes the window, its top label, progress bar and cancel button through Common's
        ' shared fields for use outside this class.
        Common.frmMain = Me
        Frm_MDI = Me
        TopLable = Lbl_Top
        Common.ProgressBar = Bar
        BtnCancel = Btn_Cancel
        ' Gives the menus and link controls their texts in the current language.
        Linguister()
    End Sub

    ''' <summary>Creates the model class from its part's assembly; says so when the part is not built.</summary>
    Public Function SelectModel(ByVal Name As String) As Boolean
        ' Only the row whose first column equals Name is used. An unknown name falls through and
        ' returns False, leaving the status unchanged.
        For i As Integer = 0 To Models.GetLength(0) - 1
            If Models(i, 0) <> Name Then Continue For
            Try
                ' Loading the part's assembly by name, and asking for the class with throwOnError
                ' True, turns a missing part or class into an exception that is caught below.
                Dim T As Type = Reflection.Assembly.Load(Models(i, 1)).GetType(Models(i, 2), True)
                If fr IsNot Nothing Then fr.Close()
                fr = Nothing
                ' The model name goes to the constructor. HEM4000 and HEM4100 share one assembly
                ' and class, but each instance gets its own name.
                Model = CType(Activator.CreateInstance(T, Name), Common)
                Text = ModName & "  V" & Application.ProductVersion
                LblStatus.Text = ""
                Model.LoadTree(Tree)
                Return True
            Catch ex As Exception
                ' On failure Model keeps the previous model. The status line gives the model name
                ' and the innermost exception's message.
                LblStatus.Text = Say("型号 ", "型號 ", "Model ") & Name & Say(" 所在的部分未构建", " 所在的部分未構建", ": its part is not built") & " (" & ex.GetBaseException.Message & ")"
                Return False
            End Try
        Next
        Return False
    End Function

    Private Sub Model_Click(ByVal sender As Object, ByVal e As EventArgs)
        SelectModel(CType(sender, ToolStripItem).Text)
    End Sub

    Private Sub Tree_AfterSelect(ByVal sender As Object, ByVal e As TreeViewEventArgs)
        If Model IsNot Nothing Then Model.TreeViewEvents(e)
    End Sub

    ''' <summary>
    ''' Checks that a model is chosen and then that the link is open. The first one missing is
    ''' reported in the status line.
    ''' </summary>
    Private Function Ready() As Boolean
        If Model Is Nothing Then
            LblStatus.Text = Say("请先选择型号", "請先選擇型號", "Choose a model first")
            Return False
        End If
        If Not ComCmd.isOpen Then
            LblStatus.Text = Say("请先打开串口", "請先打開串口", "Open the link first")
            Return False
        End If
        Return True
    End Function

    Private Sub BtnLink_Click(ByVal sender As Object, ByVal e As EventArgs)
        If ComCmd.isOpen Then
            CloseLink()
        Else
            OpenLink()
        End If
    End Sub

    Public Sub OpenLink()
        _BaudRate = CInt(CmbBaud.SelectedItem)
        ' Index 1 is the "2" item added in the constructor; any other index means one stop bit.
        _StopBits = If(CmbStop.SelectedIndex = 1, IO.Ports.StopBits.Two, IO.Ports.StopBits.One)
        ' With USB checked, no serial port is opened and isOpen is still set.
        USB_Com = ChkUSB.Checked
        Try
            If Not USB_Com Then
                COM.PortName = TxtPort.Text
                COM.BaudRate = _BaudRate
                COM.StopBits = _StopBits
                ' If COM.Open throws, isOpen is not set and the timer does not start. The
                ' exception's message shows in the status line instead.
                COM.Open()
            End If
            ComCmd.isOpen = True
            Com_Err = False
            LblStatus.Text = ""
            Timer1.Start()
        Catch ex As Exception
            LblStatus.Text = ex.Message
        End Try
        ' Runs in both outcomes, so the link button offers Close only when the link has opened.
        Linguister()
    End Sub

    Public Sub CloseLink()
        ' The timer stops first, so no cycle starts against a closed port.
        Timer1.Stop()
        ComCmd.isOpen = False
        If COM.IsOpen Then COM.Close()
        ' Com_Err stays True while the link is closed, and OpenLink clears it.
        Com_Err = True
        Linguister()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' The cycle waits for replies with DoEvents, so a tick may come while the last one runs.
        If Busy Or Model Is Nothing Then Exit Sub
        Busy = True
        Try
            Model.Main_Cycle()
        Catch ex As Exception
            ' An exception from the cycle shows in the status line without stopping the timer.
            ' Finally clears Busy so the next tick runs.
            LblStatus.Text = ex.Message
        Finally
            Busy = False
        End Try
    End Sub

    Private Sub MnuOpen_Click(ByVal sender As Object, ByVal e As EventArgs)
        ' Without a model, Ready is called only for its message.
        If Model Is Nothing Then Ready() : Exit Sub
        Using Dlg As New OpenFileDialog With {.Filter = "HGM (*.hgm)|*.hgm"}
            If Dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            If Model.LoadFile(Dlg.FileName) Then
                ' After a successful load, the model's tree is loaded again.
                Model.LoadTree(Tree)
                LblStatus.Text = Dlg.FileName
            Else
                MessageBox.Show(Say("文件打开失败", "文件打開失敗", "The file could not be opened"), ModName)
            End If
        End Using
    End Sub

    Private Sub MnuSave_Click(ByVal sender As Object, ByVal e As EventArgs)
        If Model Is Nothing Then Ready() : Exit Sub
        Using Dlg As New SaveFileDialog With {.Filter = "HGM (*.hgm)|*.hgm", .DefaultExt = "hgm"}
            If Dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            If Model.SaveFile(Dlg.FileName) Then
                LblStatus.Text = Dlg.FileName
            Else
                MessageBox.Show(Say("文件保存失败", "文件保存失敗", "The file could not be saved"), ModName)
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Both picture items share this handler; the sender picks the table and the flag.
    ''' </summary>
    Private Sub MnuPicture_Click(ByVal sender As Object, ByVal e As EventArgs)
        Using Dlg As New OpenFileDialog With {.Filter = "Image (*.bmp;*.png;*.jpg)|*.bmp;*.png;*.jpg"}
            If Dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' The bitmap is disposed once its pixels are copied into the table.
            Using Img As New Drawing.Bitmap(Dlg.FileName)
                If sender Is MnuPicture Then
                    LoadPicture(Img, PicData4300)
                    ComCmd.WritePicture = True
                Else
                    LoadPicture(Img, PicData4300PIC)
                    ComCmd.WritePicturePIC = True
                End If
            End Using
            LblStatus.Text = Say("图片将随下次写配置发送", "圖片將隨下次寫配置發送", "The picture is sent with the next write")
        End Using
    End Sub

    ''' <summary>Scales the image to the table's size and stores each pixel as RGB565.</summary>
    Public Shared Sub LoadPicture(ByVal Img As Drawing.Image, ByVal Pic(,) As UInt16)
        ' Rows are the table's first dimension and columns its second. The image is stretched to
        ' Cols by Rows, so its aspect ratio is not kept.
        Dim Rows As Integer = Pic.GetLength(0), Cols As Integer = Pic.GetLength(1)
        Using Scaled As New Drawing.Bitmap(Img, Cols, Rows)
            For r As Integer = 0 To Rows - 1
                For c As Integer = 0 To Cols - 1
                    Dim p As Drawing.Color = Scaled.GetPixel(c, r)
                    ' Each channel keeps its top bits (5 for red and blue, 6 for green), and alpha
                    ' is dropped. For example, (255, 128, 64) gives 0xF800 Or 0x0400 Or 0x0008 =
                    ' 0xFC08.
                    Pic(r, c) = CUShort(((CInt(p.R) >> 3) << 11) Or ((CInt(p.G) >> 2) << 5) Or (CInt(p.B) >> 3))
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Menus are relabelled at once. With a model chosen, fr is closed as in SelectModel and the
    ''' tree is loaded again under the new Language.
    ''' </summary>
    Public Sub SetLanguage(ByVal Lan As _Language)
        Language = Lan
        Linguister()
        If Model IsNot Nothing Then
            If fr IsNot Nothing Then fr.Close()
            fr = Nothing
            Model.LoadTree(Tree)
        End If
    End Sub

    ''' <summary>
    ''' Each text goes to GetLanString as a one-item table at index 0, with the English text also as
    ''' the last argument.
    ''' </summary>
    Private Shared Function Say(ByVal C As String, ByVal TW As String, ByVal E As String) As String
        Return GetLanString(0, {C}, {TW}, {E}, E)
    End Function

    Private Sub Linguister()
        MnuFile.Text = Say("文件", "文件", "File")
        MnuOpen.Text = Say("打开配置文件...", "打開配置文件...", "Open configuration file...")
        MnuSave.Text = Say("保存配置文件...", "保存配置文件...", "Save configuration file...")
        MnuExit.Text = Say("退出", "退出", "Exit")
        MnuModel.Text = Say("型号", "型號", "Model")
        MnuController.Text = Say("控制器", "控制器", "Controller")
        MnuRead.Text = Say("读取配置", "讀取配置", "Read configuration")
        MnuWrite.Text = Say("写入配置", "寫入配置", "Write configuration")
        MnuPicture.Text = Say("开机画面...", "開機畫面...", "Start-up picture...")
        MnuPicturePIC.Text = Say("第二画面...", "第二畫面...", "Second picture...")
        MnuLanguage.Text = Say("语言", "語言", "Language")
        LblPort.Text = Say("串口", "串口", "Port")
        LblBaud.Text = Say("波特率", "波特率", "Baud")
        LblStop.Text = Say("停止位", "停止位", "Stop bits")
        ' This text depends on ComCmd.isOpen, which is why OpenLink and CloseLink run Linguister
        ' again.
        BtnLink.Text = If(ComCmd.isOpen, Say("关闭串口", "關閉串口", "Close link"), Say("打开串口", "打開串口", "Open link"))
        Btn_Cancel.Text = Say("取消", "取消", "Cancel")
    End Sub

    Protected Overrides Sub OnFormClosed(ByVal e As FormClosedEventArgs)
        ' Stops the timer and closes the port before the window goes.
        CloseLink()
        MyBase.OnFormClosed(e)
    End Sub

End Class
