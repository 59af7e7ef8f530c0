''' <summary>
''' Each job run through the program's own windows on the UI thread (see Ui).
''' </summary>
Public Class ProgramTests

    ''' <summary>
    ''' Shared helper for both test classes. It types a receive frequency into a row through the
    ''' editing control. Calling ChannelMsg_Deactivate then stores the grid into EEPROM_Byte, as
    ''' when the window loses focus.
    ''' </summary>
    Friend Shared Sub EditRx(ByVal row As Integer, ByVal text As String)
        Dim g As DataGridView = F.ChannelMsg.ChannelMsgDataGridView
        g.CurrentCell = g.Item("ColumnRxFreq", row)
        g.BeginEdit(True)
        g.EditingControl.Text = text
        g.EndEdit()
        F.ChannelMsg.ChannelMsg_Deactivate(Nothing, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' New reloads the default image. Every test that needs a known image starts with this.
    ''' </summary>
    Private Shared Sub NewImage()
        F.MDIParent1.NewToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsChannelWindowAndTheTreeTheFeatureByteAllows()
        Ui.Run(Sub()
                   NewImage()
                   Assert.Contains(F.ChannelMsg, F.MDIParent1.MdiChildren)
                   Dim root As TreeNode = F.MDIParent1.EditMenuListTreeView.Nodes(0)
                   Assert.Equal("ZALRIDOR-68D", root.Text)
                   ' With the default image the model node has 11 child windows.
                   Assert.Equal(11, root.Nodes.Count)
                   ' Row 512 of a new image already carries 146.00000 from the default data.
                   Assert.Equal("146.00000", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 512).Value)
                   ' With byte 10 set to Bit0 alone, FormTreeViewHide leaves 8 nodes and hides the
                   ' two-tone menu item.
                   EEPROM_Byte(10) = Bit0
                   F.MDIParent1.FormTreeViewHide()
                   Assert.Equal(8, F.MDIParent1.EditMenuListTreeView.Nodes(0).Nodes.Count)
                   Assert.False(F.MDIParent1.两音TToolStripMenuItem.Visible)
                   ' New restores byte 10 from the default data, so all 11 nodes return.
                   NewImage()
                   Assert.Equal(11, F.MDIParent1.EditMenuListTreeView.Nodes(0).Nodes.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChannelInABandIsTakenAndOneOutsideEveryBandIsRefused()
        Ui.Run(Sub()
                   NewImage()
                   EditRx(3, "145.500")
                   Assert.Equal("145.50000", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 3).Value)
                   ' An accepted frequency also sets channel 3's bit in the table at &H1F80.
                   Assert.True(F.ChannelMsg.CHStatus_Read(3, &H1F80))
                   ' 180.000 lies outside every band. shown holds what was displayed, the cell
                   ' stays empty and channel 4's bit stays clear.
                   Dim shown = Ui.Answering(Sub() EditRx(4, "180.000"))
                   Assert.NotEmpty(shown)
                   Assert.Equal("", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 4).Value)
                   Assert.False(F.ChannelMsg.CHStatus_Read(4, &H1F80))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveStoresOpenWindowsEditsAndOpenBringsThemBackAfterNew()
        Dim path As String = Ui.TempFile()
        Ui.Run(Sub()
                   NewImage()
                   EditRx(5, "145.500")
                   F.MDIParent1.嵌入信息IToolStripMenuItem.PerformClick()
                   F.MsgForm.TextBox嵌入信息.Text = "SAVED"
                   Ui.Choosing(path, Sub() F.MDIParent1.SaveToolStripMenuItem.PerformClick())
                   ' This is the whole 32768-byte image at the moment of the save. The file holds
                   ' one line per byte.
                   Dim saved() As Byte = Ui.Bytes(0, 32768)
                   Assert.Equal(32768, IO.File.ReadAllLines(path).Length)
                   ' The embedded text is stored padded, so six bytes read back as "SAVED " with a
                   ' trailing space.
                   Assert.Equal("SAVED ", Text.Encoding.ASCII.GetString(Ui.Bytes(&H1480, 6)))
                   NewImage()
                   Assert.Equal("", F.MsgForm.TextBox嵌入信息.Text)
                   Assert.Equal("", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 5).Value)
                   ' After New has cleared both the text and the channel, Open must bring back
                   ' every byte.
                   Ui.Choosing(path, Sub() F.MDIParent1.OpenToolStripMenuItem.PerformClick())
                   Assert.Equal(saved, Ui.Bytes(0, 32768))
                   ' The text box shows the stored text without its padding space.
                   Assert.Equal("SAVED", F.MsgForm.TextBox嵌入信息.Text)
                   Assert.Equal("145.50000", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 5).Value)
                   F.MsgForm.Close()
               End Sub)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub OpenOfAShortFileAndNewWithAShortDefaultFileAreReportedAndKeepTheImage()
        Dim path As String = Ui.TempFile()
        ' A 100-line file is far shorter than the 32768 lines an image needs.
        IO.File.WriteAllLines(path, Enumerable.Repeat("00", 100))
        Ui.Run(Sub()
                   Dim defaults As String = IO.Path.Combine(Application.StartupPath, "default_data.zalridor")
                   NewImage()
                   EditRx(5, "145.500")
                   Dim before() As Byte = Ui.Bytes(0, 32768)
                   Dim shown = Ui.Answering(Sub() Ui.Choosing(path, Sub() F.MDIParent1.OpenToolStripMenuItem.PerformClick()))
                   ' The open is refused with this message, and the image stays byte for byte as
                   ' before.
                   Assert.Equal({"文件读取失败!"}, shown)
                   Assert.Equal(before, Ui.Bytes(0, 32768))
                   ' The real default file is moved aside and replaced by the short file, so New
                   ' meets the same short input.
                   IO.File.Move(defaults, path & ".default")
                   IO.File.Copy(path, defaults)
                   Try
                       shown = Ui.Answering(Sub() NewImage())
                   Finally
                       IO.File.Delete(defaults)
                       IO.File.Move(path & ".default", defaults)
                   End Try
                   Assert.Equal({"文件读取失败!"}, shown)
                   Assert.Equal(before, Ui.Bytes(0, 32768))
                   ' The refused New also keeps the image and the grid as they were.
                   Assert.Equal("145.50000", F.ChannelMsg.ChannelMsgDataGridView.Item("ColumnRxFreq", 5).Value)
               End Sub)
        IO.File.Delete(path)
    End Sub

    <Fact>
    Public Sub DcsToneThatIsNotThreeOctalDigitsOrIsClearedKeepsTheStoredTone()
        Ui.Run(Sub()
                   NewImage()
                   EditRx(3, "145.500")
                   Dim m = F.ChannelMsg
                   Dim g = m.ChannelMsgDataGridView
                   Dim enter = Sub(column As String, text As String)
                                   g.CurrentCell = g.Item(column, 3)
                                   g.BeginEdit(True)
                                   g.EditingControl.Text = text
                                   g.EndEdit()
                               End Sub
                   ' Both tone types are switched to DCS first, so the stored tone is a DCS code
                   ' starting with "D".
                   enter("Column亚音解码类型", "DCS")
                   enter("Column亚音编码类型", "DCS")
                   Dim stored As Object = g.Item("Column亚音解码", 3).Value
                   ' The tone fields are the four bytes from offset 7 in channel 3's record.
                   Dim bytes() As Byte = Ui.Bytes(m.Get_CHAddress(3) + 7, 4)
                   Assert.StartsWith("D", CStr(stored))
                   For Each column As String In {"Column亚音解码", "Column亚音编码"}
                       ' "D089N" is refused because 8 and 9 are not octal digits. An empty entry
                       ' is refused as well, and in both cases the cell and the bytes keep the
                       ' stored tone.
                       For Each text As String In {"D089N", ""}
                           enter(column, text)
                           Assert.Equal(stored, g.Item(column, 3).Value)
                           Assert.Equal(bytes, Ui.Bytes(m.Get_CHAddress(3) + 7, 4))
                       Next
                   Next
                   ' The same tone typed in the channel edit window.
                   m.Button信道编辑.PerformClick()
                   Dim ed = F.ChannelEditForm
                   For Each box As ComboBox In {ed.ComboBox亚音解码, ed.ComboBox亚音编码}
                       Ui.Through(ed.GroupBox1, box).Text = "D089N"
                       ' Setting Text raises no Validating. The non-public handler is therefore
                       ' found by name and invoked, as a focus change would do.
                       GetType(ChannelEditForm).GetMethod(box.Name & "_Validating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ed, {box, New ComponentModel.CancelEventArgs()})
                       Assert.Equal(stored, box.Text)
                   Next
                   Assert.Equal(bytes, Ui.Bytes(m.Get_CHAddress(3) + 7, 4))
                   ed.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Ui.Run(Sub()
                   ' The main window holds the exit back, so the test host goes on.
                   Dim reason As CloseReason = CloseReason.None
                   ' Cancelling the close keeps the main window, and so the test host, running.
                   ' The handler only records why the close was asked for.
                   Dim hold As FormClosingEventHandler = Sub(s, e)
                                                             reason = e.CloseReason
                                                             e.Cancel = True
                                                         End Sub
                   AddHandler F.MDIParent1.FormClosing, hold
                   F.MDIParent1.ExitToolStripMenuItem.PerformClick()
                   RemoveHandler F.MDIParent1.FormClosing, hold
                   ' ApplicationExitCall shows the exit went through Application.Exit.
                   Assert.Equal(CloseReason.ApplicationExitCall, reason)
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewTogglesHideAndShowTheirParts()
        Ui.Run(Sub()
                   Dim m = F.MDIParent1
                   For Each pair In {Tuple.Create(Of ToolStripMenuItem, Control)(m.TreeViewToolStripMenuItem, m.Panel1),
                                     Tuple.Create(Of ToolStripMenuItem, Control)(m.ToolBarToolStripMenuItem, m.ToolStrip),
                                     Tuple.Create(Of ToolStripMenuItem, Control)(m.StatusBarToolStripMenuItem, m.StatusStrip)}
                       ' Each toggle is clicked twice, so its part ends visible again for later
                       ' tests.
                       pair.Item1.PerformClick()
                       Assert.False(pair.Item2.Visible)
                       pair.Item1.PerformClick()
                       Assert.True(pair.Item2.Visible)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ModelInformationShowsTheModel()
        Ui.Run(Sub()
                   F.MDIParent1.机型信息MToolStripMenuItem.PerformClick()
                   Assert.Contains(F.TypeMsgForm, F.MDIParent1.MdiChildren)
                   Assert.Equal("ZALRIDOR-68D", Ui.Through(F.TypeMsgForm.Panel1, F.TypeMsgForm.ComboBox机型).Text)
                   F.TypeMsgForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheModelAndTheVersion()
        Ui.Run(Sub()
                   Dim a = F.AboutForm
                   Dim shown As String = ""
                   ' The labels can only be read while the modal dialog is up. The handler reads
                   ' them and then closes the dialog with OK.
                   Ui.Once(a, Sub()
                                  shown = a.Label机型.Text & " " & a.Label版本.Text
                                  a.OK_Button.PerformClick()
                              End Sub)
                   F.MDIParent1.AboutToolStripMenuItem.PerformClick()
                   ' The version shown must equal the program assembly's own version.
                   Assert.Equal("ZALRIDOR-68D " & GetType(AboutForm).Assembly.GetName().Version.ToString(), shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowMenuTilesCascadesAndClosesTheWindows()
        Ui.Run(Sub()
                   Dim m = F.MDIParent1
                   m.嵌入信息IToolStripMenuItem.PerformClick()
                   Dim c As Form = F.ChannelMsg, msg As Form = F.MsgForm
                   ' Tiled vertically, the two windows share a top edge and do not overlap.
                   m.TileVerticalToolStripMenuItem.PerformClick()
                   Assert.Equal(c.Top, msg.Top)
                   Assert.False(c.Bounds.IntersectsWith(msg.Bounds))
                   ' Cascaded, they overlap but start at different points.
                   m.CascadeToolStripMenuItem.PerformClick()
                   Assert.True(c.Bounds.IntersectsWith(msg.Bounds))
                   Assert.NotEqual(c.Location, msg.Location)
                   m.CloseAllToolStripMenuItem.PerformClick()
                   Assert.Empty(m.MdiChildren)
                   ' The channel window is opened again because other tests expect it to be open.
                   m.信道信息CToolStripMenuItem.PerformClick()
               End Sub)
    End Sub

    <Fact>
    Public Sub RadioInformationShowsTheBandTable()
        Ui.Run(Sub()
                   NewImage()
                   F.MDIParent1.对讲机信息RToolStripMenuItem.PerformClick()
                   ' These show the first receive band and the seventh transmit band of a new
                   ' image.
                   Assert.Equal("136-174MHz", F.RadioInfoForm.TextBoxRxBand_1.Text)
                   Assert.Equal("066-088MHz", F.RadioInfoForm.TextBoxTxBand_7.Text)
                   F.RadioInfoForm.Close()
                   ' Closing the window unchecks its menu item.
                   Assert.False(F.MDIParent1.对讲机信息RToolStripMenuItem.Checked)
               End Sub)
    End Sub
End Class
