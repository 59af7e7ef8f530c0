' Runs the serial exchange that reads or writes EEPROM blocks in the radio, and hosts the main
' window's menu handlers. MSComm_StartInit opens the port, copies the caller's list of (start
' address, length) blocks, sends the connect frame and starts Timer1. SerialPort1_DataReceived
' then steps MSCommStatus through connect (0), info (1), password reply (2), block transfer (3),
' finish (4) and done (5), with 6 for a wrong password and 7 for a pending password prompt.
' Timer1_Tick completes finished sessions, counts down timeouts and rotates ports. The two
' handlers coordinate through ReceivedCount, the size of the next expected reply, and
' Rw_EEPROM_Add_Length_ListIndex, the block being transferred.
Imports System.IO
Imports System.Threading

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the data bytes of a read reply into EEPROM_Byte, starting at the current block's
    ''' start address. Byte 6 of the reply is the byte count, and the data begins at byte 7. For
    ''' example, with start address &amp;H100 and length 16, reply bytes 7..22 land in
    ''' EEPROM_Byte(256..271).
    ''' </summary>
    Public Sub WriteDataToPC_EEPROM_Byte()
        For Loop1 As UInteger = 0 To ReceivedDataBuf(6) - 1
            EEPROM_Byte(Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) + Loop1) = ReceivedDataBuf(7 + Loop1)
        Next
    End Sub
    ''' <summary>
    ''' Builds the 8-byte read request for the current block. Bytes 0-3 and 7 are fixed. Bytes 4 and
    ''' 5 hold the start address high byte first, and byte 6 holds the block length. For example,
    ''' address &amp;H380 gives &amp;H380 \ &amp;H100 = 3 and &amp;H380 Mod &amp;H100 = &amp;H80.
    ''' </summary>
    Public Sub Tx_ReadDataCOM_Frame()
        SendDataBuf(0) = &H2
        SendDataBuf(1) = &H23
        SendDataBuf(2) = &HE5
        SendDataBuf(3) = &HF6
        SendDataBuf(4) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) \ &H100
        SendDataBuf(5) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 0) Mod &H100
        SendDataBuf(6) = Rw_EEPROM_Add_Length_List(Rw_EEPROM_Add_Length_ListIndex, 1)
        SendDataBuf(7) = &H3

        ' The expected reply is 7 header bytes, then the data, then the CRC byte, then one
        ' trailing byte. A length of 16 gives 25. It is set before the write so that the receive
        ' handler waits for the whole reply.
        ReceivedCount = 7 + SendDataBuf(6) + 1 + 1

        SerialPort1.Write(SendDataBuf, 0, 8)
    End Sub
    ''' <summary>
    ''' Returns False without starting anything if the port is already open or if Open throws.
    ''' Otherwise it starts the session and returns True. MscommComStr is one of "Write", "Read",
    ''' "Write_Password" or "Read_Password", and it picks the branches the receive and timer
    ''' handlers take.
    ''' </summary>
    Public Function MSComm_StartInit(ByVal MscommComStr As String, ByVal AddressList(,) As UInteger) As Boolean
        Try
            If SerialPort1.IsOpen = False Then
                SerialPort1.Open()
            Else
                ChannelMsg.Msgbox_Msg("无法打开串口,请检查端口是否被其它程序占用!!!", "Can not open serial port, check whether the port is occupied by other programs!!!")

                Return False
            End If
        Catch ex As Exception
            ChannelMsg.Msgbox_Msg("无法打开串口,请检查端口是否被其它程序占用!!!", "Can not open serial port, check whether the port is occupied by other programs!!!")
            Return False
        End Try

        ' Null bytes are dropped only during the connect handshake. State 0 turns this off once
        ' the connect reply matches, so zero bytes in later frames are kept.
        SerialPort1.DiscardNull = True

        F_MSCommStop = False

        MSCommTimeOut = C_MSCommTimeOut_Tx_Connect
        MSCommReconnectionCount = 0
        ChangeCOM_Count = 0
        MSCommStatus = 0

        MscommCom = MscommComStr

        ' The connect reply is compared as a 5-byte frame.
        ReceivedCount = 5

        Rw_EEPROM_Add_Length_ListIndex = 0
        ' UBound returns the last index of the first dimension, so a 3-row list gives a sum of 3.
        ' Rw_EEPROM_Add_Length_List must have at least that many rows.
        Rw_EEPROM_Add_Length_ListSum = UBound(AddressList) + 1

        For Loop1 As UInteger = 0 To UBound(AddressList)
            Rw_EEPROM_Add_Length_List(Loop1, 0) = AddressList(Loop1, 0)
            Rw_EEPROM_Add_Length_List(Loop1, 1) = AddressList(Loop1, 1)
        Next

        ' If no valid reply arrives, Timer1_Tick counts MSCommTimeOut down from
        ' C_MSCommTimeOut_Tx_Connect and then resends this frame.
        SerialPort1.Write(Tx_Connect, 0, Tx_Connect.Length)
        Timer1.Enabled = True
        ' Month and day are not zero-padded.
        LastProgrammeTime = Now.Year & "-" & Now.Month & "-" & Now.Day

        Return True
    End Function
    ''' <summary>
    ''' Stops the timer first so that no further tick retries or reports. It zeroes both countdowns
    ''' and restores DiscardNull and the 5-byte expected count ready for the next session. Before
    ''' closing an open port it waits half a second and pumps pending window messages.
    ''' </summary>
    Public Sub MSComm_Stop()
        Timer1.Enabled = False
        MSCommTimeOut = 0
        ChangeCOM_CNT = 0
        F_MSCommStop = True
        ReceivedCount = 5
        SerialPort1.DiscardNull = True
        If SerialPort1.IsOpen = True Then
            Thread.Sleep(500)
            Application.DoEvents()
            SerialPort1.Close()
        End If

    End Sub
    ''' <summary>
    ''' Does nothing until at least ReceivedCount bytes are buffered. It then reads exactly that
    ''' many and dispatches on MSCommStatus. Each accepted reply reloads MSCommTimeOut, which
    ''' restarts the timer's countdown.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        If SerialPort1.BytesToRead >= ReceivedCount Then
            SerialPort1.Read(ReceivedDataBuf, 0, ReceivedCount)

            Select Case MSCommStatus
                Case 0
                    ' A matching connect reply moves to state 1, expects a 21-byte info reply and
                    ' requests it. Any other 5-byte frame causes the connect frame to be resent.
                    If JudgeArrayDataIsSame(Rx_Connect_OK, ReceivedDataBuf) Then
                        MSCommTimeOut = C_MSCommTimeOut_Frame
                        ChangeCOM_CNT = 0
                        MSCommStatus = 1
                        ReceivedCount = 21
                        SerialPort1.DiscardNull = False

                        SerialPort1.Write(Tx_GetBandMsg, 0, Tx_GetBandMsg.Length)
                    Else
                        ChangeCOM_CNT = 0
                        SerialPort1.Write(Tx_Connect, 0, Tx_Connect.Length)
                    End If
                Case 1
                    Select Case True
                        ' In the info reply, byte 15 bit Bit6 (for Write) or bit Bit5 (for Read)
                        ' means a password is needed. The two password operations skip this check.
                        ' State 7 is left for Timer1_Tick to prompt. Otherwise the session moves
                        ' to state 3 and the first block's frame is sent.
                        Case JudgeArrayDataIsSame(Rx_GetBandMsg, ReceivedDataBuf)
                            Dim PasswordRequired As Boolean = False

                            MSCommTimeOut = C_MSCommTimeOut_Frame

                            Select Case MscommCom
                                Case "Write"
                                    If ReceivedDataBuf(15) And Bit6 Then
                                        PasswordRequired = True
                                    End If
                                Case "Read"
                                    If ReceivedDataBuf(15) And Bit5 Then
                                        PasswordRequired = True
                                    End If
                                Case "Write_Password"

                                Case "Read_Password"

                            End Select

                            If PasswordRequired Then
                                MSCommStatus = 7
                            Else
                                MSCommStatus = 3
                                Select Case MscommCom
                                    Case "Write", "Write_Password"
                                        Tx_WriteDataCOM_Frame()
                                    Case "Read", "Read_Password"
                                        Tx_ReadDataCOM_Frame()
                                End Select
                            End If
                        ' A non-matching info reply is ignored and MSCommTimeOut is not reloaded,
                        ' so the timer's countdown ends the session.
                        Case Else
                    End Select
                Case 2
                    Select Case True
                        ' In state 2, an OK reply sends the first block, but only for "Write" and
                        ' "Read". An error reply moves to state 6, which Timer1_Tick turns into a
                        ' stop.
                        Case JudgeArrayDataIsSame(Rx_Password_OK, ReceivedDataBuf)
                            MSCommTimeOut = C_MSCommTimeOut_Frame
                            MSCommStatus = 3

                            Select Case MscommCom
                                Case "Write"
                                    Tx_WriteDataCOM_Frame()
                                Case "Read"
                                    Tx_ReadDataCOM_Frame()
                            End Select

                        Case JudgeArrayDataIsSame(Rx_Password_Error, ReceivedDataBuf)
                            MSCommStatus = 6
                            ChannelMsg.Msgbox_Msg("密码错误", "Parrword Error")
                        Case Else
                    End Select
                Case 3
                    Select Case MscommCom
                        Case "Write", "Write_Password"
                            ' On each write acknowledgement the block index advances. After the
                            ' last block the session moves to state 4 and sends the finish frame,
                            ' expecting a 5-byte reply.
                            If JudgeArrayDataIsSame(Rx_CRC_DATA_OK, ReceivedDataBuf) Then
                                MSCommTimeOut = C_MSCommTimeOut_Frame
                                Rw_EEPROM_Add_Length_ListIndex += 1
                                If Rw_EEPROM_Add_Length_ListIndex >= Rw_EEPROM_Add_Length_ListSum Then
                                    MSCommStatus = 4
                                    ReceivedCount = 5
                                    SerialPort1.Write(Tx_MSCommFinish, 0, Tx_MSCommFinish.Length)
                                Else
                                    Tx_WriteDataCOM_Frame()
                                End If
                            Else
                                If JudgeArrayDataIsSame(Rx_CRC_DATA_Error, ReceivedDataBuf) Then
                                    ' Resends the frame still in SendDataBuf unchanged, with its
                                    ' length recomputed from byte 6 as header, data, CRC and
                                    ' trailer. Any other reply is ignored until the timeout.
                                    SerialPort1.Write(SendDataBuf, 0, 7 + SendDataBuf(6) + 1 + 1)
                                End If
                            End If
                        Case "Read", "Read_Password"
                            ' A read reply is accepted only if byte 6 echoes the requested length,
                            ' the CRC position falls inside the bytes read, and Get_CRC_Data
                            ' matches the byte at 7 + length. For example, length 16 puts the CRC
                            ' at index 23, which is below the 25 bytes read.
                            Dim CRC_Byte_Index As Integer = 7 + ReceivedDataBuf(6)
                            If ReceivedDataBuf(6) = SendDataBuf(6) AndAlso CRC_Byte_Index < ReceivedCount AndAlso Get_CRC_Data(ReceivedDataBuf) = ReceivedDataBuf(CRC_Byte_Index) Then
                                MSCommTimeOut = C_MSCommTimeOut_Frame
                                WriteDataToPC_EEPROM_Byte()
                                Rw_EEPROM_Add_Length_ListIndex += 1
                                If Rw_EEPROM_Add_Length_ListIndex >= Rw_EEPROM_Add_Length_ListSum Then
                                    MSCommStatus = 4
                                    ReceivedCount = 5
                                    SerialPort1.Write(Tx_MSCommFinish, 0, Tx_MSCommFinish.Length)
                                Else
                                    Tx_ReadDataCOM_Frame()
                                End If
                            Else
                                ' On a bad reply, the 8-byte read request still in SendDataBuf is
                                ' sent again.
                                SerialPort1.Write(SendDataBuf, 0, 7 + 1)
                            End If
                    End Select
                Case 4
                    ' The finish acknowledgement moves to state 5, which Timer1_Tick completes.
                    ' States 5, 6 and 7 take no action here.
                    If JudgeArrayDataIsSame(Rx_MSCommFinish_OK, ReceivedDataBuf) Then
                        MSCommStatus = 5
                    End If
                Case 5

                Case 6

                Case 7

            End Select
        End If
    End Sub
    ''' <summary>
    ''' Acts on session states the receive handler leaves open, then runs two countdowns.
    ''' MSCommTimeOut covers reply timeouts, and ChangeCOM_CNT covers switching to the next port.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If MSCommStatus = 5 Then
            Select Case MscommCom
                Case "Write"
                    MSComm_Stop()

                ' After a read, the forms are reloaded from EEPROM_Byte and the link is stopped.
                ' The first 896 bytes of default_data.zalridor are then replaced with the image
                ' just read, and the rest of the file is kept.
                Case "Read"
                    AllForm_LoadData(sender, e)

                    FormTreeViewHide()
                    MSComm_Stop()

                    ' The bound C_EEPROM_SUM gives C_EEPROM_SUM + 1 elements, and only the first
                    ' C_EEPROM_SUM are read and written.
                    Dim DefaultData(C_EEPROM_SUM) As Byte
                    Dim Reader As StreamReader = File.OpenText(Application.StartupPath + "\default_data.zalridor")
                    Dim Loop1 As Integer

                    For Loop1 = 0 To C_EEPROM_SUM - 1
                        ' Each line holds one hex byte. "&h" is prefixed so that, for example,
                        ' "0A" converts to 10.
                        DefaultData(Loop1) = CByte("&h" + Reader.ReadLine())
                    Next
                    Reader.Close()

                    For Loop1 = 0 To 896 - 1
                        DefaultData(Loop1) = EEPROM_Byte(Loop1)
                    Next

                    Dim Writer As StreamWriter = File.CreateText(Application.StartupPath + "\default_data.zalridor")

                    For Loop1 = 0 To C_EEPROM_SUM - 1
                        ' BitConverter.ToString of a single byte gives two uppercase hex digits,
                        ' such as "0A", which matches the format read above.
                        Writer.WriteLine(BitConverter.ToString(DefaultData, Loop1, 1))
                    Next

                    Writer.Close()
                Case "Write_Password"
                    MSComm_Stop()
                    ChannelMsg.Msgbox_Msg("密码更改成功!", "Password change is successful!")

                Case "Read_Password"
                    MSComm_Stop()
                    PasswordForm.ShowDialog()

            End Select
        ElseIf MSCommStatus = 6 Then
            MSComm_Stop()
        ElseIf MSCommStatus = 7 Then
            ' The timer is stopped before the modal dialog so that no further tick, timeout or
            ' repeated prompt runs while the user types.
            Timer1.Enabled = False
            InputPasswordForm.ShowDialog()

        End If

        ' A nonzero value means the countdown is running. When it expires in state 0, the connect
        ' frame is resent. The fifth expiry gives up, which allows four resends after the first
        ' attempt. An expiry in any other state ends the session.
        If MSCommTimeOut Then
            ' The receive thread resets the count, so the decrement must not overwrite its reset.
            Interlocked.Decrement(MSCommTimeOut)
            If MSCommTimeOut = 0 Then
                If MSCommStatus = 0 Then
                    MSCommReconnectionCount += 1
                    If MSCommReconnectionCount >= 5 Then
                        MSComm_Stop()
                        ChannelMsg.Msgbox_Msg("连接对讲机失败!", "Connection radios failed!")

                    Else
                        MSCommTimeOut = C_MSCommTimeOut_Tx_Connect
                        SerialPort1.Write(Tx_Connect, 0, Tx_Connect.Length)
                    End If
                Else
                    MSComm_Stop()
                    ChannelMsg.Msgbox_Msg("传输中断请检测线路连接后重试!!!", "Transmission interruption, please check connections and try again!!!")

                End If
            End If
        End If

        ' When this countdown expires, the next entry in ComForm's port list is opened and the
        ' connect frame is sent on it. ChangeCOM_Count stops the cycle once it exceeds the number
        ' of ports; with 3 ports, the fourth expiry gives up. Any exception while switching also
        ' ends the session.
        If ChangeCOM_CNT Then
            ChangeCOM_CNT -= 1
            If ChangeCOM_CNT = 0 Then
                ChangeCOM_Count += 1
                If ChangeCOM_Count > ComForm.ComboBox1.Items.Count Then
                    MSComm_Stop()
                    ChannelMsg.Msgbox_Msg("连接对讲机失败!", "Connection radios failed!")

                Else
                    Try
                        If SerialPort1.IsOpen = True Then
                            Thread.Sleep(500)
                            Application.DoEvents()
                            SerialPort1.Close()

                        End If


                        ' Wraps around: with 3 ports, index 2 advances to 3 and resets to 0.
                        COM_SelectIndex += 1
                        If COM_SelectIndex >= ComForm.ComboBox1.Items.Count Then
                            COM_SelectIndex = 0
                        End If
                        ComForm.ComboBox1.SelectedIndex = COM_SelectIndex
                        SerialPort1.PortName = ComForm.ComboBox1.Text
                        SerialPort1.Open()

                        MSCommTimeOut = C_MSCommTimeOut_Tx_Connect
                        MSCommReconnectionCount = 0
                        SerialPort1.Write(Tx_Connect, 0, Tx_Connect.Length)

                    Catch ex As Exception
                        MSComm_Stop()
                        ChannelMsg.Msgbox_Msg("连接对讲机失败!", "Connection radios failed!")

                    End Try
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' The menu item and the toolbar button both open MSCommReadForm, and the matching write pair
    ''' both open MSCommWriteForm.
    ''' </summary>
    Private Sub 从对讲机读取数据RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 从对讲机读取数据RToolStripMenuItem.Click
        MSCommReadForm.ShowDialog()
    End Sub
    Private Sub 向对讲机写入数据WToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 向对讲机写入数据WToolStripMenuItem.Click
        MSCommWriteForm.ShowDialog()
    End Sub
    Private Sub ReadToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadToolStripButton.Click
        MSCommReadForm.ShowDialog()
    End Sub
    Private Sub WriteToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WriteToolStripButton.Click
        MSCommWriteForm.ShowDialog()
    End Sub
    Private Sub ComPortToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComPortToolStripButton.Click
        ComForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each editor menu item shows its child window through SafeLoadWindowByName.
    ''' </summary>
    Private Sub 信道信息CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 信道信息CToolStripMenuItem.Click
        SafeLoadWindowByName(ChannelMsg)
    End Sub
    Private Sub 整机信息OToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 整机信息OToolStripMenuItem.Click
        SafeLoadWindowByName(TypeFuncMsgForm)
    End Sub
    Private Sub 扫描信息SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 扫描信息SToolStripMenuItem.Click
        SafeLoadWindowByName(ScanFuncMsgForm)
    End Sub
    Private Sub 提示音AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 提示音AToolStripMenuItem.Click
        SafeLoadWindowByName(BeepForm)
    End Sub
    Private Sub 双音多频DToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 双音多频DToolStripMenuItem.Click
        SafeLoadWindowByName(DtmfForm)
    End Sub
    Private Sub 两音TToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 两音TToolStripMenuItem.Click
        SafeLoadWindowByName(_2ToneForm)
    End Sub
    Private Sub 五音FToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 五音FToolStripMenuItem.Click
        SafeLoadWindowByName(_5ToneForm)
    End Sub
    Private Sub 紧急报警信息EToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 紧急报警信息EToolStripMenuItem.Click
        SafeLoadWindowByName(SOSMsgForm)
    End Sub
    Private Sub 收音机存储信道JToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 收音机存储信道JToolStripMenuItem.Click
        SafeLoadWindowByName(RadioMsgForm)
    End Sub
    Private Sub 嵌入信息IToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 嵌入信息IToolStripMenuItem.Click
        SafeLoadWindowByName(MsgForm)
    End Sub
    Private Sub 对讲机信息RToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 对讲机信息RToolStripMenuItem.Click
        SafeLoadWindowByName(RadioInfoForm)
    End Sub
    Private Sub 机型信息MToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 机型信息MToolStripMenuItem.Click
        SafeLoadWindowByName(TypeMsgForm)
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Starts a read of the password blocks. A False result needs no handling here because
    ''' MSComm_StartInit has already shown its message.
    ''' </summary>
    Private Sub 更改密码CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 更改密码CToolStripMenuItem.Click
        If MSComm_StartInit("Read_Password", RPassword_EEPROM_Add_Length_List) Then
        End If
    End Sub
    ''' <summary>
    ''' Applies the chosen language to the main form and to each child form in turn. Any exception
    ''' is rethrown to the caller.
    ''' </summary>
    Private Sub changeLanguage(ByVal languageName As String)
        Try
            LanguageHelper.SetLanguage(languageName, Me)
            LanguageHelper.SetLanguage(languageName, _2ToneForm)
            LanguageHelper.SetLanguage(languageName, _5ToneForm)
            LanguageHelper.SetLanguage(languageName, AboutForm)
            LanguageHelper.SetLanguage(languageName, BeepForm)
            LanguageHelper.SetLanguage(languageName, ChannelEditForm)
            LanguageHelper.SetLanguage(languageName, ChannelMsg)
            LanguageHelper.SetLanguage(languageName, ComForm)
            LanguageHelper.SetLanguage(languageName, DtmfForm)
            LanguageHelper.SetLanguage(languageName, InputPasswordForm)
            LanguageHelper.SetLanguage(languageName, MSCommReadForm)
            LanguageHelper.SetLanguage(languageName, MSCommWriteForm)
            LanguageHelper.SetLanguage(languageName, MsgForm)
            LanguageHelper.SetLanguage(languageName, PasswordForm)
            LanguageHelper.SetLanguage(languageName, RadioMsgForm)
            LanguageHelper.SetLanguage(languageName, ScanFuncMsgForm)
            LanguageHelper.SetLanguage(languageName, RadioInfoForm)
            LanguageHelper.SetLanguage(languageName, SOSMsgForm)
            LanguageHelper.SetLanguage(languageName, TypeFuncMsgForm)
            LanguageHelper.SetLanguage(languageName, TypeMsgForm)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    ''' <summary>
    ''' Does nothing if Chinese is already active. Otherwise it closes every child window, saves
    ''' form data, relabels all forms, loads the data back, and shows the channel window cascaded.
    ''' The choice is stored in Config.zalridor, and failures to write that file are ignored.
    ''' </summary>
    Private Sub 中文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中文ToolStripMenuItem.Click
        If Language = "zh-CN" Then
            Return
        End If

        CloseAllToolStripMenuItem_Click(sender, e)

        Language = "zh-CN"
        中文ToolStripMenuItem.Checked = True
        英文ToolStripMenuItem.Checked = False

        AllForm_SaveData(sender, e)

        changeLanguage(Language)

        AllForm_LoadData(sender, e)

        FormTreeViewHide()
        SafeLoadWindowByName(ChannelMsg)

        CascadeToolStripMenuItem_Click(sender, e)

        Try
            Dim FileWrite As StreamWriter = File.CreateText(Application.StartupPath + "\Config.zalridor")
            FileWrite.WriteLine(Language)
            FileWrite.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors the Chinese handler for "en-US", with the same steps in the same order.
    ''' </summary>
    Private Sub 英文ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英文ToolStripMenuItem.Click
        If Language = "en-US" Then
            Return
        End If

        CloseAllToolStripMenuItem_Click(sender, e)

        Language = "en-US"
        中文ToolStripMenuItem.Checked = False
        英文ToolStripMenuItem.Checked = True

        AllForm_SaveData(sender, e)

        changeLanguage(Language)

        AllForm_LoadData(sender, e)

        FormTreeViewHide()
        SafeLoadWindowByName(ChannelMsg)

        CascadeToolStripMenuItem_Click(sender, e)

        Try
            Dim FileWrite As StreamWriter = File.CreateText(Application.StartupPath + "\Config.zalridor")
            FileWrite.WriteLine(Language)
            FileWrite.Close()
        Catch ex As Exception
        End Try
    End Sub

End Class
