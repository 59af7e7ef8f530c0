' Maps the radio's function and display settings between this form's controls and the EEPROM_Byte
' image. When the form is deactivated, each control is paired with a byte address and bit mask and
' handed to MDIParent1.GetControl_U8_Data. The FM transmit frequency and the two channel numbers
' are written straight into EEPROM_Byte as two-byte values. Three address blocks are used: one
' relative to C_EEPROM_ADD_TypeFunc, and two fixed ones at &HF60 and &HF70. Closing the form
' clears the matching check mark in the parent's menu.
Partial Public Class TypeFuncMsgForm
    Inherits System.Windows.Forms.Form

    Public Sub TypeFuncMsgForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Dim s As Integer
        s = C_EEPROM_ADD_TypeFunc
        ' Addresses here are offsets from C_EEPROM_ADD_TypeFunc, and AllBit hands over the whole
        ' byte for one control.
        MDIParent1.GetControl_U8_Data(ComboBox静噪等级_A, s + &H0, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox静噪等级_B, s + &H1, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox超时定时器TOT, s + &H3, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBoxTOT再键时间, s + &H4, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBoxTOT复位时间, s + &H5, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBoxTOT预警时间, s + &H6, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox噪声消除设置, s + &H7, AllBit, 0)
        ' The byte at offset 8 is shared by five controls, each with its own mask. In two-bit
        ' combo boxes the last argument is the mask's lowest bit number, for example Bit4 Or Bit5
        ' with 4, while check boxes pass 0.
        MDIParent1.GetControl_U8_Data(CheckBox调谐旋钮启用, s + &H8, Bit7, 0)
        MDIParent1.GetControl_U8_Data(CheckBox气象告警, s + &H8, Bit6, 0)
        MDIParent1.GetControl_U8_Data(ComboBox风扇控制, s + &H8, Bit4 Or Bit5, 4)
        MDIParent1.GetControl_U8_Data(CheckBox提示音开关, s + &H8, Bit2, 0)
        MDIParent1.GetControl_U8_Data(ComboBox尾音消除方式, s + &H8, Bit0 Or Bit1, 0)

        MDIParent1.GetControl_U8_Data(CheckBoxVHF频段AIP, s + &HB, Bit7, 0)
        MDIParent1.GetControl_U8_Data(CheckBoxUHF频段AIP, s + &HB, Bit6, 0)
        MDIParent1.GetControl_U8_Data(CheckBox副频静音, s + &HB, Bit4, 0)
        MDIParent1.GetControl_U8_Data(CheckBox副频繁忙提示, s + &HB, Bit3, 0)
        MDIParent1.GetControl_U8_Data(CheckBoxPTT锁定, s + &HB, Bit0, 0)

        MDIParent1.GetControl_U8_Data(ComboBoxAM步进, s + &HD, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox提示音音量, s + &HE, AllBit, 0)
        ' Single-bit combo boxes follow the same rule, so Bit7 is paired with 7 and Bit5 with 5.
        MDIParent1.GetControl_U8_Data(ComboBox前面板键盘锁, s + &HF, Bit7, 7)
        MDIParent1.GetControl_U8_Data(ComboBox开机显示LOGO, s + &HF, Bit5, 5)
        MDIParent1.GetControl_U8_Data(CheckBox收音机开启, s + &HF, Bit4, 0)
        MDIParent1.GetControl_U8_Data(ComboBox主频段模式, s + &HF, Bit3, 3)
        MDIParent1.GetControl_U8_Data(ComboBox单频段模式, s + &HF, Bit2, 2)
        MDIParent1.GetControl_U8_Data(CheckBox信道功能自动保存, s + &HF, Bit1, 0)
        MDIParent1.GetControl_U8_Data(CheckBoxFM发射使能, s + &HF, Bit0, 0)

        MDIParent1.GetControl_U8_Data(ComboBox航空频段频率步进, s + &H10, AllBit, 0)

        MDIParent1.GetControl_U8_Data(ComboBox自动关机时间, s + &H12, AllBit, 0)
        ' Offset &H13 packs three two-bit fields into bits 6-7, 2-3 and 0-1, and no call here
        ' passes bits 4-5.
        MDIParent1.GetControl_U8_Data(ComboBox对讲机工作模式_A, s + &H13, Bit6 Or Bit7, 6)
        MDIParent1.GetControl_U8_Data(ComboBox对讲机工作模式_B, s + &H13, Bit2 Or Bit3, 2)
        MDIParent1.GetControl_U8_Data(ComboBox导频频率设置, s + &H13, Bit0 Or Bit1, 0)

        MDIParent1.GetControl_U8_Data(ComboBox喇叭选择, s + &H14, Bit4 Or Bit5, 4)
        MDIParent1.GetControl_U8_Data(ComboBox自动中继差频, s + &H14, Bit2 Or Bit3, 2)
        MDIParent1.GetControl_U8_Data(ComboBox中继功能, s + &H14, Bit0 Or Bit1, 0)

        MDIParent1.GetControl_U8_Data(ComboBoxPTT_ID暂停时间, s + &H15, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox静音保持时间, s + &H16, AllBit, 0)
        MDIParent1.GetControl_U8_Data(CheckBox麦克风键锁, s + &H1D, Bit7, 0)
        MDIParent1.GetControl_U8_Data(CheckBoxVFO频率联动功能, s + &H1D, Bit6, 0)
        MDIParent1.GetControl_U8_Data(ComboBox静噪悬迟时间, s + &H1D, Bit3, 3)
        MDIParent1.GetControl_U8_Data(CheckBox拍频偏移, s + &H1D, Bit0, 0)

        ' The transmit frequency is stored in tenths, high byte first. For example, 88.5 becomes
        ' 885, so 885 \ 256 = 3 goes to &H1E and 885 Mod 256 = 117 goes to &H1F.
        EEPROM_Byte(s + &H1E) = CLng(NumericUpDownFM发射频率.Value * 10) \ 256
        EEPROM_Byte(s + &H1F) = CByte((NumericUpDownFM发射频率.Value * 10) Mod 256)

        ' From here s is a fixed address for the display settings, not an offset from the function
        ' block.
        s = &HF60
        MDIParent1.GetControl_U8_Data(ComboBox波段模式_A, s + &H0, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox波段模式_B, s + &H1, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox红色屏幕, s + &H3, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox蓝色屏幕, s + &H4, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox绿色屏幕, s + &H5, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox背光灯开关, s + &H6, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox屏幕亮度, s + &H7, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBoxLCD亮度, s + &H8, AllBit, 0)

        s = &HF70
        ' Channel indexes are stored low byte first, the opposite of the frequency above. For
        ' example, index 300 puts 44 at &HF70 and 1 at &HF71.
        EEPROM_Byte(s + 1) = ComboBox对讲机信道号_A.SelectedIndex \ 256
        EEPROM_Byte(s + 0) = ComboBox对讲机信道号_A.SelectedIndex Mod 256
        EEPROM_Byte(s + 3) = ComboBox对讲机信道号_B.SelectedIndex \ 256
        EEPROM_Byte(s + 2) = ComboBox对讲机信道号_B.SelectedIndex Mod 256

        MDIParent1.GetControl_U8_Data(ComboBox气象告警信道号_A, s + &H4, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox气象告警信道号_B, s + &H5, AllBit, 0)

    End Sub

    Private Sub TypeFuncMsgForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Unchecks the parent's menu item for this form as the form closes.
        MDIParent1.整机信息OToolStripMenuItem.Checked = False
    End Sub

End Class
