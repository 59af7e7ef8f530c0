' Copies the channel editor's controls into the EEPROM_Byte image of one 32-byte channel record
' and filters keyboard input for the frequency and tone boxes. Most change handlers call
' SetData_EditCHMsg and then ChannelMsg.GetStr_CHMsg, so a write to the record is followed by the
' controls being refreshed from it. SetData_EditCHMsg stores the record only while both frequency
' boxes hold text; otherwise it zeroes the record and removes the channel from the present and
' scan lists. The shared ChannelEditFormLoader flag is cleared while another channel is loaded, so
' ComboBox亚音编码_SelectedValueChanged does not write half-loaded controls.
Imports System.Text

Partial Public Class ChannelEditForm
    Inherits System.Windows.Forms.Form

    '设置编辑信道的信息
    Public Sub SetData_EditCHMsg(ByVal i As Integer)
        ' flag becomes True only when both the receive and transmit boxes are non-empty; if either
        ' is empty, the Else branch clears the channel instead of storing it.
        Dim flag As Boolean = False
        Dim Address As Integer = ChannelMsg.Get_CHAddress(i)
        If Not TextBoxRxFreq.Text = "" Then
            If Not "" = TextBoxTxFreq.Text Then
                flag = True
            End If
        End If
        If flag Then
            ' The frequency range id and both step flags are derived from the numeric value of the
            ' box text, so the text must already parse as a number here.
            EEPROM_Byte(Address + 15) = ChannelMsg.Get_FreqRangID(CDbl(TextBoxRxFreq.Text))        '设置 频段设置
            ' Only bits 0 and 1 of byte +11 are cleared before the receive step flag is ORed in.
            ' The remaining bits of +11 (7, 4-5 and 2-3) are filled further down from other
            ' controls, so this step must not disturb them.
            EEPROM_Byte(Address + 11) = (EEPROM_Byte(Address + 11) And (Not (Bit0 Or Bit1))) _
                                   Or ChannelMsg.Get_FreqStepFlag(CDbl(TextBoxRxFreq.Text))      '设置频率步进标志
            ' The receive frequency starts at +0 and the transmit frequency at +3. Both are
            ' written after their step flags.
            ChannelMsg.Set_FreqData(Address + 0, TextBoxRxFreq.Text)           '设置 接收频率
            ' Byte +12 uses the same layout: bits 0-1 hold the transmit step flag, and bits 7, 4-6
            ' and 2 are set later from the PTT ID, signalling and transmit-inhibit controls.
            EEPROM_Byte(Address + 12) = (EEPROM_Byte(Address + 12) And (Not (Bit0 Or Bit1))) _
                                 Or ChannelMsg.Get_FreqStepFlag(CDbl(TextBoxTxFreq.Text))      '设置频率步进标志
            ChannelMsg.Set_FreqData(Address + 3, TextBoxTxFreq.Text)           '设置 发射频率

            ' In each GetControl_U8_Data call, the last two arguments are a bit mask and a shift
            ' equal to the mask's lowest bit. For example, Bit4 Or Bit5 pairs with 4, and AllBit
            ' pairs with 0 to fill the whole byte.
            MDIParent1.GetControl_U8_Data(ComboBoxStep, Address + 6, AllBit, 0)                              '设置频率步进
            MDIParent1.GetControl_U8_Data(ComboBox亚音解码类型, Address + 7, Bit4 Or Bit5, 4)                '设置亚音解码类型
            ' The decode type goes into bits 4-5 of +7 first. Set_CHEdit_CTC_DCS_Data then
            ' receives the selected type index along with the typed tone text for the same
            ' address.
            Set_CHEdit_CTC_DCS_Data(Address + 7, ComboBox亚音解码.Text, ComboBox亚音解码类型.SelectedIndex)  '设置亚音解码数据

            ' The encode side repeats the decode pattern at byte +9, and the CheckBox尾音消除 bit is
            ' placed in bit 6 of that same byte.
            MDIParent1.GetControl_U8_Data(ComboBox亚音编码类型, Address + 9, Bit4 Or Bit5, 4)               '设置亚音编码类型
            Set_CHEdit_CTC_DCS_Data(Address + 9, ComboBox亚音编码.Text, ComboBox亚音编码类型.SelectedIndex)      '设置亚音编码数据
            MDIParent1.GetControl_U8_Data(CheckBox尾音消除, Address + 9, Bit6, 0)                              '设置尾音消除

            MDIParent1.GetControl_U8_Data(CheckBox耳语, Address + 11, Bit7, 0)                                '设置耳语
            MDIParent1.GetControl_U8_Data(ComboBoxSP不静音, Address + 11, Bit4 Or Bit5, 4)                '设置SP 不静音 
            MDIParent1.GetControl_U8_Data(ComboBox繁忙信道锁定, Address + 11, Bit2 Or Bit3, 2)               '设置繁忙信道锁定

            MDIParent1.GetControl_U8_Data(CheckBoxPTTID暂停, Address + 12, Bit7, 0)                       '设置PTTID暂停
            MDIParent1.GetControl_U8_Data(ComboBox可选信令, Address + 12, Bit4 Or Bit5 Or Bit6, 4)         '可选信令
            MDIParent1.GetControl_U8_Data(CheckBox发射禁止, Address + 12, Bit2, 0)                                               '发射禁止

            MDIParent1.GetControl_U8_Data(CheckBoxPTTID静音, Address + 13, Bit6, 0)                       '设置PTTID 静音
            MDIParent1.GetControl_U8_Data(ComboBox发射功率, Address + 13, Bit4 Or Bit5, 4)                '设置发射功率
            MDIParent1.GetControl_U8_Data(ComboBoxPTTID, Address + 13, Bit2 Or Bit3, 2)                   '设置PTTID 模式

            MDIParent1.GetControl_U8_Data(CheckBox倒频, Address + 14, Bit7, 0)                            '设置倒频
            MDIParent1.GetControl_U8_Data(CheckBox脱网, Address + 14, Bit6, 0)                            '设置脱网
            MDIParent1.GetControl_U8_Data(ComboBox带宽, Address + 14, Bit4 Or Bit5, 4)                        '设置带宽选择
            MDIParent1.GetControl_U8_Data(ComboBoxSFT, Address + 14, Bit2 Or Bit3, 2)               '设置25k 12.5kHz SFT选择

            MDIParent1.GetControl_U8_Data(ComboBox两音系统参数, Address + 16, AllBit, 0)          '设置双音系统参数
            MDIParent1.GetControl_U8_Data(ComboBox五音系统参数, Address + 17, AllBit, 0)          '设置五音系统参数
            MDIParent1.GetControl_U8_Data(ComboBox呼叫, Address + 18, AllBit, 0)                  '设置呼叫     

            ' The DTMF ID code is written from +20. The channel name that follows starts at +26.
            GetDTMFID_Code(Address + 20, TextBoxID代码.Text)                                     '设置DTMF/DTMF-ANI 编码
            ' PadRight(6) guarantees six characters so GetBytes never runs past a short name;
            ' longer names keep only their first six characters. ASCII encoding turns any other
            ' character into "?". The name fills bytes Address+26 to Address+31, the end of the 32-byte
            ' record.
            Encoding.ASCII.GetBytes(TextBox信道名称.Text.PadRight(6), 0, 6, EEPROM_Byte, Address + 26)   '设置 通道标签(通道名称

            ' Only the scan list follows CheckBox扫描添加. Channel indices above 511 skip every
            ' status-list write, although their record bytes are still written.
            If CheckBox扫描添加.Checked Then
                If i > 511 Then
                Else
                    ChannelMsg.CHStatusList_Write(i, "添加", C_EEPROM_ADD_CH_ScanList)           '设置 后扫描 信道状态列表
                End If
            Else
                If i > 511 Then
                Else
                    ChannelMsg.CHStatusList_Write(i, "删除", C_EEPROM_ADD_CH_ScanList)           '设置 后扫描 信道状态列表
                End If
            End If
            ' Every channel with both frequencies is added to the present list whatever the scan box
            ' says; the scan list follows the scan box.
            If i > 511 Then
            Else
                ChannelMsg.CHStatusList_Write(i, "添加", C_EEPROM_ADD_CH_SaveList)           '设置 后扫描 信道状态列表
            End If
        Else
            ' With a frequency missing, all 32 record bytes are zeroed and the channel is deleted
            ' from both the present list and the scan list.
            Dim j As Integer
            For j = 0 To 31
                EEPROM_Byte(Address + j) = 0
            Next
            If i > 511 Then
            Else
                ChannelMsg.CHStatusList_Write(i, "删除", C_EEPROM_ADD_CH_SaveList)           '设置 后扫描 信道状态列表
                ChannelMsg.CHStatusList_Write(i, "删除", C_EEPROM_ADD_CH_ScanList)           '设置 后扫描 信道状态列表
            End If
        End If
    End Sub

    '信道编辑初始化
    Public Sub CHEditMsg_Init(ByVal str As String)
        ' Resets every editing control to its default and puts str into the transmit box; the
        ' receive box is left untouched. Passing "" leaves the transmit box empty, so the next
        ' SetData_EditCHMsg call zeroes the record.
        Me.TextBoxTxFreq.Text = str
        Me.ComboBoxSFT.SelectedIndex = 0        '设置 见附表
        Me.ComboBoxStep.SelectedIndex = 6       '设置 20.0 KHz
        Me.ComboBox带宽.SelectedIndex = 0       '设置 25 kHz
        Me.ComboBox亚音解码类型.SelectedIndex = 0             '亚音解码类型
        Me.ComboBox亚音解码.SelectedIndex = 0
        Me.ComboBox亚音编码类型.SelectedIndex = 0             '亚音编码类型
        Me.ComboBox亚音编码.SelectedIndex = 0

        Me.ComboBox可选信令.SelectedIndex = 0                 '可选信令
        Me.ComboBoxSP不静音.SelectedIndex = 0                  '设置 关
        Me.ComboBox繁忙信道锁定.SelectedIndex = 0             '设置 关
        Me.ComboBox发射功率.SelectedIndex = 0                 '设置 高功率
        Me.ComboBoxPTTID.SelectedIndex = 0                    '设置 BOT
        ' Six dashes exactly fill the six-byte name field written by SetData_EditCHMsg.
        Me.TextBox信道名称.Text = "------"                       '输入 通道标签(通道名称
        Me.CheckBox尾音消除.Checked = True                       '设置 模拟
        Me.CheckBox耳语.Checked = False                        '设置 关
        Me.CheckBoxPTTID暂停.Checked = False                       '设置 关
        Me.CheckBox发射禁止.Checked = False

        Me.CheckBoxPTTID静音.Checked = False                      '设置 关
        Me.CheckBox倒频.Checked = False                          '设置 关
        Me.CheckBox脱网.Checked = False

        Me.CheckBox扫描添加.Checked = True
        Me.ComboBox两音系统参数.SelectedIndex = 1             '设置 1/不间断
        Me.ComboBox五音系统参数.SelectedIndex = 0             '设置 定时器
        Me.ComboBox呼叫.SelectedIndex = 0                     '设置 DTMF 输入 ("#")
        Me.TextBoxID代码.Text = "000"

    End Sub
    '设置相关控件失能
    Public Sub SetControl_Enable(ByVal i As Boolean)
        ' Switches every editing control except TextBoxRxFreq and the channel selector. The
        ' receive box therefore stays usable while the rest is disabled, so a cleared channel can
        ' be started again from it.
        Me.ComboBoxSFT.Enabled = i
        Me.TextBoxTxFreq.Enabled = i
        Me.ComboBoxStep.Enabled = i
        Me.ComboBox带宽.Enabled = i
        Me.ComboBox亚音解码类型.Enabled = i
        Me.ComboBox亚音解码.Enabled = i
        Me.ComboBox亚音编码类型.Enabled = i
        Me.ComboBox亚音编码.Enabled = i
        Me.ComboBox可选信令.Enabled = i
        Me.ComboBoxSP不静音.Enabled = i
        Me.ComboBox繁忙信道锁定.Enabled = i
        Me.ComboBox发射功率.Enabled = i
        Me.ComboBoxPTTID.Enabled = i
        Me.TextBox信道名称.Enabled = i
        Me.CheckBox尾音消除.Enabled = i
        Me.CheckBox耳语.Enabled = i
        Me.CheckBoxPTTID暂停.Enabled = i
        Me.CheckBox发射禁止.Enabled = i
        Me.CheckBoxPTTID静音.Enabled = i
        Me.CheckBox倒频.Enabled = i
        Me.CheckBox脱网.Enabled = i
        Me.CheckBox扫描添加.Enabled = i
        Me.ComboBox两音系统参数.Enabled = i
        Me.ComboBox五音系统参数.Enabled = i
        Me.ComboBox呼叫.Enabled = i
        Me.TextBoxID代码.Enabled = i
    End Sub
    Private Sub ComboBox编辑信道号_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox编辑信道号.SelectedIndexChanged
        ' Selecting another channel reloads the shown values for that channel; the change
        ' handlers must not store the half-loaded controls into it meanwhile.
        ChannelEditFormLoader = False
        GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelEditFormLoader = True

    End Sub

    ''' <summary>
    ''' Accepts digits, backspace (Chr(8)) and a dot only while the text has none yet. Enter
    ''' (Chr(13)) runs the lost-focus handler directly, so the value is committed without leaving
    ''' the box. All other keys are swallowed.
    ''' </summary>
    Private Sub TextBoxRxFreq_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxRxFreq.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            If e.KeyChar = "." Then
                If Me.TextBoxRxFreq.Text.Contains(".") Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = Chr(13) Then
            TextBoxRxFreq_LostFocus(sender, e)
            e.Handled = True
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Same filter as the receive box, with Enter committing through TextBoxTxFreq_LostFocus.
    ''' </summary>
    Private Sub TextBoxtxFreq_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxTxFreq.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            If e.KeyChar = "." Then
                If Me.TextBoxTxFreq.Text.Contains(".") Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = Chr(13) Then
            TextBoxTxFreq_LostFocus(sender, e)
            e.Handled = True
        Else
            e.Handled = True
        End If

    End Sub
    Private Sub TextBoxRxFreq_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxRxFreq.LostFocus
        Dim FreqText As String
        If Not TextBoxRxFreq.Text = "" Then

            ' An empty result from JudgeInputRxFreq is treated as rejected input: the channel is
            ' cleared and the controls are disabled.
            FreqText = ChannelMsg.JudgeInputRxFreq(Me.TextBoxRxFreq.Text, False)
            Me.TextBoxRxFreq.Text = FreqText
            ' An empty transmit box means a new channel is being started. A valid receive
            ' frequency loads the defaults, with transmit text "5.00000" when the frequency is
            ' above 300 and "0.60000" otherwise. For example, 446.00000 gives "5.00000" and
            ' 150.00000 gives "0.60000".
            If "" = TextBoxTxFreq.Text Then
                If FreqText = "" Then
                    Me.TextBoxRxFreq.Text = ""
                    CHEditMsg_Init(Me.TextBoxRxFreq.Text)
                    SetControl_Enable(False)
                Else
                    If CDbl(FreqText) > 300 Then
                        CHEditMsg_Init("5.00000")
                    Else
                        CHEditMsg_Init("0.60000")
                    End If
                    SetControl_Enable(True)
                    ' After the defaults are loaded, ChangeSignal is applied for the signalling
                    ' index that CHEditMsg_Init has just reset to 0.
                    ChangeSignal(ComboBox可选信令.SelectedIndex, False)
                End If
            Else
                ' When a transmit frequency already exists, a valid receive entry keeps all other
                ' settings; only a rejected entry clears the channel.
                If FreqText = "" Then
                    Me.TextBoxRxFreq.Text = ""
                    CHEditMsg_Init(Me.TextBoxRxFreq.Text)
                    SetControl_Enable(False)
                End If
            End If
        Else
            Me.TextBoxRxFreq.Text = ""
            CHEditMsg_Init(Me.TextBoxRxFreq.Text)
            SetControl_Enable(False)
        End If
        ' The record is written on every path. After a clear, CHEditMsg_Init("") has emptied the
        ' transmit box, so this call zeroes the record and removes the channel from the lists.
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
        ' The scan form is refreshed only if it is loaded. The load handlers of the other two
        ' forms are re-run unconditionally so they pick up the changed channel.
        If MDIParent1.JudgeIsFormLoaded(ScanFuncMsgForm) = True Then
            ScanFuncMsgForm.SetControl_PRICHList()
        End If
        TypeFuncMsgForm.TypeFuncMsgForm_Load(sender, e)
        SOSMsgForm.SOSMsgForm_Load(sender, e)

    End Sub
    Private Sub TextBoxTxFreq_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTxFreq.LostFocus

        ' JudgeInputTxFreq also receives the receive text. If the transmit text it returns is
        ' empty, the write below zeroes the record, because SetData_EditCHMsg needs both boxes
        ' filled.
        Me.TextBoxTxFreq.Text = ChannelMsg.JudgeInputTxFreq(TextBoxRxFreq.Text, Me.TextBoxTxFreq.Text, False)

        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub
    Private Sub ComboBoxSFT_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSFT.SelectionChangeCommitted
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)

    End Sub
    Private Sub ComboBoxStep_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxStep.SelectionChangeCommitted
        ' The step change is written without a following GetStr_CHMsg, so the shown controls are
        ' not reloaded here.
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBox带宽_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox带宽.SelectionChangeCommitted
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Allows digits, backspace, one dot and the letters D, N and I; lowercase d, n and i are
    ''' turned into capitals by replacing KeyChar. Enter moves focus to the type box, which raises
    ''' this box's Validating event.
    ''' </summary>
    Private Sub ComboBox亚音编码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音编码.KeyPress
        If e.KeyChar = "D" Or Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "N" Or e.KeyChar = "I" Or e.KeyChar = "."c _
         Or e.KeyChar = "d" Or e.KeyChar = "n" Or e.KeyChar = "i" Then
            If e.KeyChar = "d" Or e.KeyChar = "n" Or e.KeyChar = "i" Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            If e.KeyChar = "." Then
                If Me.ComboBox亚音编码.Text.Contains(".") Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = Chr(13) Then
            ComboBox亚音编码类型.Focus()
            e.Handled = True
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub ComboBox亚音编码_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox亚音编码.Validating
        Dim s As String
        Dim ToneValue As Double
        s = ComboBox亚音编码.Text
        ' Text starting with "D" is checked as a coded tone. Any other text is parsed as a number.
        ' Neither path sets e.Cancel, so focus can always leave the box.
        If s.Length > 0 AndAlso s.ToString.Substring(0, 1) = "D" Then
            ' A "D" code must be "D", three octal digits, then "N" or "I". Anything else is
            ' replaced by the tone stored at byte +9 of the channel, and validation is not cancelled.
            If s.ToString.Length <> 5 Then
                ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + 9)
                Exit Sub
            Else
                ' And binds tighter than Or, so the text is rejected when the fifth character is
                ' neither "N" nor "I", or when characters two to four are not all 0-7. For
                ' example, "D023N" passes, while "D028N" fails the octal pattern and is replaced
                ' by the stored tone.
                If s.ToString.Substring(4, 1) <> "N" And s.ToString.Substring(4, 1) <> "I" Or Not s.Substring(1, 3) Like "[0-7][0-7][0-7]" Then
                    ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + 9)
                    Exit Sub
                Else
                    ComboBox亚音编码.Text = s
                    ' Calling the change handler directly stores the accepted text through the
                    ' same type checks and write path that a list selection uses.
                    ComboBox亚音编码_SelectedValueChanged(sender, e)
                End If
            End If
        Else
            ' Text that CDbl cannot convert is replaced by the tone text rebuilt from byte +9 of
            ' the current channel.
            Try
                ToneValue = CDbl(s)
            Catch ex As Exception
                ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + 9)
                Exit Sub
            End Try
            ' Only values from 63 to 254.1 are kept. "{0:###.0}" always shows one decimal, so 88.5
            ' becomes "88.5" and 100 becomes "100.0".
            If ToneValue > 254.1 Or ToneValue < 63 Then
                ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + 9)
                Exit Sub
            Else
                s = String.Format("{0:###.0}", ToneValue)
                ComboBox亚音编码.Text = s
                ComboBox亚音编码_SelectedValueChanged(sender, e)
            End If
        End If
    End Sub

    Private Sub ComboBox亚音编码_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox亚音编码.SelectedValueChanged
        ' The handler does nothing while ChannelEditFormLoader is False, which is the case during
        ' a channel reload from ComboBox编辑信道号.
        If ChannelEditFormLoader = True Then
            ' The text must match the encode type. Type 0 forces item 0. Types 1 and 2 need
            ' numeric text, and type 3 needs a leading "D". Any mismatch is replaced by the tone
            ' rebuilt from byte +9, and then the record is written and the controls reloaded.
            Select Case Me.ComboBox亚音编码类型.SelectedIndex
                Case 0
                    ComboBox亚音编码.SelectedIndex = 0
                Case 1
                    If IsNumeric(ComboBox亚音编码.Text) = False Then
                        ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + 9)
                    End If
                Case 2
                    If IsNumeric(ComboBox亚音编码.Text) = False Then
                        ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + 9)
                    End If
                Case 3
                    If "D" <> ComboBox亚音编码.Text.ToString.Substring(0, 1) Then
                        ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + 9)
                    End If
            End Select
            SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
            ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
        End If
    End Sub

    Private Sub ComboBox亚音编码类型_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox亚音编码类型.SelectionChangeCommitted
        ' For type indices 0 and 1, when CheckBox倒频 is checked, a ComboBox繁忙信道锁定 selection of 2 is
        ' reset to 0.
        If Me.ComboBox亚音编码类型.SelectedIndex < 2 Then
            If CheckBox倒频.Checked = True Then
                If ComboBox繁忙信道锁定.SelectedIndex = 2 Then
                    ComboBox繁忙信道锁定.SelectedIndex = 0
                End If
            End If

        End If
        ' Each type selects its own starting list item: 0 for type 0, 9 for types 1 and 2, and 52
        ' for type 3. These are set before the record is written.
        Select Case Me.ComboBox亚音编码类型.SelectedIndex
            Case 0
                ComboBox亚音编码.SelectedIndex = 0
            Case 1
                ComboBox亚音编码.SelectedIndex = 9
            Case 2
                ComboBox亚音编码.SelectedIndex = 9
            Case 3
                ComboBox亚音编码.SelectedIndex = 52
        End Select

        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    ''' <summary>
    ''' Same key filter as the encode box. Here Enter moves focus to ComboBox亚音解码类型 instead.
    ''' </summary>
    Private Sub ComboBox亚音解码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音解码.KeyPress
        If e.KeyChar = "D" Or Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "N" Or e.KeyChar = "I" Or e.KeyChar = "."c _
         Or e.KeyChar = "d" Or e.KeyChar = "n" Or e.KeyChar = "i" Then
            If e.KeyChar = "d" Or e.KeyChar = "n" Or e.KeyChar = "i" Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            If e.KeyChar = "." Then
                If Me.ComboBox亚音解码.Text.Contains(".") Then
                    e.Handled = True
                Else
                    e.Handled = False
                End If
            Else
                e.Handled = False
            End If
        ElseIf e.KeyChar = Chr(13) Then
            ComboBox亚音解码类型.Focus()
            e.Handled = True
        Else
            e.Handled = True
        End If
    End Sub
End Class
