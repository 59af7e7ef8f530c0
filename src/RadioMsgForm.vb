''' <summary>
''' 64 receive-only memories at &amp;H1300, each a UInt32 frequency low byte first in 10 Hz units,
''' 0 for an empty memory.
''' </summary>
Public Class RadioMsgForm

    ''' <summary>
    ''' Commits a cell still being edited; CellEndEdit stores every entry.
    ''' </summary>
    Public Sub RadioMsgForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        DataGridView1.EndEdit()
    End Sub

    Private Sub RadioMsgForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.收音机存储信道JToolStripMenuItem.Checked = False
    End Sub

    Public Sub RadioMsgForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.收音机存储信道JToolStripMenuItem.Checked = True
        DataGridView1.RowCount = 64
        For i As Integer = 0 To 63
            DataGridView1.Item("Column频率", i).Value = Get_FreqStr(MDIParent1.Get_4ByteToU32_L_H(&H1300 + i * 4))
        Next
    End Sub

    Function Get_FreqStr(ByVal freq As Integer) As String
        If freq = 0 Then Return ""
        Return String.Format("{0:0.00000}", freq / 100000)
    End Function

    ''' <summary>
    ''' MHz text to 10 Hz units; an empty cell is 0.
    ''' </summary>
    Function Get_Freq(ByVal text As Object) As Integer
        If CStr(text) & "" = "" Then Return 0
        Return CInt(CDbl(text) * 100000)
    End Function

    ''' <summary>
    ''' A frequency is taken only inside the FM range, the AIR range or one AM row.
    ''' </summary>
    Function JudgeRadioFreq(ByVal freq As Integer) As Boolean
        If freq >= C_Min_FM_Freq And freq <= C_Max_FM_Freq Then Return True
        If freq >= C_Min_AIR_Freq And freq <= C_Max_AIR_Freq Then Return True
        For i As Integer = 0 To UBound(AMFreqRang)
            If freq >= AMFreqRang(i, C_Min) And freq <= AMFreqRang(i, C_Max) Then Return True
        Next
        Return False
    End Function

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim address As Integer = &H1300 + e.RowIndex * 4
        Dim freq As Integer
        Try
            freq = Get_Freq(DataGridView1.Item("Column频率", e.RowIndex).Value)
        Catch ex As Exception
            freq = -1
        End Try
        If freq <> 0 And Not JudgeRadioFreq(freq) Then
            ChannelMsg.Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
        Else
            MDIParent1.Set_U32To4Byte_L_H(freq, address)
        End If
        DataGridView1.Item("Column频率", e.RowIndex).Value = Get_FreqStr(MDIParent1.Get_4ByteToU32_L_H(address))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
