''' <summary>
''' Shows the radio's identity and band limits read from the EEPROM_Byte image, and writes nothing
''' back. The load handler decodes fixed offsets: a 9-byte model text at 0, band enable bits in
''' bytes 12 and 13, a 16-byte serial text at 32, and seven pairs of receive and transmit limits
''' from 768. The menu item is checked on load and cleared on closing, so it shows whether this
''' window is open.
''' </summary>
Public Class RadioInfoForm
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub RadioInfoForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Clears the check set on load, whether the form was closed by Button1 or in any other
        ' way.
        MDIParent1.对讲机信息RToolStripMenuItem.Checked = False

    End Sub


    Public Sub RadioInfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every offset below is added to BaseAddress, which is set to 0, 32 and 768 in turn for
        ' the three blocks read.
        Dim BaseAddress As Integer = 0

        MDIParent1.对讲机信息RToolStripMenuItem.Checked = True


        BaseAddress = 0
        ' The nine bytes are read as ASCII, and RTrim strips trailing spaces only, so any other
        ' padding byte stays in the shown text.
        TextBox机型信息.Text = RTrim(System.Text.Encoding.ASCII.GetString(EEPROM_Byte, BaseAddress + 0, 9))


        ' Byte 12 holds one receive-band flag per bit, Bit0 to Bit6 for bands 1 to 7; Bit7 has no
        ' check box here.
        Call MDIParent1.SetControl_U8_Data(CheckBoxRxBand_1, BaseAddress + 12, Bit0, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxRxBand_2, BaseAddress + 12, Bit1, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxRxBand_3, BaseAddress + 12, Bit2, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxRxBand_4, BaseAddress + 12, Bit3, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxRxBand_5, BaseAddress + 12, Bit4, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxRxBand_6, BaseAddress + 12, Bit5, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxRxBand_7, BaseAddress + 12, Bit6, 1)

        ' Byte 13 holds the transmit-band flags in the same bit order as byte 12.
        Call MDIParent1.SetControl_U8_Data(CheckBoxTxBand_1, BaseAddress + 13, Bit0, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxTxBand_2, BaseAddress + 13, Bit1, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxTxBand_3, BaseAddress + 13, Bit2, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxTxBand_4, BaseAddress + 13, Bit3, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxTxBand_5, BaseAddress + 13, Bit4, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxTxBand_6, BaseAddress + 13, Bit5, 1)
        Call MDIParent1.SetControl_U8_Data(CheckBoxTxBand_7, BaseAddress + 13, Bit6, 1)

        BaseAddress = 32
        ' The serial text is sixteen bytes from offset 32, trimmed of trailing spaces as the model
        ' text is.
        TextBox序列号.Text = RTrim(System.Text.Encoding.ASCII.GetString(EEPROM_Byte, BaseAddress + 0, 16))


        ' Band k, for k from 1 to 7, takes 16 bytes at 768 + 16·(k − 1): receive low and high as
        ' 32-bit values at +0 and +4, then transmit low and high at +8 and +12.
        BaseAddress = 768
        ' Integer division by 100000 drops the remainder before formatting, so 13600000 shows as
        ' "136" and 17400000 as "174", giving "136-174MHz"; the {0:000} format pads short values,
        ' so 5000000 becomes "050".
        TextBoxRxBand_1.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 0) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 0 + 4) \ 100000) & "MHz"
        TextBoxTxBand_1.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 8) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 8 + 4) \ 100000) & "MHz"

        TextBoxRxBand_2.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 16) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 16 + 4) \ 100000) & "MHz"
        TextBoxTxBand_2.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 24) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 24 + 4) \ 100000) & "MHz"

        TextBoxRxBand_3.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 32) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 32 + 4) \ 100000) & "MHz"
        TextBoxTxBand_3.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 40) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 40 + 4) \ 100000) & "MHz"

        TextBoxRxBand_4.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 48) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 48 + 4) \ 100000) & "MHz"
        TextBoxTxBand_4.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 56) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 56 + 4) \ 100000) & "MHz"

        TextBoxRxBand_5.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 64) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 64 + 4) \ 100000) & "MHz"
        TextBoxTxBand_5.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 72) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 72 + 4) \ 100000) & "MHz"

        TextBoxRxBand_6.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 80) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 80 + 4) \ 100000) & "MHz"
        TextBoxTxBand_6.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 88) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 88 + 4) \ 100000) & "MHz"

        TextBoxRxBand_7.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 96) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 96 + 4) \ 100000) & "MHz"
        TextBoxTxBand_7.Text = String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 104) \ 100000) & "-" & _
                          String.Format("{0:000}", MDIParent1.Get_4ByteToU32_L_H(BaseAddress + 104 + 4) \ 100000) & "MHz"

        ' This value is taken from the shared LastProgrammeTime, not from the byte image.
        TextBox最后编程时间.Text = LastProgrammeTime


    End Sub

End Class
