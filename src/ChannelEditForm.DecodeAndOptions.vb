' Validates the sub-tone decode entry, keeps related channel options consistent, and writes each
' edit back to the channel selected in ComboBox编辑信道号. Nearly every handler ends with
' SetData_EditCHMsg for that channel. Several then call ChannelMsg.GetStr_CHMsg, always after the
' store. A rejected tone entry is replaced by Get_CHEdit_CTC_DCS_Str on the channel address plus
' &H7. Many handlers act only while ChannelEditFormLoader is True, so control changes made while
' it is False are not written back.
Imports System.Math

Partial Public Class ChannelEditForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts two forms. A coded entry is "D", three octal digits, then "N" or "I", such as
    ''' "D023N". A numeric entry must lie between 63 and 254.1 and is reformatted with one decimal.
    ''' Every other entry is replaced by the stored value.
    ''' </summary>
    Private Sub ComboBox亚音解码_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox亚音解码.Validating
        Dim NumTone As Double
        Dim NbrStr As String
        Dim ErrorStr As Exception
        NbrStr = ComboBox亚音解码.Text
        If ComboBox亚音解码.Text.ToString.StartsWith("D", StringComparison.Ordinal) Then
            ' A coded entry must be exactly five characters: "D", three octal digits, then "N"
            ' or "I".
            If ComboBox亚音解码.Text.ToString.Length <> 5 Then
                ' Wrong length, such as "D23N" with four characters, falls back to the stored
                ' value.
                ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &H7)
            ElseIf (ComboBox亚音解码.Text.ToString.Substring(4, 1) = "N" Or ComboBox亚音解码.Text.ToString.Substring(4, 1) = "I") And NbrStr.Substring(1, 3) Like "[0-7][0-7][0-7]" Then
                ComboBox亚音解码.Text = NbrStr
                ' Routes the accepted text through the SelectedValueChanged handler, which checks
                ' it against the decode type and then stores it.
                ComboBox亚音解码_SelectedValueChanged(sender, e)
            Else
                ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &H7)
            End If
        Else
            Try
                ' CDbl throws on text it cannot convert, such as "abc", and the Catch restores the
                ' stored value.
                NumTone = CDbl(ComboBox亚音解码.Text)
            Catch ErrorStr
                ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &H7)
                Exit Sub
            End Try
            ' For example, 62.9 and 254.2 are rejected, while 63 and 254.1 pass.
            If NumTone > 254.1 Or NumTone < 63 Then
                ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &H7)
                Exit Sub
            Else
                ' Normalises the number to one decimal, so 67 becomes "67.0" and 88.54 becomes
                ' "88.5".
                NbrStr = String.Format("{0:###.0}", NumTone)
                ComboBox亚音解码.Text = NbrStr
                ComboBox亚音解码_SelectedValueChanged(sender, e)
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the entry against the decode type index. Index 0 forces the first list item. Indexes
    ''' 1 and 2 need numeric text, and index 3 needs a leading "D". A mismatch is replaced by the
    ''' stored value before the channel is stored and refreshed.
    ''' </summary>
    Private Sub ComboBox亚音解码_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox亚音解码.SelectedValueChanged
        If ChannelEditFormLoader = True Then
            Select Case ComboBox亚音解码类型.SelectedIndex
                Case 0
                    ComboBox亚音解码.SelectedIndex = 0
                Case 1
                    If Not (IsNumeric(ComboBox亚音解码.Text)) Then ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &H7)
                Case 2
                    If Not (IsNumeric(ComboBox亚音解码.Text)) Then ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &H7)
                Case 3
                    If "D" <> ComboBox亚音解码.Text.ToString.Substring(0, 1) Then ComboBox亚音解码.Text = Get_CHEdit_CTC_DCS_Str(ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &H7)
            End Select
            SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
            ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
        End If
    End Sub

    Private Sub ComboBox亚音解码类型_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox亚音解码类型.SelectionChangeCommitted
        ' Index 2 of ComboBox繁忙信道锁定 is kept only while the governing tone type is 2 or higher.
        ' Without CheckBox倒频, the decode type governs, so that lock is reset to 0.
        If ComboBox亚音解码类型.SelectedIndex < 2 Then
            If CheckBox倒频.Checked = False Then
                If ComboBox繁忙信道锁定.SelectedIndex = 2 Then ComboBox繁忙信道锁定.SelectedIndex = 0
            End If
        End If
        ' Each type gets a default list entry: 0 gives item 0, 1 and 2 give item 9, and 3 gives
        ' item 52.
        Select Case ComboBox亚音解码类型.SelectedIndex
            Case 0
                ComboBox亚音解码.SelectedIndex = 0
            Case 1
                ComboBox亚音解码.SelectedIndex = 9
            Case 2
                ComboBox亚音解码.SelectedIndex = 9
            Case 3
                ComboBox亚音解码.SelectedIndex = 52
        End Select
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBox可选信令_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox可选信令.SelectionChangeCommitted
        ' ChangeSignal is applied before the store, so the stored data reflects whatever it
        ' changes on the form.
        ChangeSignal(ComboBox可选信令.SelectedIndex, True)
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBoxSP不静音_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxSP不静音.SelectionChangeCommitted
        ' Stores without calling GetStr_CHMsg, unlike the tone and power handlers.
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBox繁忙信道锁定_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox繁忙信道锁定.SelectionChangeCommitted
        ' Lock index 2 depends on the encode type when CheckBox倒频 is checked and on the decode
        ' type otherwise. When that type is below 2, SetControl_U8_Data reloads the control from
        ' the byte at the channel address plus &HB with Bit2 Or Bit3.
        If ComboBox繁忙信道锁定.SelectedIndex = 2 Then
            If CheckBox倒频.Checked = True Then
                If ComboBox亚音编码类型.SelectedIndex < 2 Then MDIParent1.SetControl_U8_Data(ComboBox繁忙信道锁定, ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &HB, Bit2 Or Bit3, 2)
            Else
                If ComboBox亚音解码类型.SelectedIndex < 2 Then MDIParent1.SetControl_U8_Data(ComboBox繁忙信道锁定, ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &HB, Bit2 Or Bit3, 2)
            End If
        ElseIf ComboBox繁忙信道锁定.SelectedIndex = 3 Then
            ' Lock index 3 is reloaded the same way when ComboBox可选信令 is at index 0.
            If ComboBox可选信令.SelectedIndex = 0 Then MDIParent1.SetControl_U8_Data(ComboBox繁忙信道锁定, ChannelMsg.Get_CHAddress(ComboBox编辑信道号.SelectedIndex) + &HB, Bit2 Or Bit3, 2)
        End If
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBox发射功率_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox发射功率.SelectionChangeCommitted
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBoxPTTID_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxPTTID.SelectionChangeCommitted
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub TextBox信道名称_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox信道名称.LostFocus
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub CheckBox尾音消除_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox尾音消除.CheckedChanged
        ' Gated by ChannelEditFormLoader, so the form setting Checked itself while the flag is
        ' False does not store.
        If ChannelEditFormLoader = True Then SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub CheckBox耳语_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox耳语.CheckedChanged
        If ChannelEditFormLoader = True Then SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub CheckBoxPTTID暂停_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPTTID暂停.CheckedChanged
        If ChannelEditFormLoader = True Then SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub CheckBox发射禁止_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox发射禁止.CheckedChanged
        If ChannelEditFormLoader = True Then SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub CheckBoxPTTID静音_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxPTTID静音.CheckedChanged
        If ChannelEditFormLoader = True Then SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub CheckBox倒频_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox倒频.CheckedChanged
        If ChannelEditFormLoader = True Then
            ' CheckBox倒频 and CheckBox脱网 are never both checked. Clearing CheckBox脱网 runs its
            ' handler, which only unchecks CheckBox倒频 when CheckBox脱网 is checked, so the two
            ' handlers do not loop.
            If CheckBox倒频.Checked = True Then CheckBox脱网.Checked = False
            ' Applies the same busy-lock reset as the type handler, choosing the encode or decode
            ' type by the new checkbox state.
            If CheckBox倒频.Checked = True Then
                If ComboBox亚音编码类型.SelectedIndex < 2 Then
                    ComboBox繁忙信道锁定.SelectedIndex = 0
                End If
            Else
                If ComboBox亚音解码类型.SelectedIndex < 2 Then ComboBox繁忙信道锁定.SelectedIndex = 0
            End If
            SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        End If
    End Sub

    Private Sub CheckBox脱网_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox脱网.CheckedChanged
        If ChannelEditFormLoader = True Then
            ' Mirrors the exclusion in CheckBox倒频_CheckedChanged from the other side.
            If CheckBox脱网.Checked = True Then CheckBox倒频.Checked = False
            SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
        End If
    End Sub

    Private Sub CheckBox扫描添加_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox扫描添加.CheckedChanged
        If ChannelEditFormLoader = True Then
            SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
            ChannelMsg.GetStr_CHMsg(ComboBox编辑信道号.SelectedIndex)
        End If
    End Sub

    Private Sub ComboBox两音系统参数_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox两音系统参数.SelectionChangeCommitted
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBox五音系统参数_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox五音系统参数.SelectionChangeCommitted
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub ComboBox呼叫_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox呼叫.SelectionChangeCommitted
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub TextBoxID代码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxID代码.KeyPress
        ' Runs before the key is accepted or rejected, so it sees the text as it stood before this
        ' keystroke.
        SetControl_DTMF_ID_Sum()
        ' Only digits and Backspace reach the text box; every other typed key is swallowed by
        ' setting Handled.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub TextBoxID代码_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxID代码.LostFocus
        ' The typed ID is stored only when focus leaves the box, not on each key.
        SetData_EditCHMsg(ComboBox编辑信道号.SelectedIndex)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes the form. Edits were already stored by the handlers above as they happened.
        Me.Close()
    End Sub
End Class
