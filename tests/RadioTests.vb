''' <summary>
''' Read and Write through the program's own dialogs against the radio stand-in on a
''' pseudo-terminal, with the serial port fill-in installed in this process.
''' </summary>
Public Class RadioTests
    Implements IClassFixture(Of RadioTests.Closing)

    ''' <summary>Stops the stand-in when the class is done, so its link does not stay behind.</summary>
    Public Class Closing
        Implements IDisposable
        ''' <summary>
        ''' Runs once after every test in the class has finished, because xUnit creates and disposes
        ''' the fixture of an IClassFixture once per class; Radio_ is Shared, so this stops the one
        ''' Radio all tests used, and does nothing if no test ever created it.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            If Radio_ IsNot Nothing Then Radio_.Stop_()
        End Sub
    End Class

    ''' <summary>
    ''' Mod binds tighter than +, so the suffix is 90 plus a remainder from 0 to 8; a process id of
    ''' 1234 gives 1234 Mod 9 = 1 and the name /dev/ttyUSB91, and ids that differ by a multiple of 9
    ''' share a name.
    ''' </summary>
    Private Shared ReadOnly Link As String = "/dev/ttyUSB" & (90 + Process.GetCurrentProcess().Id Mod 9)
    ''' <summary>
    ''' Shared across the tests of this class and kept between them, so each test sets Silent itself
    ''' rather than relying on the value the previous test left.
    ''' </summary>
    Private Shared Radio_ As Radio

    ''' <summary>
    ''' Creates the Radio lazily on first use; Launcher.Install runs before the Radio is
    ''' constructed. The memory file is deleted first, so the Radio starts from
    ''' default_data.zalridor and not from a previous run's memory.
    ''' </summary>
    Private Shared Function Radio() As Radio
        If Radio_ Is Nothing Then
            Launcher.Install()
            Dim memory As String = IO.Path.Combine(IO.Path.GetTempPath(), "zenvera-radio.zalridor")
            IO.File.Delete(memory)
            Radio_ = New Radio(Link, memory, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default_data.zalridor"))
        End If
        Return Radio_
    End Function

    ''' <summary>Opens a transfer dialog, presses its start button and waits until the transfer ends.</summary>
    Private Shared Function Transfer(ByVal dialog As Form, ByVal start As Button, Optional ByVal seen As Action = Nothing) As List(Of String)
        ' The port name is set before the dialog opens. The Once timer is registered before
        ' ShowDialog, which blocks inside its own modal loop; the timer fires there, sees the
        ' dialog visible and presses start. The list holds the texts of any message boxes shown,
        ' so an empty list means none appeared.
        F.MDIParent1.SerialPort1.PortName = Link
        Return Ui.Answering(Sub()
                                Ui.Once(dialog, Sub() start.PerformClick())
                                dialog.ShowDialog()
                            End Sub, seen)
    End Function

    <Fact>
    Public Sub ReadFillsTheImageFromTheRadioAndWriteStoresAnEditedChannel()
        Dim r As Radio = Radio()
        r.Silent = False
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   ' Ten marker bytes at 0x1480 in the radio's memory, which appear in the MsgForm
                   ' text box only if Read carried them into the image.
                   Text.Encoding.ASCII.GetBytes("FROM RADIO", 0, 10, r.Memory, &H1480)
                   r.Memory(&HF00) = 6
                   Assert.Empty(Transfer(F.MSCommReadForm, F.MSCommReadForm.Button读频))
                   ' Only the first 0x6000 (24576) bytes are compared between the radio memory and
                   ' the image.
                   Assert.Equal(r.Memory.Take(&H6000), EEPROM_Byte.Take(&H6000))
                   F.MDIParent1.嵌入信息IToolStripMenuItem.PerformClick()
                   Assert.Equal("FROM RADIO", F.MsgForm.TextBox嵌入信息.Text)
                   F.MsgForm.Close()
                   ProgramTests.EditRx(9, "146.520")
                   ' The Write result is not checked; success is judged by channel 9's 32 bytes,
                   ' at the address Get_CHAddress gives, now matching in the radio.
                   Transfer(F.MSCommWriteForm, F.MSCommWriteForm.Button写频)
                   Dim a As Integer = F.ChannelMsg.Get_CHAddress(9)
                   Assert.Equal(Ui.Bytes(a, 32), r.Memory.Skip(a).Take(32))
                   Assert.False(F.MDIParent1.SerialPort1.IsOpen)
               End Sub)
    End Sub

    <Fact>
    Public Sub PasswordsSetInPasswordFormGuardTheRadioAgainstAWrongOneOrCancel()
        Dim r As Radio = Radio()
        r.Silent = False
        ' These 32 bytes at 0x40 hold the passwords; the Finally block restores them, because the
        ' Radio is shared and later tests would otherwise face a password prompt.
        Dim before() As Byte = r.Memory.Skip(&H40).Take(32).ToArray()
        Ui.Run(Sub()
                   Try
                       F.MDIParent1.NewToolStripMenuItem.PerformClick()
                       F.MDIParent1.SerialPort1.PortName = Link
                       Dim shown = Ui.Answering(Sub()
                                                    Ui.Once(F.PasswordForm, Sub()
                                                                                F.PasswordForm.TextBox读密码.Text = "1234"
                                                                                F.PasswordForm.TextBox写密码.Text = "5678"
                                                                                F.PasswordForm.OK_Button.PerformClick()
                                                                            End Sub)
                                                    F.MDIParent1.更改密码CToolStripMenuItem.PerformClick()
                                                    ' The password change runs without a modal dialog,
                                                    ' so the loop is pumped until F_MSCommStop is set,
                                                    ' letting the Once and Answering timers fire.
                                                    Ui.PumpUntilStopped()
                                                End Sub)
                       Assert.Equal({"密码更改成功!"}, shown)
                       ' Each password is space-padded to 16 characters, so "1234" plus 12 spaces,
                       ' then "5678" plus 12 spaces, fill the 32 bytes.
                       Assert.Equal(Text.Encoding.ASCII.GetBytes("1234".PadRight(16) & "5678".PadRight(16)), r.Memory.Skip(&H40).Take(32))
                       Dim image() As Byte = Ui.Bytes(0, 32768)
                       ' Registers a one-shot answer for the next time InputPasswordForm becomes
                       ' visible; it must be called before each transfer that will prompt.
                       Dim answer = Sub(password As String) Ui.Once(F.InputPasswordForm, Sub()
                                                                                              F.InputPasswordForm.TextBox1.Text = password
                                                                                              F.InputPasswordForm.OK_Button.PerformClick()
                                                                                          End Sub)
                       answer("9999")
                       ' The session has ended (state 6) when the message shows, so no time-out follows it.
                       Dim status As Integer
                       ' seen runs when the box is found and before it closes, so status records
                       ' MSCommStatus at the moment the message shows.
                       Assert.Equal({"密码错误"}, Transfer(F.MSCommReadForm, F.MSCommReadForm.Button读频, Sub() status = MSCommStatus))
                       Assert.Equal(6, status)
                       Assert.Equal("*"c, F.InputPasswordForm.TextBox1.PasswordChar)
                       Assert.False(F.MSCommReadForm.Visible)
                       ' A refused read must leave all 32768 image bytes as they were before the
                       ' attempt.
                       Assert.Equal(image, Ui.Bytes(0, 32768))
                       answer("1234")
                       Assert.Empty(Transfer(F.MSCommReadForm, F.MSCommReadForm.Button读频))
                       Assert.Equal(r.Memory.Take(&H6000), EEPROM_Byte.Take(&H6000))
                       ProgramTests.EditRx(9, "145.250")
                       ' Cancelling the prompt ends Write with no message, and channel 9 in the
                       ' radio stays different from the edited image.
                       Ui.Once(F.InputPasswordForm, Sub() F.InputPasswordForm.Cancel_Button.PerformClick())
                       Assert.Empty(Transfer(F.MSCommWriteForm, F.MSCommWriteForm.Button写频))
                       Dim a As Integer = F.ChannelMsg.Get_CHAddress(9)
                       Assert.NotEqual(Ui.Bytes(a, 32), r.Memory.Skip(a).Take(32))
                       ' The read password does not open the radio for a Write.
                       answer("1234")
                       Transfer(F.MSCommWriteForm, F.MSCommWriteForm.Button写频)
                       Assert.NotEqual(Ui.Bytes(a, 32), r.Memory.Skip(a).Take(32))
                   Finally
                       ' Runs even when an assertion fails, so the shared Radio never keeps these
                       ' passwords.
                       before.CopyTo(r.Memory, &H40)
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadAfterACancelledReadSucceeds()
        Dim r As Radio = Radio()
        r.Silent = False
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   ' Flipping every bit makes the last byte in the compared range differ; if the
                   ' image holds 0x12 there, the radio gets 0xED, so only a read that reaches the
                   ' end makes them equal.
                   r.Memory(&H5FFF) = EEPROM_Byte(&H5FFF) Xor &HFF
                   Dim d = F.MSCommReadForm
                   F.MDIParent1.SerialPort1.PortName = Link
                   Ui.Once(d, Sub()
                                  d.Button读频.PerformClick()
                                  ' Pumps until the transfer is past list index 100 or has
                                  ' stopped, so the cancel click lands in the middle of a read
                                  ' rather than before it starts.
                                  Do Until Rw_EEPROM_Add_Length_ListIndex > 100 OrElse F_MSCommStop
                                      Ui.Pump(5)
                                  Loop
                                  d.Button取消.PerformClick()
                              End Sub)
                   d.ShowDialog()
                   ' The cancelled read never reached 0x5FFF, so that byte still differs; the
                   ' following full read must then succeed and copy it.
                   Assert.NotEqual(r.Memory(&H5FFF), EEPROM_Byte(&H5FFF))
                   Assert.Empty(Transfer(d, d.Button读频))
                   Assert.Equal(r.Memory.Take(&H6000), EEPROM_Byte.Take(&H6000))
               End Sub)
    End Sub

    <Fact>
    Public Sub ReadWithNoRadioAnsweringGivesUp()
        Dim r As Radio = Radio()
        ' With Silent set, no answer comes back, and the read must end with the connection-failure
        ' message among those shown.
        r.Silent = True
        Ui.Run(Sub()
                   Dim shown = Transfer(F.MSCommReadForm, F.MSCommReadForm.Button读频)
                   Assert.Contains("连接对讲机失败!", shown)
               End Sub)
        ' Not reached if the assertion above throws, which is why each of the other tests sets
        ' Silent to False itself.
        r.Silent = False
    End Sub
End Class
