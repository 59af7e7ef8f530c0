''' <summary>
''' The emergency channel, a 16-bit channel number low byte first at &amp;HF40, chosen from the
''' channels that exist.
''' </summary>
Public Class SOSMsgForm

    Public Sub SOSMsgForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        If ComboBox紧急信道.SelectedIndex >= 0 Then MDIParent1.Set_U16To2Byte_L_H(CInt(ComboBox紧急信道.Text), &HF40)
    End Sub

    Private Sub SOSMsgForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.紧急报警信息EToolStripMenuItem.Checked = False
    End Sub

    Public Sub SOSMsgForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.紧急报警信息EToolStripMenuItem.Checked = True
        ScanFuncMsgForm.SetComboBox_CHList(ComboBox紧急信道, MDIParent1.Get_2ByteToU16_L_H(&HF40))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
