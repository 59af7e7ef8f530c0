''' <summary>
''' The priority channel, a 16-bit channel number low byte first at &amp;HF20, chosen from the
''' channels that exist.
''' </summary>
Public Class ScanFuncMsgForm

    Public Sub ScanFuncMsgForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        If ComboBox优先信道.SelectedIndex >= 0 Then MDIParent1.Set_U16To2Byte_L_H(CInt(ComboBox优先信道.Text), &HF20)
    End Sub

    Private Sub ScanFuncMsgForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.扫描信息SToolStripMenuItem.Checked = False
    End Sub

    Public Sub ScanFuncMsgForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.扫描信息SToolStripMenuItem.Checked = True
        SetComboBox_CHList(ComboBox优先信道, MDIParent1.Get_2ByteToU16_L_H(&HF20))
    End Sub

    ''' <summary>
    ''' Rebuilds the list after a channel was added or deleted, keeping the current choice.
    ''' </summary>
    Public Sub SetControl_PRICHList()
        SetComboBox_CHList(ComboBox优先信道, ComboBox优先信道.Text)
    End Sub

    ''' <summary>
    ''' Lists the channels whose present bit is clear and whose RX frequency lies in its band, and
    ''' selects the channel numbered choice, or the first one when that channel is not there.
    ''' </summary>
    Public Sub SetComboBox_CHList(ByVal combo As ComboBox, ByVal choice As String)
        combo.Items.Clear()
        For i As Integer = 0 To 511
            Dim Address As Integer = ChannelMsg.Get_CHAddress(i)
            If ChannelMsg.CHStatus_Read(i, C_EEPROM_ADD_CH_SaveList) AndAlso "" <> ChannelMsg.Get_RxFreqStr(Address, EEPROM_Byte(Address + 15) And &HF, (EEPROM_Byte(Address + 11) And (Bit0 Or Bit1))) Then
                combo.Items.Add(i.ToString)
            End If
        Next
        combo.SelectedIndex = combo.Items.IndexOf(choice)
        If combo.SelectedIndex < 0 And combo.Items.Count > 0 Then combo.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
