Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComForm.GetSerialPortNames()    '获取计算机上所有可用的COM端口名
        ChangeCOM_Count = 0
        COM_SelectIndex = 0
        If ComForm.ComboBox1.Items.Count > 0 Then
            ComForm.ComboBox1.SelectedIndex = COM_SelectIndex   '默认选择第一个端口
            SerialPort1.PortName = ComForm.ComboBox1.Items(COM_SelectIndex)
        End If

        TypeMsgForm.ComboBox机型.SelectedIndex = 0

        Dim configfile As System.IO.StreamReader   '语言信息文件在工作目录config.zalridor
        Try
            configfile = System.IO.File.OpenText(Application.StartupPath & "\Config.zalridor")
            ' Only the first line is read. Any value other than "zh-CN" selects English, including
            ' an empty file, where ReadLine returns Nothing. A missing or unreadable file selects
            ' Chinese.
            Language = configfile.ReadLine
            configfile.Close()
        Catch ex As Exception
            Language = "zh-CN"
        End Try
        If Language = "zh-CN" Then
            中文ToolStripMenuItem.Checked = True
            英文ToolStripMenuItem.Checked = False

        Else
            中文ToolStripMenuItem.Checked = False
            英文ToolStripMenuItem.Checked = True

        End If
        changeLanguage(Language)
        EditMenuListTreeView.Nodes(0).Expand()

        '载入信道窗口
        ChannelMsg.MdiParent = Me
        ChannelMsg.Show()
        ChannelMsg.Focus()

        ShowNewForm(sender, e)

        Get_FreqRang()  '此函数须在设置窗口打开后，否则会出错

        ' Month and day are not zero padded.
        LastProgrammeTime = Now.Year & "-" & Now.Month & "-" & Now.Day  '记录上次编程的时间，不能放进设置那个窗口的函数，否则编程信息在选择第一个信道时未在前面两个窗口初始化的
        '并从文件中读取，这样会会新建文件，并把今日的日期问作为上次编程的时间，不合理
    End Sub

    Private Sub TreeViewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TreeViewToolStripMenuItem.Click
        Panel1.Visible = TreeViewToolStripMenuItem.Checked
    End Sub

    '如果选择下拉框由于添加数目已经前删除了，那么点击关闭，会出错，及时这样，把所有的GetControl_Data(ChannelMsg.Text_序号, CrT070UNLOCKA + (i * U32_STEP_CT070UNLOCK))一定要放在控件触发事件；or一定要放在关闭窗口之前执行；could执行时一定要判断控件的状态，或先写一个控件的控件; or不一定，在选择时，如果是允许，大不了会加一个在表格里有的，没影响；如果不允许，那么选择时的控件的状态应置空或0

    Private Sub EditMenuListTreeView_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles EditMenuListTreeView.NodeMouseClick
        Select Case e.Node.Name '，from Nodes collection

            Case "节点1"
                SafeLoadWindowByName(ChannelMsg)
            Case "节点2"
                SafeLoadWindowByName(TypeFuncMsgForm)
            Case "节点3"
                SafeLoadWindowByName(ScanFuncMsgForm)
            Case "节点4"
                SafeLoadWindowByName(BeepForm)
            Case "节点5"
                SafeLoadWindowByName(DtmfForm)
            Case "节点6"
                SafeLoadWindowByName(_2ToneForm)
            Case "节点7"
                SafeLoadWindowByName(_5ToneForm)
            Case "节点8"
                SafeLoadWindowByName(SOSMsgForm)
            Case "节点9"
                SafeLoadWindowByName(RadioMsgForm)
            Case "节点10"
                SafeLoadWindowByName(MsgForm)
            Case "节点11"
                SafeLoadWindowByName(RadioInfoForm)
            Case Else
        End Select

    End Sub
    Sub FormTreeViewHide()
        Dim M_UNIT_INFO_ADDR As Integer = 10

        ' Node names stay "节点N" in both languages, so EditMenuListTreeView_NodeMouseClick matches
        ' by Name whatever the display text.
        Dim TreeNodesChinese(,) As String = {{"ZALRIDOR-68D", "节点0"}, {"信道信息", "节点1"}, {"整机信息", "节点2"}, {"扫描信息", "节点3"}, {"提示音", "节点4"}, {"双音多频", "节点5"}, {"两音", "节点6"}, {"五音", "节点7"}, {"紧急报警信息", "节点8"}, {"收音机存储信道", "节点9"}, {"嵌入信息", "节点10"}, {"对讲机信息", "节点11"}}

        Dim TreeNodesEnglish(,) As String = {{"ZALRIDOR-68D", "节点0"}, {"Channel Information", "节点1"}, {"Optional Features", "节点2"}, {"Scan Information", "节点3"}, {"Alert Tone", "节点4"}, {"DTMF", "节点5"}, {"2-Tone", "节点6"}, {"5-Tone", "节点7"}, {"Emergency Information", "节点8"}, {"Receiver Only Memory", "节点9"}, {"Embedded Message", "节点10"}, {"Radio Information", "节点11"}}
        Dim i As Integer
        EditMenuListTreeView.Nodes.Clear()
        If Language = "zh-CN" Then
            EditMenuListTreeView.Nodes.Add(TreeNodesChinese(0, 0))
            EditMenuListTreeView.Nodes(0).Name = TreeNodesChinese(0, 1)
            EditMenuListTreeView.SelectedNode = EditMenuListTreeView.Nodes(0)
            For i = 1 To 11
                EditMenuListTreeView.SelectedNode.Nodes.Add(TreeNodesChinese(i, 0))
                EditMenuListTreeView.SelectedNode.Nodes(i - 1).Name = TreeNodesChinese(i, 1)
            Next
        Else
            EditMenuListTreeView.Nodes.Add(TreeNodesEnglish(0, 0))
            EditMenuListTreeView.Nodes(0).Name = TreeNodesEnglish(0, 1)
            EditMenuListTreeView.SelectedNode = EditMenuListTreeView.Nodes(0)
            For i = 1 To 11
                EditMenuListTreeView.SelectedNode.Nodes.Add(TreeNodesEnglish(i, 0))
                EditMenuListTreeView.SelectedNode.Nodes(i - 1).Name = TreeNodesEnglish(i, 1)
            Next
        End If
        ' Feature bits of the byte at address 10 are Bit5 for five-tone, Bit4 for two-tone and
        ' Bit0 for DTMF. The alert-tone node stays if Bit5 or Bit4 is set. A feature that is off
        ' also has its open window closed.
        If (EEPROM_Byte(M_UNIT_INFO_ADDR) And Bit5) Then
            五音FToolStripMenuItem.Visible = True
        Else
            ' Nodes are removed from the highest index down (6, 5, 4, 3), so each removal leaves
            ' the indexes of the nodes still to be removed unchanged. Reordering these blocks
            ' would remove the wrong nodes.
            EditMenuListTreeView.Nodes(0).Nodes(6).Remove()
            五音FToolStripMenuItem.Visible = False
            If JudgeIsFormLoaded(_5ToneForm) Then _5ToneForm.Close()

        End If
        If EEPROM_Byte(M_UNIT_INFO_ADDR) And Bit4 Then
            两音TToolStripMenuItem.Visible = True
        Else
            EditMenuListTreeView.Nodes(0).Nodes(5).Remove()
            两音TToolStripMenuItem.Visible = False
            If JudgeIsFormLoaded(_2ToneForm) Then _2ToneForm.Close()

        End If
        If EEPROM_Byte(M_UNIT_INFO_ADDR) And Bit0 Then
            双音多频DToolStripMenuItem.Visible = True
        Else
            EditMenuListTreeView.Nodes(0).Nodes(4).Remove()
            双音多频DToolStripMenuItem.Visible = False
            If JudgeIsFormLoaded(DtmfForm) Then DtmfForm.Close()

        End If
        If (EEPROM_Byte(M_UNIT_INFO_ADDR) And Bit5 Or EEPROM_Byte(M_UNIT_INFO_ADDR) And Bit4) Then '两音寻呼、单音报警信息
            提示音AToolStripMenuItem.Visible = True
        Else
            EditMenuListTreeView.Nodes(0).Nodes(3).Remove()
            提示音AToolStripMenuItem.Visible = False
            If JudgeIsFormLoaded(BeepForm) Then BeepForm.Close()

        End If
        EditMenuListTreeView.Nodes(0).Expand()
    End Sub
    Sub SafeLoadWindowByName(ByVal rFrm As Form)
        ' Windows are matched by Name, not by reference. A child that is already open is only
        ' focused, never shown a second time.
        For Each rfrmChild As Form In Me.MdiChildren
            If rfrmChild.Name = rFrm.Name Then
                rfrmChild.Focus()
                Return
            End If
        Next
        rFrm.MdiParent = Me
        rFrm.Show()
        rFrm.Focus()
    End Sub
    Function JudgeIsFormLoaded(ByVal rFrm As Form) As Boolean
        For Each rfrmChild As Form In Me.MdiChildren
            If rfrmChild.Name = rFrm.Name Then
                Return True
            End If
        Next

        Return False
    End Function

    Sub AllForm_LoadData(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If JudgeIsFormLoaded(BeepForm) Then BeepForm.BeepForm_Load(sender, e)
        If JudgeIsFormLoaded(_2ToneForm) Then _2ToneForm._2ToneForm_Load(sender, e)
        If JudgeIsFormLoaded(_5ToneForm) Then _5ToneForm._5ToneForm_Load(sender, e)
        If JudgeIsFormLoaded(DtmfForm) Then DtmfForm.DtmfForm_Load(sender, e)
        If JudgeIsFormLoaded(RadioMsgForm) Then RadioMsgForm.RadioMsgForm_Load(sender, e)
        If JudgeIsFormLoaded(ChannelMsg) Then ChannelMsg.ChannelMsg_Load(sender, e)
        If JudgeIsFormLoaded(ChannelEditForm) Then
            ' The edit window shows its channel from the loaded image; its handlers store nothing
            ' while the boxes are filled.
            ChannelEditFormLoader = False
            ChannelEditForm.GetStr_CHMsg(ChannelEditForm.ComboBox编辑信道号.SelectedIndex)
            ChannelEditFormLoader = True
        End If
        If JudgeIsFormLoaded(ScanFuncMsgForm) Then ScanFuncMsgForm.ScanFuncMsgForm_Load(sender, e)
        If JudgeIsFormLoaded(SOSMsgForm) Then SOSMsgForm.SOSMsgForm_Load(sender, e)
        If JudgeIsFormLoaded(TypeFuncMsgForm) Then TypeFuncMsgForm.TypeFuncMsgForm_Load(sender, e)
        If JudgeIsFormLoaded(MsgForm) Then MsgForm.MsgForm_Load(sender, e)
        If JudgeIsFormLoaded(RadioInfoForm) Then RadioInfoForm.RadioInfoForm_Load(sender, e)
    End Sub
    Sub AllForm_SaveData(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If JudgeIsFormLoaded(_2ToneForm) Then _2ToneForm._2ToneForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(_5ToneForm) Then _5ToneForm._5ToneForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(BeepForm) Then BeepForm.BeepForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(DtmfForm) Then DtmfForm.DtmfForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(RadioMsgForm) Then RadioMsgForm.RadioMsgForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(ChannelMsg) Then ChannelMsg.ChannelMsg_Deactivate(sender, e)
        If JudgeIsFormLoaded(ScanFuncMsgForm) Then ScanFuncMsgForm.ScanFuncMsgForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(SOSMsgForm) Then SOSMsgForm.SOSMsgForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(TypeFuncMsgForm) Then TypeFuncMsgForm.TypeFuncMsgForm_Deactivate(sender, e)
        If JudgeIsFormLoaded(MsgForm) Then MsgForm.MsgForm_Deactivate(sender, e)
    End Sub


    Sub SetControl_Text(ByVal object_x As Control, ByVal address As Integer)    'get值
        If TypeOf (object_x) Is ComboBox Then
            ' The stored number is shown only if its decimal text exactly matches an item.
            ' Otherwise item 0 is selected and the byte is left as it is.
            If CType(object_x, ComboBox).FindStringExact(EEPROM_Byte(address).ToString) <> -1 Then   '如果在组合框表里有找到这个字符串,FindStringExact 不分大小写，但精确匹配,不能加载空字符串
                CType(object_x, ComboBox).Text = EEPROM_Byte(address)
            Else
                CType(object_x, ComboBox).SelectedIndex = 0
            End If

        End If
    End Sub

    '还可以写成更加灵活的多参数方式, address address1 bit  address3........，对于address，address1 address2....其连续性可用循环控制；address address1 address2....在数组表内不连续的设计一张二维数组
    Sub GetControl_Data(ByVal object_x As Control, ByVal address As Integer)    'set值
        If TypeOf (object_x) Is ComboBox Then
            ' Item 0 and any text not in the list are both stored as 0, so item 0 stands for the
            ' value 0 whatever its text. Any other text is converted to the byte value.
            If CType(object_x, ComboBox).FindStringExact(CType(object_x, ComboBox).Text) = -1 Or CType(object_x, ComboBox).SelectedIndex = 0 Then
                EEPROM_Byte(address) = 0
            Else
                EEPROM_Byte(address) = CType(object_x, ComboBox).Text
            End If

        End If
    End Sub

    '有两套算法，但结果一样，都成立只是GetControl_U8_Data（写）和SetControl_U8_Data（读）的算法，就统一了直，判断控件的性质，只需判断一次
    Sub Judge_SetControl_U8_Data(ByVal object_x As Control, ByVal address As Integer, ByVal AndBit As Byte, ByVal Right_No As Integer)    'get值
        If TypeOf (object_x) Is ComboBox Then
            ' FindString matches a prefix, not the whole item. If no item starts with the stored
            ' byte's decimal text, the whole byte is zeroed before decoding, not just the AndBit
            ' field.
            If CType(object_x, ComboBox).FindString(EEPROM_Byte(address).ToString) = -1 Then  'FindString 不分大小写，但没有精确匹配   ,不能加载空字符串
                EEPROM_Byte(address) = 0    '此处如果添加了此功能，发现上一个通道添加了，那么下一个通道选择，不会清除上一个通道选择的操作，因为如CType(object_x, ComboBox).SelectedIndex=0是触发自动事件的，而CSR_CH1列表选择与此控件连着，却没有，仿
                '非常好  ,不过无所谓，就算CSR_CH1列表选择与此控件连着，那么如果直接选择了CSR_CH1列表项，因为此列表没有，那么不会清除，是合理的
            End If
            Call SetControl_U8_Data(object_x, address, AndBit, Right_No)  'Call 可有可无，谁拿这个函数做参数，就必须有call;
        End If
    End Sub

    Sub SetControl_U8_Data(ByVal object_x As Control, ByVal address As Integer, ByVal AndBit As Byte, ByVal Right_No As Integer)    'get值
        If TypeOf (object_x) Is ComboBox Then
            Try
                ' Example: byte &H25, AndBit &H30, Right_No 4 gives &H20 >> 4 = 2. The shift is
                ' taken modulo 8. An index past the last item throws and falls to the Catch, which
                ' selects item 0.
                CType(object_x, ComboBox).SelectedIndex = (EEPROM_Byte(address) And AndBit) >> (Right_No And 7)
            Catch ex As Exception
                MsgBox(CType(object_x, ComboBox).Name.ToString & " 溢出出错值: " & ((EEPROM_Byte(address) And AndBit) >> (Right_No And 7)).ToString)  '防止溢出
                CType(object_x, ComboBox).SelectedIndex = 0
            End Try


        End If
        If TypeOf (object_x) Is CheckBox Then
            Try
                ' For a CheckBox, Right_No is an invert flag, not a shift. When it is nonzero, the
                ' box is checked if any AndBit bit is clear; when it is zero, the box is checked
                ' if any AndBit bit is set.
                If Right_No Then CType(object_x, CheckBox).Checked = (CByte(Not (EEPROM_Byte(address) And AndBit)) And AndBit) Else CType(object_x, CheckBox).Checked = CBool((EEPROM_Byte(address) And AndBit))
            Catch ex As Exception
                MsgBox(CType(object_x, CheckBox).Name.ToString & " 溢出出错值: " & (CUInt(EEPROM_Byte(address)) And AndBit).ToString)  '防止溢出
                CType(object_x, CheckBox).Checked = 0
            End Try


        End If
    End Sub


    '也可以这样解决，或这样刚好可兼容，向上分配空间
    Sub GetControl_U8_Data(ByVal object_x As Control, ByVal address As Integer, ByVal AndBit As Byte, ByVal Right_No As Integer)    'set值
        If TypeOf (object_x) Is ComboBox Then
            ' Only the AndBit bits are cleared, so other fields sharing the byte survive.
            ' SelectedIndex << Right_No must fit inside AndBit, because it is ORed in without a
            ' mask.
            EEPROM_Byte(address) = EEPROM_Byte(address) And CByte(Not AndBit)
            EEPROM_Byte(address) = EEPROM_Byte(address) Or (CType(object_x, ComboBox).SelectedIndex << Right_No)

        End If
        If TypeOf (object_x) Is CheckBox Then
            If CType(object_x, CheckBox).Checked = True Then    '此处语句也能用CByte(CInt(CType(object_x, CheckBox).CheckState))   
                ' This mirrors SetControl_U8_Data: with Right_No nonzero, a checked box clears the
                ' AndBit bits and an unchecked box sets them.
                If Right_No Then EEPROM_Byte(address) = EEPROM_Byte(address) And CByte(Not AndBit) Else EEPROM_Byte(address) = EEPROM_Byte(address) Or AndBit
            Else
                If Right_No Then EEPROM_Byte(address) = EEPROM_Byte(address) Or AndBit Else EEPROM_Byte(address) = EEPROM_Byte(address) And CByte(Not AndBit)
            End If

        End If
    End Sub

    '两个字节，低位在前，高位在后
    Function Get_2ByteToU16_L_H(ByVal address As Integer)
        ' Low byte first: bytes 34 12 give &H1234 = 4660.
        Dim TempVal As Integer
        TempVal = EEPROM_Byte(address + 1) * 256
        TempVal += EEPROM_Byte(address + 0) * 1
        Return TempVal
    End Function
    ''' <summary>
    ''' This is the inverse of Get_2ByteToU16_L_H, with the low byte at address and the high byte at
    ''' address + 1.
    ''' </summary>
    Sub Set_U16To2Byte_L_H(ByVal value As Integer, ByVal address As Integer)
        EEPROM_Byte(address + 1) = (value And &HFF00) >> 8
        EEPROM_Byte(address + 0) = (value And &HFF)
    End Sub
    ''' <summary>
    ''' Little-endian: bytes 00 E1 F5 05 at address through address + 3 give &amp;H05F5E100 =
    ''' 100000000.
    ''' </summary>
    Function Get_4ByteToU32_L_H(ByVal address As Integer)
        Dim TempVal As Integer
        TempVal = EEPROM_Byte(address + 3) * 256 * 256 * 256
        TempVal += EEPROM_Byte(address + 2) * 256 * 256
        TempVal += EEPROM_Byte(address + 1) * 256
        TempVal += EEPROM_Byte(address + 0) * 1
        Return TempVal
    End Function
    Sub Set_U32To4Byte_L_H(ByVal value As Integer, ByVal address As Integer)
        EEPROM_Byte(address + 3) = (value And &HFF000000) >> 24
        EEPROM_Byte(address + 2) = (value And &HFF0000) >> 16
        EEPROM_Byte(address + 1) = (value And &HFF00) >> 8
        EEPROM_Byte(address + 0) = (value And &HFF)
    End Sub

    ''' <summary>
    ''' There are seven bands of 16 bytes from &amp;H300, with band i at &amp;H300 + 16 * i, so band
    ''' 6 ends at &amp;H36F. Each band holds four little-endian 32-bit values: the two Rx values,
    ''' then the two Tx values.
    ''' </summary>
    Sub Get_FreqRang()  '由射频段数据生成频段数组
        Dim CurrentAddress As Integer
        CurrentAddress = &H300 ''临时仅用HPG-56D测试用
        For i = 0 To 6 Step 1
            '不能用强制类型转换的方式写
            RxFreqRang(i, 0) = Get_4ByteToU32_L_H(CurrentAddress + 0 + (i * 16))
            RxFreqRang(i, 1) = Get_4ByteToU32_L_H(CurrentAddress + 4 + (i * 16))
            TxFreqRang(i, 0) = Get_4ByteToU32_L_H(CurrentAddress + 8 + (i * 16))
            TxFreqRang(i, 1) = Get_4ByteToU32_L_H(CurrentAddress + 12 + (i * 16))
        Next i

    End Sub

    ''' <summary>
    ''' This writes the same layout that Get_FreqRang reads.
    ''' </summary>
    Sub Set_FreqRang()  '由频段数组生成射频段数据
        Dim CurrentAddress As Integer
        CurrentAddress = &H300 ''临时仅用HPG-56D测试用
        For i = 0 To 6 Step 1
            '不能用强制类型转换的方式写
            Set_U32To4Byte_L_H(RxFreqRang(i, 0), CurrentAddress + 0 + (i * 16))
            Set_U32To4Byte_L_H(RxFreqRang(i, 1), CurrentAddress + 4 + (i * 16))
            Set_U32To4Byte_L_H(TxFreqRang(i, 0), CurrentAddress + 8 + (i * 16))
            Set_U32To4Byte_L_H(TxFreqRang(i, 1), CurrentAddress + 12 + (i * 16))
        Next i

    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        SaveAsToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub SaveToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripButton.Click
        SaveAsToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub 通信端口PToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 通信端口PToolStripMenuItem.Click

        ComForm.ShowDialog()


    End Sub

    '如果由于通道号的改变、设备参数的改变引起数组越界，在roTxtDataCheck的前面应该不管接收表里字节的长度，而应越短赋0；越长赋0xFF,(要特殊考虑0xff的解释？),其实也不用，根本不用，接收多少个表里就是多少个，根本不会越界，若有，请看此函数
    Function JudgeArrayDataIsSame(ByVal source() As Byte, ByVal input() As Byte) As Boolean
        ' input must be at least as long as source. Bytes of input beyond the length of source are
        ' not compared.
        For i = 0 To UBound(source) Step 1
            If source(i) <> input(i) Then Return False
        Next i
        Return True
    End Function
    '返回从setlen+1到TotalLen这些个CRC校验位校验的累加和对比25求补码
    Function Get_CRC_Data(ByVal UARTDATA() As Byte)
        Dim Local_SUM As Integer = 0
        ' The sum covers indexes 4 through 6 + length: the two address bytes, the length byte and
        ' the data bytes. So TotalByteLen is length + 2 and the loop runs length + 3 times.
        Dim TotalByteLen As UInteger = UARTDATA(6) + 3 - 1
        For i As UInteger = 0 To TotalByteLen Step 1
            Local_SUM += UARTDATA(4 + i)
            Local_SUM = Local_SUM And &HFF
        Next i
        ' The result equals (sum - 25) mod 256. For example, a byte sum of 48 gives temp (25 - 48)
        ' And 255 = 233, then (233 Xor 255) + 1 = 23, which is 48 - 25.
        Dim Temp_Local_SUM As Integer = (25 - (Local_SUM)) And &HFF '25，是一个定值，25去掉补码
        Local_SUM = (Temp_Local_SUM Xor &HFF) + 1   'CRC校验，补码
        Local_SUM = Local_SUM And &HFF
        Return (Local_SUM)
    End Function

    '发送要写的内容
    Sub Tx_WriteDataCOM_Frame()
        ' Frame layout: 02, 23, E6, F5, address high, address low, length, data, checksum, 03. A
        ' 16-byte block gives 7 + 16 + 2 = 25 bytes, with the checksum at index 23 and 03 at index
        ' 24.
        SendDataBuf(0) = &H2
        SendDataBuf(1) = &H23
        SendDataBuf(2) = &HE6   'CTL1
        SendDataBuf(3) = &HF5    'CTL2

        ' The EEPROM address is sent high byte first, unlike the low-byte-first values kept inside
        ' EEPROM_Byte.
        SendDataBuf(4) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) \ 256 'CTL3
        SendDataBuf(5) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) Mod 256 'CTL3
        SendDataBuf(6) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 1)
        For i As UInteger = 0 To SendDataBuf(6) - 1 Step 1
            SendDataBuf(7 + i) = EEPROM_Byte(Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) + i)
        Next i

        Dim iAddCount As Integer = 7 + SendDataBuf(6)
        ' The checksum must be computed after the data is copied in, because it reads bytes 4
        ' onward of this same buffer.
        SendDataBuf(iAddCount) = Get_CRC_Data(SendDataBuf)
        SendDataBuf(iAddCount + 1) = &H3 '&HX的形式只适用16进制
        ' ReceivedCount is set before the write, so it already holds 5 when the frame leaves the
        ' port.
        ReceivedCount = 5 ' 传送正确返回：STX(DLE) ADDR(控制器地址) CMD ETX(DLE) BCC 5 Byte
        SerialPort1.Write(SendDataBuf, 0, 7 + SendDataBuf(6) + 1 + 1)

    End Sub

End Class
