Public Class ComForm

    ''' <summary>
    ''' Fills ComboBox1 with the serial ports this computer has, in the order the system lists them.
    ''' </summary>
    Public Sub GetSerialPortNames()
        ComboBox1.Items.Clear()
        ComboBox1.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
    End Sub

    Private Sub ComForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetSerialPortNames()
        ComboBox1.SelectedIndex = ComboBox1.Items.IndexOf(MDIParent1.SerialPort1.PortName)
    End Sub

    ''' <summary>
    ''' The port cannot be renamed while a transfer holds it open, so the choice is taken only when it is closed.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If MDIParent1.SerialPort1.IsOpen = False And ComboBox1.SelectedIndex >= 0 Then
            MDIParent1.SerialPort1.PortName = ComboBox1.Text
            COM_SelectIndex = ComboBox1.SelectedIndex
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
