' Edits one channel record held in the shared EEPROM_Byte buffer. On load, the form selects the
' grid's current row in the channel combo box and calls GetStr_CHMsg. That method decodes the
' bytes at the channel's address into the controls, and the form then sets ChannelEditFormLoader,
' which closing clears. Tone bytes pass through Get_CHEdit_CTC_DCS_Str and Set_CHEdit_CTC_DCS_Data
' as a frequency in tenths or a "D" octal code with an I/N suffix. ID codes are packed two digits
' per byte with a length byte. ChangeSignal enables controls for the chosen signalling type and
' rebuilds the call list.
Partial Public Class ChannelEditForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox编辑信道号 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox扫描添加 As System.Windows.Forms.CheckBox

    Private Sub ChannelEditForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ChannelEditFormLoader = False
    End Sub

    ''' <summary>
    ''' The combo index must be set before GetStr_CHMsg reads it, and the loader flag is raised only
    ''' after the controls are filled.
    ''' </summary>
    Public Sub ChannelEditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The grid row index is used directly as the channel index, so grid rows and combo items
        ' must stay in the same order.
        ComboBox编辑信道号.SelectedIndex = ChannelMsg.ChannelMsgDataGridView.CurrentCell.RowIndex     '显示所选行数据
        GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelEditFormLoader = True

    End Sub

    ''' <summary>
    ''' Refills the call combo box with str while keeping the previous selection if it still fits.
    ''' For example, index 20 falls back to 0 when a 17-entry list (UBound 16) replaces a 33-entry
    ''' one. A prior index of -1 is kept, leaving nothing selected.
    ''' </summary>
    Public Sub Get_ComboBoxCallList(ByVal str() As String)
        Dim CallIndex As Integer
        Dim i As Integer
        CallIndex = ComboBox呼叫.SelectedIndex  '当前选择位置
        If CallIndex > UBound(str) Then
            CallIndex = 0
        End If
        ComboBox呼叫.Items.Clear()
        For i = 0 To UBound(str) Step 1
            ComboBox呼叫.Items.Add(str(i).ToString)
        Next
        ComboBox呼叫.SelectedIndex = CallIndex
    End Sub
    Public Sub ChangeSignal(ByVal i As Integer, ByVal InitDefault As Boolean)
        ' Entry 0 of each list is the "no call" label, Chinese for "zh-CN" and "OFF" otherwise,
        ' followed by 1 to 16 or 1 to 32.
        Dim C1T16() As String = {"无", 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16}
        Dim S1T16() As String = {"OFF", 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16}
        Dim C1T32() As String = {"无", 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32}
        Dim S1T32() As String = {"OFF", 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24, 25, 26, 27, 28, 29, 30, 31, 32}

        ' Case 1 enables the ID code and PTT-ID with the 16-entry list. Case 2 enables the
        ' two-tone parameters and case 3 the five-tone parameters, each with the 32-entry list.
        ' Any other value, including 0, disables all of these controls.
        Select Case i
            Case 1
                Label15.Enabled = False
                Label16.Enabled = False
                Label17.Enabled = True
                Label18.Enabled = True
                ComboBox两音系统参数.Enabled = False
                ComboBox五音系统参数.Enabled = False
                ComboBox呼叫.Enabled = True
                TextBoxID代码.Enabled = True
                ComboBoxPTTID.Enabled = True
                If (Language = "zh-CN") Then
                    Get_ComboBoxCallList(C1T16)
                Else
                    Get_ComboBoxCallList(S1T16)
                End If

            Case 2
                Label15.Enabled = True
                Label16.Enabled = False
                Label17.Enabled = True
                Label18.Enabled = False
                ComboBox两音系统参数.Enabled = True
                ComboBox五音系统参数.Enabled = False
                ComboBox呼叫.Enabled = True
                TextBoxID代码.Enabled = False
                ComboBoxPTTID.Enabled = False
                If (Language = "zh-CN") Then
                    Get_ComboBoxCallList(C1T32)
                Else
                    Get_ComboBoxCallList(S1T32)
                End If

            Case 3
                Label15.Enabled = False
                Label16.Enabled = True
                Label17.Enabled = True
                Label18.Enabled = False
                ComboBox两音系统参数.Enabled = False
                ComboBox五音系统参数.Enabled = True
                ComboBox呼叫.Enabled = True
                TextBoxID代码.Enabled = False
                ComboBoxPTTID.Enabled = False
                If (Language = "zh-CN") Then
                    Get_ComboBoxCallList(C1T32)
                Else
                    Get_ComboBoxCallList(S1T32)
                End If

            Case Else
                Label15.Enabled = False
                Label16.Enabled = False
                Label17.Enabled = False
                Label18.Enabled = False
                ComboBox两音系统参数.Enabled = False
                ComboBox五音系统参数.Enabled = False
                ComboBox呼叫.Enabled = False
                TextBoxID代码.Enabled = False
                ComboBoxPTTID.Enabled = False

        End Select
        ' With InitDefault the signalling controls are reset to fixed defaults, and when i is 0,
        ' busy-lock index 3 is also turned back to 0. GetStr_CHMsg passes False so values loaded
        ' from the record survive.
        If InitDefault = True Then
            If (i = 0) Then
                If ComboBox繁忙信道锁定.SelectedIndex = 3 Then
                    ComboBox繁忙信道锁定.SelectedIndex = 0
                End If
            End If
            ComboBox两音系统参数.SelectedIndex = 1
            ComboBox五音系统参数.SelectedIndex = 0
            ComboBox呼叫.SelectedIndex = 0
            TextBoxID代码.Text = "000"
            ComboBoxPTTID.SelectedIndex = 0
        End If
    End Sub

    '####################### 信道数据转换

    Public Function Get_CHEdit_CTC_DCS_Str(ByVal Address As Integer)
        Dim ToneMode As Integer
        Dim ToneValue As Double
        Dim DCSvalueDec As Integer
        Dim DCSvaluestr As String
        ' The mode is the Bit4/Bit5 field of the first byte shifted down by 4. Mode 0 shows item 0
        ' of the decode list.
        ToneMode = (EEPROM_Byte(Address + 0) And (Bit4 Or Bit5)) >> 4  '突码模式
        If ToneMode = 0 Then
            DCSvaluestr = ComboBox亚音解码.Items(0)   '无
        Else
            ' The 12-bit value is the first byte's low nibble times 256 plus the second byte. For
            ' example, &H03 and &H75 give 885, shown as "88.5" when the mode is not 3.
            ToneValue = ((EEPROM_Byte(Address + 0) And &HF) * 256 + EEPROM_Byte(Address + 1))
            If (ToneMode = 3) Then
                DCSvalueDec = Oct(ToneValue And &H1FF)    '转8进制，控制9bit 
                If (EEPROM_Byte(Address + 0) And Bit7) <> 0 Then
                    DCSvaluestr = "D" & String.Format("{0:D3}", DCSvalueDec) & "I"
                Else
                    DCSvaluestr = "D" & String.Format("{0:D3}", DCSvalueDec) & "N"
                End If
            Else
                DCSvaluestr = String.Format("{0:###.0}", ToneValue / 10)       '保留1位小数     
            End If
        End If

        ' Values not already listed are added so that the caller's Text assignment matches an
        ' item. The encode list is checked only when the decode list lacked the value.
        If Not ComboBox亚音解码.Items.Contains(DCSvaluestr) Then
            ComboBox亚音解码.Items.Add(DCSvaluestr)
            If Not ComboBox亚音编码.Items.Contains(DCSvaluestr) Then
                ComboBox亚音编码.Items.Add(DCSvaluestr)
            End If
        End If
        Return (DCSvaluestr)

    End Function

    ' 设置信道 亚音数据
    Public Sub Set_CHEdit_CTC_DCS_Data(ByVal Address As Integer, ByVal ToneStr As String, ByVal ToneMode As Integer)
        Dim ToneValue As Double
        If Not ComboBox亚音解码.Items.Contains(ToneStr) Then
            ComboBox亚音解码.Items.Add(ToneStr)
            If Not ComboBox亚音编码.Items.Contains(ToneStr) Then
                ComboBox亚音编码.Items.Add(ToneStr)
            End If
        End If
        ' Only the mode field is replaced; the other bits of the first byte are kept.
        EEPROM_Byte(Address + 0) = (EEPROM_Byte(Address + 0) And (Not (Bit4 Or Bit5))) Or (ToneMode << 4) '突码模式
        If ToneMode = 0 Then '无
            ' Mode 0 clears the 12-bit value: the low nibble of the first byte and the whole
            ' second byte.
            EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) And &HF0
            EEPROM_Byte(Address + 1) = EEPROM_Byte(Address + 1) And &H0
        ElseIf ToneMode = 3 Then
            ' ToneStr is expected to look like "D023N". Characters 1 to 3 are read as octal
            ' through Hex("&O023"), giving "&H13", which is 19.
            ToneValue = ToneStr.Substring(1, 3)
            ToneValue = "&H" + Hex("&O" & ToneValue)    '转16进制格式  
            ' And binds tighter than Or, so the upper nibble is cleared before the value's top
            ' four bits are placed there.
            EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) And &HF0 Or ((ToneValue And &HF00) >> 8)
            EEPROM_Byte(Address + 1) = (ToneValue And &HFF)
            ' Character 4 of ToneStr sets Bit7 for "I" and clears it for anything else.
            If "I" = ToneStr.Substring(4, 1) Then
                EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) Or Bit7
            Else
                EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) And Not Bit7
            End If
        Else
            ' Text that cannot be parsed falls back to 67, which is stored as 670.
            Try
                ToneValue = CDbl(ToneStr) '转double 类型
            Catch ex As Exception
                ToneValue = 67
            End Try
            ' Frequencies are stored in tenths. For example, "88.5" becomes 885 (&H375), so the
            ' low nibble gets 3 and the second byte gets &H75.
            ToneValue *= 10
            EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) And &HF0 Or ((ToneValue And &HF00) >> 8)
            EEPROM_Byte(Address + 1) = (ToneValue And &HFF)
        End If
    End Sub

    '获取 呼号数据
    Public Function GetDTMFID_Text(ByVal address As Integer, ByVal Sum As Integer)
        Dim str As String = ""
        Dim Pair As String
        For i As Integer = 0 To 4 Step 1
            Pair = BitConverter.ToString(EEPROM_Byte, i + address, 1)
            Pair = Pair.Replace("E", "*")
            Pair = Pair.Replace("F", "#")
            str &= Pair
        Next
        Return (RTrim(str.Substring(0, Sum)))
    End Function

    ' 设置 呼号数据
    Public Sub GetDTMFID_Code(ByVal address As Integer, ByVal text As String)

        ' The typed length goes to the sixth byte and is later read back as GetDTMFID_Text's Sum.
        EEPROM_Byte(address + 5) = text.Length
        ' Padding to ten characters lets every pair of digits form one byte. For example, "12#"
        ' becomes "12F0000000", stored as &H12 &HF0 0 0 0.
        text = text.PadRight(10, "0")
        text = text.Replace("*", "E")
        text = text.Replace("#", "F")
        Dim Pair As String
        For i As Integer = 0 To 4 Step 1
            Pair = text.Substring(i * 2, 2)
            EEPROM_Byte(address + i) = CByte("&h" & Pair)
        Next
    End Sub

    'MSG

    Public Sub GetStr_CHMsg(ByVal i As Integer)
        Dim Bvalid As Boolean = False
        Dim Address As Integer
        Address = ChannelMsg.Get_CHAddress(i)   '16进制地址
        ' Channel indexes above 511 skip the save-list check. Either way, a record counts as valid
        ' only when its receive frequency formats to a non-empty string.
        If i > 511 Then '>511 的数组
            If "" <> ChannelMsg.Get_RxFreqStr(Address, EEPROM_Byte(Address + 15) And &HF, EEPROM_Byte(Address + 11) And (Bit0 Or Bit1)) Then  ' 有效频道数据
                Bvalid = True
            End If
        Else
            If ChannelMsg.CHStatus_Read(i, C_EEPROM_ADD_CH_SaveList) Then  '可用信道
                If "" <> ChannelMsg.Get_RxFreqStr(Address, EEPROM_Byte(Address + 15) And &HF, EEPROM_Byte(Address + 11) And (Bit0 Or Bit1)) Then  '  有效频道数据
                    Bvalid = True
                End If
            End If
        End If

        If Bvalid Then
            ' The receive frequency starts at offset 0 and the transmit frequency at offset 3.
            ' Both share the low nibble of byte 15 and take bits 0 to 1 of bytes 11 and 12.
            TextBoxRxFreq.Text = ChannelMsg.Get_RxFreqStr(Address + 0, EEPROM_Byte(Address + 15) And &HF, EEPROM_Byte(Address + 11) And (Bit0 Or Bit1)) '显示频率字符串
            TextBoxTxFreq.Text = ChannelMsg.Get_TxFreqStr(Address + 3, EEPROM_Byte(Address + 15) And &HF, EEPROM_Byte(Address + 12) And (Bit0 Or Bit1)) '显示频率字符串

            MDIParent1.SetControl_U8_Data(ComboBoxStep, Address + 6, AllBit, 0)
            MDIParent1.SetControl_U8_Data(ComboBox亚音解码类型, Address + 7, Bit4 Or Bit5, 4)
            ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(Address + 7)
            MDIParent1.SetControl_U8_Data(ComboBox亚音编码类型, Address + 9, Bit4 Or Bit5, 4)
            ComboBox亚音编码.Text = Get_CHEdit_CTC_DCS_Str(Address + 9)
            MDIParent1.SetControl_U8_Data(CheckBox尾音消除, Address + 9, Bit6, 0)
            MDIParent1.SetControl_U8_Data(CheckBox耳语, Address + 11, Bit7, 0)
            MDIParent1.SetControl_U8_Data(ComboBoxSP不静音, Address + 11, Bit4 Or Bit5, 4)
            MDIParent1.SetControl_U8_Data(ComboBox繁忙信道锁定, Address + 11, Bit2 Or Bit3, 2)

            MDIParent1.SetControl_U8_Data(CheckBoxPTTID暂停, Address + 12, Bit7, 0)
            MDIParent1.SetControl_U8_Data(ComboBox可选信令, Address + 12, Bit4 Or Bit5 Or Bit6, 4)
            ' Enabling everything first lets ChangeSignal disable what the loaded signalling type
            ' does not use.
            SetControl_Enable(True) '设置控件可选
            ChangeSignal(ComboBox可选信令.SelectedIndex, False) '根据信令设置控件
            MDIParent1.SetControl_U8_Data(CheckBox发射禁止, Address + 12, Bit2, 0)
            MDIParent1.SetControl_U8_Data(CheckBoxPTTID静音, Address + 13, Bit6, 0)
            MDIParent1.SetControl_U8_Data(ComboBox发射功率, Address + 13, Bit4 Or Bit5, 4)
            MDIParent1.SetControl_U8_Data(ComboBoxPTTID, Address + 13, Bit2 Or Bit3, 2)
            MDIParent1.SetControl_U8_Data(CheckBox倒频, Address + 14, Bit7, 0)
            MDIParent1.SetControl_U8_Data(CheckBox脱网, Address + 14, Bit6, 0)
            MDIParent1.SetControl_U8_Data(ComboBox带宽, Address + 14, Bit4 Or Bit5, 4)
            MDIParent1.SetControl_U8_Data(ComboBoxSFT, Address + 14, Bit2 Or Bit3, 2)

            ' These indexes are applied after ChangeSignal has rebuilt the call list, so a stored
            ' call index up to 32 can be selected.
            MDIParent1.SetControl_U8_Data(ComboBox两音系统参数, Address + 16, AllBit, 0)
            MDIParent1.SetControl_U8_Data(ComboBox五音系统参数, Address + 17, AllBit, 0)
            MDIParent1.SetControl_U8_Data(ComboBox呼叫, Address + 18, AllBit, 0)

            ' MaxLength is set before the ID text is loaded. The ID's digits sit at offsets 20 to
            ' 24 and its length at offset 25.
            SetControl_DTMF_ID_Sum()
            TextBoxID代码.Text = GetDTMFID_Text(Address + 20, EEPROM_Byte(Address + 25))
            ' Indexes above 511 have no name or scan-list entry, so the name box is cleared and
            ' locked.
            If i > 511 Then '不可用信道
                CheckBox扫描添加.Checked = False
                TextBox信道名称.Text = ""
                TextBox信道名称.Enabled = False
            Else
                TextBox信道名称.Enabled = True
                ' The channel name is six ASCII bytes at offset 26, with trailing spaces trimmed.
                TextBox信道名称.Text = RTrim(System.Text.Encoding.ASCII.GetString(EEPROM_Byte, Address + 26, 6)) '信道名称
                If ChannelMsg.CHStatus_Read(i, C_EEPROM_ADD_CH_ScanList) Then
                    CheckBox扫描添加.Checked = True
                Else
                    CheckBox扫描添加.Checked = False
                End If
            End If
        Else
            ' Invalid records clear the receive box and pass the empty text to CHEditMsg_Init
            ' before the controls are disabled.
            TextBoxRxFreq.Text = ""
            CHEditMsg_Init(TextBoxRxFreq.Text)
            SetControl_Enable(False) '设置控件不可选
        End If

    End Sub

    '设置 控件 呼号总和选项
    Public Sub SetControl_DTMF_ID_Sum()
        ' Bit6 of the global byte at &HF37 limits ID codes to 3 digits; otherwise up to 10 are
        ' allowed, matching the ten packed digits.
        If (EEPROM_Byte(&HF37) And Bit6) <> 0 Then
            TextBoxID代码.MaxLength = 3
        Else
            TextBoxID代码.MaxLength = 10
        End If
    End Sub

End Class
