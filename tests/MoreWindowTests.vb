''' <summary>
''' Scan, emergency, receive-only memories, port, channel edit and language.
''' </summary>
Public Class MoreWindowTests

    <Fact>
    Public Sub ChannelListsOfScanAndEmergencyFollowTheGridAndStoreChannelNumbers()
        ' The scan and emergency windows are opened before the channel is given a frequency, so
        ' their channel lists must follow the grid while they stay open. They must not only be
        ' filled when a window loads.
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.扫描信息SToolStripMenuItem.PerformClick()
                   F.MDIParent1.紧急报警信息EToolStripMenuItem.PerformClick()
                   ' Giving row 300 a frequency makes channel 300 a used channel. Each list should
                   ' then offer it.
                   ProgramTests.EditRx(300, "145.500")
                   Assert.Contains("300", F.ScanFuncMsgForm.ComboBox优先信道.Items.Cast(Of String))
                   Assert.Contains("300", F.SOSMsgForm.ComboBox紧急信道.Items.Cast(Of String))
                   F.ScanFuncMsgForm.ComboBox优先信道.Text = "300"
                   F.SOSMsgForm.ComboBox紧急信道.Text = "300"
                   ' The Deactivate handlers store each window's values into EEPROM_Byte. Nothing
                   ' here moves the focus, so they are called directly.
                   F.ScanFuncMsgForm.ScanFuncMsgForm_Deactivate(Nothing, EventArgs.Empty)
                   F.SOSMsgForm.SOSMsgForm_Deactivate(Nothing, EventArgs.Empty)
                   ' The chosen number is stored low byte first: 44 + 1·256 = 300. The scan window
                   ' stores it at &HF20 and the emergency window at &HF40.
                   Assert.Equal(New Byte() {44, 1}, Ui.Bytes(&HF20, 2))
                   Assert.Equal(New Byte() {44, 1}, Ui.Bytes(&HF40, 2))
                   ' Clearing the frequency frees the channel again. Both lists must then drop it,
                   ' even though it was the chosen value a moment before.
                   ProgramTests.EditRx(300, "")
                   Assert.DoesNotContain("300", F.ScanFuncMsgForm.ComboBox优先信道.Items.Cast(Of String))
                   Assert.DoesNotContain("300", F.SOSMsgForm.ComboBox紧急信道.Items.Cast(Of String))
                   F.ScanFuncMsgForm.Close()
                   F.SOSMsgForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ReceiveOnlyMemoriesTakeBroadcastFrequenciesAndRefuseOthers()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.收音机存储信道JToolStripMenuItem.PerformClick()
                   Dim g = F.RadioMsgForm.DataGridView1
                   ' Each entry goes through the grid's editing control and EndEdit, so the cell
                   ' checks run as they do when a user types.
                   Dim enter = Sub(row As Integer, text As String)
                                   g.CurrentCell = g.Item("Column频率", row)
                                   g.BeginEdit(True)
                                   g.EditingControl.Text = text
                                   g.EndEdit()
                               End Sub
                   enter(0, "98.1")
                   enter(1, "1.008")
                   ' Each entered unit counts 100000. So 98.1 is stored as 9810000 and 1.008 as
                   ' 100800. Memory 0 is at &H1300 and memory 1 four bytes later, each stored low
                   ' byte first.
                   Assert.Equal(9810000, F.MDIParent1.Get_4ByteToU32_L_H(&H1300))
                   Assert.Equal(100800, F.MDIParent1.Get_4ByteToU32_L_H(&H1304))
                   ' 112.0 must be refused. shown holds what was displayed during the entry, and
                   ' memory 0 keeps its earlier value.
                   Dim shown = Ui.Answering(Sub() enter(0, "112.0"))
                   Assert.NotEmpty(shown)
                   Assert.Equal(9810000, F.MDIParent1.Get_4ByteToU32_L_H(&H1300))
                   F.RadioMsgForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub PortChosenInThePortWindowBecomesTheSerialPort()
        Ui.Run(Sub()
                   Dim c = F.ComForm
                   ' ShowDialog blocks this thread until the dialog closes. For that reason the
                   ' port is added, picked and confirmed by the handler given to Ui.Once
                   ' beforehand.
                   Ui.Once(c, Sub()
                                  c.ComboBox1.Items.Add("/dev/ttyTEST")
                                  c.ComboBox1.SelectedIndex = c.ComboBox1.Items.Count - 1
                                  c.OK_Button.PerformClick()
                              End Sub)
                   c.ShowDialog()
                   Assert.Equal("/dev/ttyTEST", F.MDIParent1.SerialPort1.PortName)
                   ' The port name is put back so that later tests do not open the test name.
                   F.MDIParent1.SerialPort1.PortName = "/dev/ttyS0"
               End Sub)
    End Sub

    <Fact>
    Public Sub ChannelEditWindowWritesTheChannelAndSwitchingChannelsCopiesNothing()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   ProgramTests.EditRx(5, "145.500")
                   ProgramTests.EditRx(6, "435.000")
                   ' These are the 32 bytes of channel 6's record before the edit window touches
                   ' anything. They are compared again after switching channels.
                   Dim before = Ui.Bytes(F.ChannelMsg.Get_CHAddress(6), 32)
                   Dim g = F.ChannelMsg.ChannelMsgDataGridView
                   g.CurrentCell = g.Item("ColumnRxFreq", 5)
                   F.ChannelMsg.Button信道编辑.PerformClick()
                   Dim ed = F.ChannelEditForm
                   ' The edit window opens on the grid's current row, which is row 5.
                   Assert.Equal(5, ed.ComboBox编辑信道号.SelectedIndex)
                   ed.ComboBox发射功率.SelectedIndex = 1
                   ' Setting SelectedIndex from code does not raise SelectionChangeCommitted.
                   ' Ui.Raise therefore runs the handler that stores the change.
                   Ui.Raise(ed, "ComboBox发射功率_SelectionChangeCommitted")
                   ed.ComboBox带宽.SelectedIndex = 2
                   Ui.Raise(ed, "ComboBox带宽_SelectionChangeCommitted")
                   ed.CheckBox倒频.Checked = True
                   ed.CheckBox脱网.Checked = True
                   ' The power chosen in the edit window must reach row 5 of the channel grid.
                   Assert.Equal(F.ChannelMsg.Column发射功率.Items(1), g.Item("Column发射功率", 5).Value)
                   ' Switching to channel 6 must not write channel 5's settings into channel 6.
                   ' Its 32 bytes stay as they were.
                   ed.ComboBox编辑信道号.SelectedIndex = 6
                   Assert.Equal(before, Ui.Bytes(F.ChannelMsg.Get_CHAddress(6), 32))
                   ed.Close()
                   ' The loader flag must be cleared once the window has closed.
                   Assert.False(ChannelEditFormLoader)
               End Sub)
    End Sub

    <Fact>
    Public Sub ScanFlagTickedInTheEditWindowSurvivesASaveWithTheWindowOpen()
        Dim path As String = Ui.TempFile()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   ProgramTests.EditRx(0, "145.500")
                   ' This reads channel 0's flag in the table at &H1FC0, which is the table
                   ' toggled by the scan check box.
                   Dim before As Boolean = F.ChannelMsg.CHStatus_Read(0, &H1FC0)
                   Dim g = F.ChannelMsg.ChannelMsgDataGridView
                   g.CurrentCell = g.Item("ColumnRxFreq", 0)
                   F.ChannelMsg.Button信道编辑.PerformClick()
                   Dim scan = Ui.Through(F.ChannelEditForm.GroupBox2, F.ChannelEditForm.CheckBox扫描添加)
                   scan.Checked = Not scan.Checked
                   ' The save runs while the edit window is still open. The image then has to hold
                   ' the flipped flag, not the value from before.
                   Ui.Choosing(path, Sub() F.MDIParent1.SaveToolStripMenuItem.PerformClick())
                   Assert.Equal(Not before, F.ChannelMsg.CHStatus_Read(0, &H1FC0))
                   F.ChannelEditForm.Close()
               End Sub)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub EditWindowShowsTheOpenedChannelAndTouchingItStoresNothingOld()
        Dim opened As String = Ui.TempFile()
        Dim edited As String = Ui.TempFile()
        Ui.Run(Sub()
                   Dim m = F.MDIParent1
                   m.NewToolStripMenuItem.PerformClick()
                   ProgramTests.EditRx(0, "145.500")
                   Dim g = F.ChannelMsg.ChannelMsgDataGridView
                   g.CurrentCell = g.Item("ColumnRxFreq", 0)
                   F.ChannelMsg.Button信道编辑.PerformClick()
                   Dim ed = F.ChannelEditForm
                   Dim power = Ui.Through(ed.GroupBox1, ed.ComboBox发射功率)
                   Dim name = Ui.Through(ed.GroupBox1, ed.TextBox信道名称)
                   Dim scan = Ui.Through(ed.GroupBox2, ed.CheckBox扫描添加)
                   Dim tail = Ui.Through(ed.GroupBox2, ed.CheckBox尾音消除)
                   Dim setPower = Sub(index As Integer)
                                      power.SelectedIndex = index
                                      Ui.Raise(ed, "ComboBox发射功率_SelectionChangeCommitted")
                                  End Sub
                   ' The opened file's channel differs from a new channel in a box filled before the power.
                   setPower(2)
                   tail.Checked = Not tail.Checked
                   Ui.Choosing(opened, Sub() m.SaveToolStripMenuItem.PerformClick())
                   ' This records what the edit window shows for the file saved as opened.
                   Dim shown = {power.SelectedIndex, scan.Checked, name.Text, tail.Checked}
                   ' All four fields are now changed. The image is saved again under the second
                   ' file.
                   setPower(1)
                   scan.Checked = Not scan.Checked
                   name.Text = "TEST1"
                   Ui.Raise(ed, "TextBox信道名称_LostFocus")
                   Ui.Choosing(edited, Sub() m.SaveToolStripMenuItem.PerformClick())
                   ' New, then Open of the first file: the edit window must show that file's
                   ' channel again, not the values typed last.
                   m.NewToolStripMenuItem.PerformClick()
                   Ui.Choosing(opened, Sub() m.OpenToolStripMenuItem.PerformClick())
                   Assert.Equal(shown, {power.SelectedIndex, scan.Checked, name.Text, tail.Checked})
                   ' Losing focus after the open must store nothing left over from the earlier
                   ' edits.
                   Ui.Raise(ed, "TextBox信道名称_LostFocus")
                   ' The second file is removed so that the save below writes it anew.
                   IO.File.Delete(edited)
                   Ui.Choosing(edited, Sub() m.SaveToolStripMenuItem.PerformClick())
                   ' Equal bytes show that opening and touching the window changed nothing in the
                   ' image.
                   Assert.Equal(IO.File.ReadAllBytes(opened), IO.File.ReadAllBytes(edited))
                   ed.Close()
               End Sub)
        IO.File.Delete(opened)
        IO.File.Delete(edited)
    End Sub

    <Fact>
    Public Sub LanguageSwitchChangesTextsKeepsEditsAndIsRemembered()
        Ui.Run(Sub()
                   Dim m = F.MDIParent1
                   m.NewToolStripMenuItem.PerformClick()
                   ProgramTests.EditRx(7, "146.500")
                   ' The byte is set behind the windows' backs. It must survive both language
                   ' switches untouched.
                   EEPROM_Byte(&HF00) = 4
                   m.英文ToolStripMenuItem.PerformClick()
                   Assert.Equal("&File", m.FileMenu.Text)
                   Assert.Equal("New", m.NewToolStripButton.ToolTipText)
                   Assert.Equal("Channel Information", m.EditMenuListTreeView.Nodes(0).Nodes(0).Text)
                   Assert.Equal("Close", F.ChannelMsg.Button1.Text)
                   ' The frequency edited before the switch is still shown afterwards.
                   Assert.Equal("146.50000", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 7).Value)
                   Assert.Equal(4, EEPROM_Byte(&HF00))
                   ' The first line of Config.zalridor records the chosen language, which is how
                   ' the choice is remembered.
                   Assert.Equal("en-US", IO.File.ReadAllLines(IO.Path.Combine(Application.StartupPath, "Config.zalridor"))(0))
                   m.中文ToolStripMenuItem.PerformClick()
                   Assert.Equal("文件(&F)", m.FileMenu.Text)
                   Assert.Equal("信道信息", m.EditMenuListTreeView.Nodes(0).Nodes(0).Text)
                   Assert.Equal("146.50000", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 7).Value)
                   Assert.Equal("zh-CN", IO.File.ReadAllLines(IO.Path.Combine(Application.StartupPath, "Config.zalridor"))(0))
               End Sub)
    End Sub
End Class
