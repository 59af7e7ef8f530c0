''' <summary>
''' 5-Tone settings at &amp;H1500–&amp;H18FF: +0 the standard, +1..+3 its timings, &amp;H1520 the 16
''' symbol frequencies (×10, low byte first), &amp;H1540 + 16·i the 32 encode codes and
''' &amp;H1740 + 16·i the 16 decode codes with their alert tone at +13. Codes are nibble-packed in
''' 12 bytes with their length at +12, as DtmfForm stores its codes.
''' </summary>
Public Class _5ToneForm

    Public Sub _5ToneForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        DataGridView2.EndEdit()
        DataGridView3.EndEdit()
        Dim address As Integer = &H1500
        EEPROM_Byte(address + 0) = ComboBox标准.SelectedIndex
        EEPROM_Byte(address + 1) = NumericUpDown单音时间.Value
        EEPROM_Byte(address + 2) = NumericUpDown首音时间.Value
        EEPROM_Byte(address + 3) = NumericUpDown间隔时间.Value
        For i As Integer = 0 To 15
            MDIParent1.Set_U16To2Byte_L_H(CDbl(DataGridView1.Item("Column频率", i).Value) * 10, &H1520 + i * 2)
        Next
        For i As Integer = 0 To 31
            Set_5ToneCode(&H1540 + i * 16, DataGridView2.Item("Column编码", i).Value)
        Next
        For i As Integer = 0 To 15
            Set_5ToneCode(&H1740 + i * 16, DataGridView3.Item("Column解码", i).Value)
            If Column提示音.Items.IndexOf(DataGridView3.Item("Column提示音", i).Value) > 0 Then
                EEPROM_Byte(&H1740 + i * 16 + 13) = CInt(DataGridView3.Item("Column提示音", i).Value)
            Else
                EEPROM_Byte(&H1740 + i * 16 + 13) = 0
            End If
        Next
    End Sub

    Private Sub _5ToneForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.五音FToolStripMenuItem.Checked = False
    End Sub

    Public Sub _5ToneForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.五音FToolStripMenuItem.Checked = True
        DataGridView1.RowCount = 16
        DataGridView2.RowCount = 32
        DataGridView3.RowCount = 16
        Dim address As Integer = &H1500
        ComboBox标准.SelectedIndex = EEPROM_Byte(address + 0)
        NumericUpDown单音时间.Value = EEPROM_Byte(address + 1)
        NumericUpDown首音时间.Value = EEPROM_Byte(address + 2)
        NumericUpDown间隔时间.Value = EEPROM_Byte(address + 3)
        For i As Integer = 0 To 15
            DataGridView1.Item("Column符号", i).Value = Hex(i)
            DataGridView1.Item("Column频率", i).Value = String.Format("{0:0.0}", MDIParent1.Get_2ByteToU16_L_H(&H1520 + i * 2) / 10)
        Next
        For i As Integer = 0 To 31
            DataGridView2.Item("Column编码", i).Value = Get_5ToneText(&H1540 + i * 16)
        Next
        SetComboBoxControl_Items_5Tone_EncodeList(Column提示音, &H1200, 8, 251, 32, 3)
        For i As Integer = 0 To 15
            DataGridView3.Item("Column解码", i).Value = Get_5ToneText(&H1740 + i * 16)
            Dim k As Integer = Column提示音.Items.IndexOf(EEPROM_Byte(&H1740 + i * 16 + 13).ToString)
            If k < 0 Then k = 0
            DataGridView3.Item("Column提示音", i).Value = Column提示音.Items(k)
        Next
    End Sub

    ''' <summary>
    ''' Fills object_x (a ComboBox or a grid's combo column) with "无"/"None" and then the number k of
    ''' each record k = 1..count in order while its byte at base + (k − 1)·stride + offset lies in
    ''' 1..limit − 1, stopping at the first that does not, so item k names record k.
    ''' </summary>
    Public Sub SetComboBoxControl_Items_5Tone_EncodeList(ByVal object_x As Object, ByVal base As Integer, ByVal count As Integer, ByVal limit As Integer, ByVal stride As Integer, ByVal offset As Integer)
        object_x.Items.Clear()
        If Language = "zh-CN" Then object_x.Items.Add("无") Else object_x.Items.Add("None")
        For k As Integer = 1 To count
            Dim value As Byte = EEPROM_Byte(base + (k - 1) * stride + offset)
            If value < 1 Or value >= limit Then Exit For
            object_x.Items.Add(k.ToString)
        Next
    End Sub

    Function Get_5ToneText(ByVal address As Integer) As String
        Dim text As String = BitConverter.ToString(EEPROM_Byte, address, 12).Replace("-", "")
        Return text.Substring(0, Math.Min(EEPROM_Byte(address + 12), 24))
    End Function

    Sub Set_5ToneCode(ByVal address As Integer, ByVal code As Object)
        ' Pasted text passes no key filter, so only the symbols 0–9 and A–F are kept.
        Dim text As String = System.Text.RegularExpressions.Regex.Replace(UCase(CStr(code) & ""), "[^0-9A-F]", "")
        DtmfForm.GetDTMF_Code(address, text)
        EEPROM_Byte(address + 12) = text.Length
    End Sub

    ''' <summary>
    ''' A new standard brings its own 16 symbol frequencies and timing defaults.
    ''' </summary>
    Private Sub ComboBox标准_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox标准.SelectionChangeCommitted
        Dim row As Integer = ComboBox标准.SelectedIndex
        For i As Integer = 0 To 15
            DataGridView1.Item("Column频率", i).Value = String.Format("{0:0.0}", _5ToneDefaultFreqTab(row, i) / 10)
        Next
        NumericUpDown单音时间.Value = _5ToneDefaultMsgTab(row, 0)
        NumericUpDown首音时间.Value = _5ToneDefaultMsgTab(row, 1)
        NumericUpDown间隔时间.Value = _5ToneDefaultMsgTab(row, 2)
    End Sub

    Private Sub DataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView2.EditingControlShowing, DataGridView3.EditingControlShowing
        RemoveHandler e.Control.KeyPress, AddressOf Code_KeyPress
        If TypeOf e.Control Is TextBox Then AddHandler e.Control.KeyPress, AddressOf Code_KeyPress
    End Sub

    ''' <summary>
    ''' A code holds the symbols 0–9 and A–F only.
    ''' </summary>
    Private Sub Code_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        e.KeyChar = Char.ToUpper(e.KeyChar)
        e.Handled = Not (Uri.IsHexDigit(e.KeyChar) Or e.KeyChar = Chr(8))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
