''' <summary>
''' Reads a password from the text box and sends it over the main window's serial port as a 21-byte
''' frame. Every way of leaving the form re-enables the main window's timer. OK sets MSCommStatus to
''' 2, while loading or cancelling sets it to 6.
''' </summary>
Public Class InputPasswordForm

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        MSCommTimeOut = C_MSCommTimeOut_Frame
        Rw_PasswordStr = TextBox1.Text
        MSCommStatus = 2
        ReceivedCount = 5
        SendDataBuf(0) = 2
        SendDataBuf(1) = 35
        SendDataBuf(2) = 227
        SendDataBuf(3) = 248
        ' Pads the text with spaces to 16 characters and copies exactly 16 ASCII bytes into
        ' positions 4 to 19, so a longer password is cut to its first 16 characters.
        System.Text.Encoding.ASCII.GetBytes(Rw_PasswordStr.PadRight(16), 0, 16, SendDataBuf, 4)
        SendDataBuf(20) = 3
        My.Forms.MDIParent1.SerialPort1.Write(SendDataBuf, 0, 21)
        My.Forms.MDIParent1.Timer1.Enabled = True
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        MSCommStatus = 6
        My.Forms.MDIParent1.Timer1.Enabled = True
        Me.Close()
    End Sub

    Private Sub InputPasswordForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Forms.MDIParent1.Timer1.Enabled = True
    End Sub

    Private Sub InputPasswordForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MSCommStatus = 6
    End Sub

End Class
