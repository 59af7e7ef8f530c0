' Loads the function-settings form from the in-memory EEPROM image and keeps the repeater option
' consistent with the selected work modes and channels. The load handler reads three blocks: the
' function block at C_EEPROM_ADD_TypeFunc, a second block at 0x0F60, and the channel-number block
' at 0x0F70. Most values go through MDIParent1.SetControl_U8_Data with a byte address, a bit mask
' and a bit number, so several controls can share one byte. Both channel selectors accept only
' channels that ChannelMsg.CHStatus_Read reports in the scan list, falling back first to the
' stored number and then to index 0. Every work-mode or channel change ends by rerunning the
' repeater handler, because its allowed values depend on both modes and on byte 15 of both
' selected channel records.
Partial Public Class TypeFuncMsgForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each SetControl_U8_Data call passes a mask of the bits the control owns and a number. For
    ''' multi-bit or single-bit combo boxes that number is the mask's lowest bit: Bit4 Or Bit5 goes
    ''' with 4, and Bit7 goes with 7. Check boxes always pass 0. Offsets 8, 11, 15, 19, 20 and 29
    ''' are split among several controls, so a new or changed mask must not overlap its neighbours
    ''' in the same byte.
    ''' </summary>
    Public Sub TypeFuncMsgForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Ticks the matching entry in the parent window's menu.
        MDIParent1.整机信息OToolStripMenuItem.Checked = True

        'FUN1段0地址读取          |  FUNCTION   |0x0F00|  16
        Dim EEPROM_Address As Integer = C_EEPROM_ADD_TypeFunc
        ''''  0x0F00 静噪等级_A  
        MDIParent1.SetControl_U8_Data(ComboBox静噪等级_A, EEPROM_Address + 0, publicva.AllBit, 0)
        ''''  0x0F01 静噪等级_B  
        MDIParent1.SetControl_U8_Data(ComboBox静噪等级_B, EEPROM_Address + 1, publicva.AllBit, 0)
        ''''  0x0F03 超时定时器TOT  
        MDIParent1.SetControl_U8_Data(ComboBox超时定时器TOT, EEPROM_Address + 3, publicva.AllBit, 0)
        ''''  0x0F04 TOT再键时间  
        MDIParent1.SetControl_U8_Data(ComboBoxTOT再键时间, EEPROM_Address + 4, publicva.AllBit, 0)
        ''''  0x0F05 TOT复位时间  
        MDIParent1.SetControl_U8_Data(ComboBoxTOT复位时间, EEPROM_Address + 5, publicva.AllBit, 0)
        ''''  0x0F06 TOT预警时间  
        MDIParent1.SetControl_U8_Data(ComboBoxTOT预警时间, EEPROM_Address + 6, publicva.AllBit, 0)
        ''''  0x0F07 噪声消除设置  
        MDIParent1.SetControl_U8_Data(ComboBox噪声消除设置, EEPROM_Address + 7, publicva.AllBit, 0)
        ''''  0x0F08 调谐旋钮启用  
        MDIParent1.SetControl_U8_Data(CheckBox调谐旋钮启用, EEPROM_Address + 8, publicva.Bit7, 0)
        ''''  0x0F08 气象告警  
        MDIParent1.SetControl_U8_Data(CheckBox气象告警, EEPROM_Address + 8, publicva.Bit6, 0)
        ''''  0x0F08 风扇控制  
        MDIParent1.SetControl_U8_Data(ComboBox风扇控制, EEPROM_Address + 8, publicva.Bit4 Or publicva.Bit5, 4)
        ''''  0x0F08 提示音  
        MDIParent1.SetControl_U8_Data(CheckBox提示音开关, EEPROM_Address + 8, publicva.Bit2, 0)
        ''''  0x0F08 尾音消除方式  
        MDIParent1.SetControl_U8_Data(ComboBox尾音消除方式, EEPROM_Address + 8, publicva.Bit0 Or publicva.Bit1, 0)
        ''''  0x0F0B VHF频段AIP  
        MDIParent1.SetControl_U8_Data(CheckBoxVHF频段AIP, EEPROM_Address + 11, publicva.Bit7, 0)
        ''''  0x0F0B UHF频段AIP  
        MDIParent1.SetControl_U8_Data(CheckBoxUHF频段AIP, EEPROM_Address + 11, publicva.Bit6, 0)
        ''''  0x0F0B 副频静音  
        MDIParent1.SetControl_U8_Data(CheckBox副频静音, EEPROM_Address + 11, publicva.Bit4, 0)
        ''''  0x0F0B 副频繁忙提示  
        MDIParent1.SetControl_U8_Data(CheckBox副频繁忙提示, EEPROM_Address + 11, publicva.Bit3, 0)
        ''''  0x0F0B PTT锁定  
        MDIParent1.SetControl_U8_Data(CheckBoxPTT锁定, EEPROM_Address + 11, publicva.Bit0, 0)
        ''''  0x0F0D AM步进  
        MDIParent1.SetControl_U8_Data(ComboBoxAM步进, EEPROM_Address + 13, publicva.AllBit, 0)
        ''''  0x0F0E 提示音音量  
        MDIParent1.SetControl_U8_Data(ComboBox提示音音量, EEPROM_Address + 14, publicva.AllBit, 0)
        ''''  0x0F0F 前面板键盘锁  
        MDIParent1.SetControl_U8_Data(ComboBox前面板键盘锁, EEPROM_Address + 15, publicva.Bit7, 7)
        ''''  0x0F0F 开机显示LOGO  
        MDIParent1.SetControl_U8_Data(ComboBox开机显示LOGO, EEPROM_Address + 15, publicva.Bit5, 5)
        ''''  0x0F0F 收音机开启  
        MDIParent1.SetControl_U8_Data(CheckBox收音机开启, EEPROM_Address + 15, publicva.Bit4, 0)
        ''''  0x0F0F 主频段模式  
        MDIParent1.SetControl_U8_Data(ComboBox主频段模式, EEPROM_Address + 15, publicva.Bit3, 3)
        ''''  0x0F0F 单频段模式  
        MDIParent1.SetControl_U8_Data(ComboBox单频段模式, EEPROM_Address + 15, publicva.Bit2, 2)
        ''''  0x0F0F 信道功能自动保存  
        MDIParent1.SetControl_U8_Data(CheckBox信道功能自动保存, EEPROM_Address + 15, publicva.Bit1, 0)
        ''''  0x0F0F FM发射使能  
        MDIParent1.SetControl_U8_Data(CheckBoxFM发射使能, EEPROM_Address + 15, publicva.Bit0, 0)
        ''''  0x0F10 航空频段频率步进  
        MDIParent1.SetControl_U8_Data(ComboBox航空频段频率步进, EEPROM_Address + 16, publicva.AllBit, 0)
        ''''  0x0F12 自动关机时间  
        MDIParent1.SetControl_U8_Data(ComboBox自动关机时间, EEPROM_Address + 18, publicva.AllBit, 0)
        ''''  0x0F13 对讲机工作模式_A  
        MDIParent1.SetControl_U8_Data(ComboBox对讲机工作模式_A, EEPROM_Address + 19, publicva.Bit6 Or publicva.Bit7, 6)
        ''''  0x0F13 对讲机工作模式_B  
        MDIParent1.SetControl_U8_Data(ComboBox对讲机工作模式_B, EEPROM_Address + 19, publicva.Bit2 Or publicva.Bit3, 2)
        ''''  0x0F13 导频频率设置  
        MDIParent1.SetControl_U8_Data(ComboBox导频频率设置, EEPROM_Address + 19, publicva.Bit0 Or publicva.Bit1, 0)
        ''''  0x0F14 喇叭选择  
        MDIParent1.SetControl_U8_Data(ComboBox喇叭选择, EEPROM_Address + 20, publicva.Bit4 Or publicva.Bit5, 4)
        ''''  0x0F14 自动中继差频  
        MDIParent1.SetControl_U8_Data(ComboBox自动中继差频, EEPROM_Address + 20, publicva.Bit2 Or publicva.Bit3, 2)
        ''''  0x0F14 中继功能  
        MDIParent1.SetControl_U8_Data(ComboBox中继功能, EEPROM_Address + 20, publicva.Bit0 Or publicva.Bit1, 0)
        ''''  0x0F15 PTT_ID暂停时间  
        MDIParent1.SetControl_U8_Data(ComboBoxPTT_ID暂停时间, EEPROM_Address + 21, publicva.AllBit, 0)
        ''''  0x0F16 静音保持时间  
        MDIParent1.SetControl_U8_Data(ComboBox静音保持时间, EEPROM_Address + 22, publicva.AllBit, 0)
        ''''  0x0F1D 麦克风键锁  
        MDIParent1.SetControl_U8_Data(CheckBox麦克风键锁, EEPROM_Address + 29, publicva.Bit7, 0)
        ''''  0x0F1D VFO频率联动功能  
        MDIParent1.SetControl_U8_Data(CheckBoxVFO频率联动功能, EEPROM_Address + 29, publicva.Bit6, 0)
        ''''  0x0F1D 静噪悬迟时间  
        MDIParent1.SetControl_U8_Data(ComboBox静噪悬迟时间, EEPROM_Address + 29, publicva.Bit3, 3)
        ''''  0x0F1D 拍频偏移  
        MDIParent1.SetControl_U8_Data(CheckBox拍频偏移, EEPROM_Address + 29, publicva.Bit0, 0)
        ''''  0x0F1E FM发射频率  
        Try
            ' The FM transmit frequency is a 16-bit value in tenths, stored high byte first at
            ' offsets 30 and 31. For example, bytes 0x03 and 0xE8 give 1000, which is shown as
            ' 100.0. A result outside the NumericUpDown range makes the Value setter throw, and
            ' the empty Catch then leaves the control's earlier value in place.
            NumericUpDownFM发射频率.Value = CDec((publicva.EEPROM_Byte(EEPROM_Address + 30) * 256 + publicva.EEPROM_Byte(EEPROM_Address + 31)) / 10)
        Catch ex As Exception

        End Try

        'FUN2段6地址读取          |  FUNCTION   |0x0F60|  9 
        EEPROM_Address = &HF60
        ''''  0x0F60 波段模式_A  
        MDIParent1.SetControl_U8_Data(ComboBox波段模式_A, EEPROM_Address + 0, publicva.AllBit, 0)
        ''''  0x0F61 波段模式_B  
        MDIParent1.SetControl_U8_Data(ComboBox波段模式_B, EEPROM_Address + 1, publicva.AllBit, 0)
        ''''  0x0F63 红色屏幕  
        MDIParent1.SetControl_U8_Data(ComboBox红色屏幕, EEPROM_Address + 3, publicva.AllBit, 0)
        ''''  0x0F64 蓝色屏幕  
        MDIParent1.SetControl_U8_Data(ComboBox蓝色屏幕, EEPROM_Address + 4, publicva.AllBit, 0)
        ''''  0x0F65 绿色屏幕  
        MDIParent1.SetControl_U8_Data(ComboBox绿色屏幕, EEPROM_Address + 5, publicva.AllBit, 0)
        ''''  0x0F66 背光灯开关  
        MDIParent1.SetControl_U8_Data(ComboBox背光灯开关, EEPROM_Address + 6, publicva.AllBit, 0)
        ''''  0x0F67 屏幕亮度  
        MDIParent1.SetControl_U8_Data(ComboBox屏幕亮度, EEPROM_Address + 7, publicva.AllBit, 0)
        ''''  0x0F68 LCD亮度  
        MDIParent1.SetControl_U8_Data(ComboBoxLCD亮度, EEPROM_Address + 8, publicva.AllBit, 0)

        'PASSSET段0地址读取          |  PASSSET   |  0x0F70|  6
        EEPROM_Address = &HF70

        ' 通道设置ChannelMsg初始化
        ''''  0x0F70 对讲机信道号_A  
        ComboBox对讲机信道号_A.SelectedIndex = EEPROM_Byte(EEPROM_Address + 1) * 256 + EEPROM_Byte(EEPROM_Address + 0)
        ' The channel number is stored low byte first at 0x0F70 and 0x0F71, the opposite order to
        ' the FM frequency: bytes 0x05 then 0x01 select index 261. The stored channel is then
        ' checked against the scan-list flags.
        Dim InScanList As Boolean = ChannelMsg.CHStatus_Read(ComboBox对讲机信道号_A.SelectedIndex, C_EEPROM_ADD_CH_ScanList)
        If InScanList = True Then
        Else
            ' A stored channel that is not in the scan list is replaced by index 0.
            ComboBox对讲机信道号_A.SelectedIndex = 0
        End If
        ''''  0x0F72 对讲机信道号_B  
        ComboBox对讲机信道号_B.SelectedIndex = EEPROM_Byte(EEPROM_Address + 3) * 256 + EEPROM_Byte(EEPROM_Address + 2)
        ' Side B follows the same rule, with its number at 0x0F72 (low) and 0x0F73 (high).
        InScanList = ChannelMsg.CHStatus_Read(ComboBox对讲机信道号_B.SelectedIndex, C_EEPROM_ADD_CH_ScanList)
        If InScanList = True Then
        Else
            ComboBox对讲机信道号_B.SelectedIndex = 0
        End If

        ''''  0x0F74 气象告警信道号_A  
        MDIParent1.SetControl_U8_Data(ComboBox气象告警信道号_A, EEPROM_Address + 4, publicva.AllBit, 0)
        ''''  0x0F75 气象告警信道号_B  
        MDIParent1.SetControl_U8_Data(ComboBox气象告警信道号_B, EEPROM_Address + 5, publicva.AllBit, 0)


    End Sub

    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Validates the repeater choice against both work modes and against the low nibble of byte 15
    ''' in both selected channel records. A rejected choice is first restored from the stored byte
    ''' and cleared to 0 only if the stored value is the one being rejected.
    ''' </summary>
    Private Sub ComboBox中继功能_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox中继功能.SelectionChangeCommitted
        ' Any repeater choice is kept only when both work modes are at index 1. Otherwise it is
        ' forced to 0 without looking at the channels.
        If ComboBox对讲机工作模式_A.SelectedIndex = 1 And ComboBox对讲机工作模式_B.SelectedIndex = 1 Then
            If ComboBox中继功能.SelectedIndex = 1 Then
                ' Option 1 is kept only when the two low nibbles match. For example, 0x23 and 0x43
                ' both give 3, so it is kept; 0x23 and 0x24 give 3 and 4, so it is rejected.
                If ((publicva.EEPROM_Byte(ChannelMsg.Get_CHAddress(ComboBox对讲机信道号_A.SelectedIndex) + 15) And &HF) <> (publicva.EEPROM_Byte(ChannelMsg.Get_CHAddress(ComboBox对讲机信道号_B.SelectedIndex) + 15) And &HF)) Then
                    ' Hard-coded 0x0F14 bits 0 and 1 are the same field the load handler reads at
                    ' offset 20. The user's choice is replaced by the stored value.
                    MDIParent1.SetControl_U8_Data(ComboBox中继功能, &HF14, publicva.Bit0 Or publicva.Bit1, 0)
                    ' Only a stored value that is also 1 gets cleared to 0.
                    If ComboBox中继功能.SelectedIndex = 1 Then
                        ComboBox中继功能.SelectedIndex = 0
                    End If
                End If
            Else
                ' For any other choice, including 0, equal nibbles trigger the same reload. A
                ' stored value of 2 is then cleared to 0, so option 2 survives only when the
                ' nibbles differ. A user's 0 can become a stored 1 here.
                If ((publicva.EEPROM_Byte(ChannelMsg.Get_CHAddress(ComboBox对讲机信道号_A.SelectedIndex) + 15) And &HF) = (publicva.EEPROM_Byte(ChannelMsg.Get_CHAddress(ComboBox对讲机信道号_B.SelectedIndex) + 15) And &HF)) Then
                    MDIParent1.SetControl_U8_Data(ComboBox中继功能, &HF14, publicva.Bit0 Or publicva.Bit1, 0)
                    If ComboBox中继功能.SelectedIndex = 2 Then
                        ComboBox中继功能.SelectedIndex = 0
                    End If
                End If
            End If
        Else
            ' Covers every case where either work mode is not at index 1.
            ComboBox中继功能.SelectedIndex = 0
        End If
    End Sub

    Private Sub ComboBox对讲机工作模式_A_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox对讲机工作模式_A.SelectionChangeCommitted
        ' A work-mode change can invalidate the current repeater choice, so the repeater check is
        ' rerun.
        ComboBox中继功能_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub ComboBox对讲机信道号_A_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox对讲机信道号_A.SelectionChangeCommitted
        ' A newly picked channel outside the scan list is refused. The selector falls back to the
        ' number stored at 0x0F70/0x0F71, not to the previous selection.
        Dim InScanList As Boolean = ChannelMsg.CHStatus_Read(ComboBox对讲机信道号_A.SelectedIndex, C_EEPROM_ADD_CH_ScanList)
        If InScanList = True Then
        Else
            Dim EEPROM_Address As Integer = &HF70
            ''''  0x0F70 保存信道号_A  
            ComboBox对讲机信道号_A.SelectedIndex = EEPROM_Byte(EEPROM_Address + 1) * 256 + EEPROM_Byte(EEPROM_Address + 0)
            ' The stored channel is rechecked, and index 0 is used if it is not in the scan list
            ' either.
            InScanList = ChannelMsg.CHStatus_Read(ComboBox对讲机信道号_A.SelectedIndex, C_EEPROM_ADD_CH_ScanList)
            If InScanList = True Then
            Else
                ComboBox对讲机信道号_A.SelectedIndex = 0
            End If
        End If
        ' Runs after any fallback, so the repeater check reads byte 15 of the channel actually
        ' left selected.
        ComboBox中继功能_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub ComboBox对讲机工作模式_B_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox对讲机工作模式_B.SelectionChangeCommitted
        ' Mirrors side A: a mode change on side B can also invalidate the repeater choice.
        ComboBox中继功能_SelectionChangeCommitted(sender, e)
    End Sub

    Private Sub ComboBox对讲机信道号_B_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox对讲机信道号_B.SelectionChangeCommitted
        ' Same refusal rule as side A, with the fallback read from 0x0F72 (low byte) and 0x0F73
        ' (high byte).
        Dim InScanList As Boolean = ChannelMsg.CHStatus_Read(ComboBox对讲机信道号_B.SelectedIndex, C_EEPROM_ADD_CH_ScanList)
        If InScanList = True Then
        Else
            Dim EEPROM_Address As Integer = &HF70
            ''''  0x0F72 保存信道号_B  
            ComboBox对讲机信道号_B.SelectedIndex = EEPROM_Byte(EEPROM_Address + 3) * 256 + EEPROM_Byte(EEPROM_Address + 2)
            ' The fallback channel is rechecked, and index 0 is the last resort.
            InScanList = ChannelMsg.CHStatus_Read(ComboBox对讲机信道号_B.SelectedIndex, C_EEPROM_ADD_CH_ScanList)
            If InScanList = True Then
            Else
                ComboBox对讲机信道号_B.SelectedIndex = 0
            End If
        End If
        ' Revalidates the repeater choice against the channel finally selected on side B.
        ComboBox中继功能_SelectionChangeCommitted(sender, e)
    End Sub
End Class
