''' <summary>
''' The settings windows: what each stores in the image and shows again after a reload.
''' </summary>
Public Class WindowTests

    ''' <summary>
    ''' Calls the image-to-window loader directly with no sender, refilling every open window from
    ''' EEPROM_Byte as a reload does.
    ''' </summary>
    Private Shared Sub Reload()
        F.MDIParent1.AllForm_LoadData(Nothing, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub DtmfCodeAndSpeedAreStoredAndShownAgain()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.双音多频DToolStripMenuItem.PerformClick()
                   Dim d = F.DtmfForm
                   ' Speed index 3 is stored as 20 at 0xF30, as the first assertion checks.
                   d.ComboBox双音多频速率.SelectedIndex = 3
                   d.DataGridView1.CurrentCell = d.DataGridView1.Item("Column0", 2)
                   d.DataGridView1.BeginEdit(True)
                   d.DataGridView1.EditingControl.Text = "12*#"
                   d.DataGridView1.EndEdit()
                   ' Called directly, since no focus change happens in the test, to store the
                   ' window's values in the image.
                   d.DtmfForm_Deactivate(Nothing, EventArgs.Empty)
                   Assert.Equal(20, EEPROM_Byte(&HF30))
                   ' Code digits pack two per byte, first digit in the high nibble: "12" gives
                   ' 0x12, and * and # go in as E and F to give 0xEF. The unused third byte stays
                   ' 0xFF, and 0x102C holds the code length, 4.
                   Assert.Equal(New Byte() {&H12, &HEF, &HFF}, Ui.Bytes(&H1020, 3))
                   Assert.Equal(4, EEPROM_Byte(&H102C))
                   Reload()
                   Assert.Equal("12*#", d.DataGridView1.Item("Column0", 2).Value)
                   Assert.Equal(3, d.ComboBox双音多频速率.SelectedIndex)
                   ' Pasted text, which no key filter sees, keeps only its code characters.
                   Dim g = Ui.Through(d.TabPage3, d.DataGridView1)
                   g.CurrentCell = g.Item("Column0", 2)
                   g.BeginEdit(True)
                   ' Paste bypasses the key filter, so the dash is dropped and the a is
                   ' upper-cased. "12A" then packs as 0x12 and 0xAF, the odd nibble filled with F,
                   ' and the length at 0x102C becomes 3.
                   CType(g.EditingControl, TextBox).Paste("1-2a")
                   g.EndEdit()
                   Assert.Equal("12A", g.Item("Column0", 2).Value)
                   Assert.Equal(New Byte() {&H12, &HAF, 3}, {EEPROM_Byte(&H1020), EEPROM_Byte(&H1021), EEPROM_Byte(&H102C)})
                   Ui.Through(d.GroupBox1, d.TextBox2).Paste("1-2a")
                   Assert.Equal("12A", d.TextBox2.Text)
                   ' The text box follows the same packing at 0xFD0, with its length at 0xFDC.
                   Assert.Equal(New Byte() {&H12, &HAF, &HFF, 3}, {EEPROM_Byte(&HFD0), EEPROM_Byte(&HFD1), EEPROM_Byte(&HFD2), EEPROM_Byte(&HFDC)})
                   d.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoToneLongToneSurvivesReloadAndDecodeToneIsStoredTimesTen()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.两音TToolStripMenuItem.PerformClick()
                   Dim t = F._2ToneForm
                   Dim g = t.DataGridView1
                   g.Item("Column第一个音频率", 0).Value = "1000.0"
                   g.Item("Column第二个音频率", 0).Value = "1500.0"
                   g.Item("Column第一个音持续时间", 0).Value = t.Column第一个音持续时间.Items(5)
                   g.Item("Column第二个音持续时间", 0).Value = t.Column第二个音持续时间.Items(5)
                   g.Item("Column音频间隔时间", 0).Value = t.Column音频间隔时间.Items(0)
                   ' The trailing space is part of the value; after Reload the cell must hold the
                   ' same four characters.
                   g.Item("Column长音持续时间", 0).Value = "1.0 "
                   g.Item("Column别名", 0).Value = "A"
                   ' Stored times ten as 10005 (0x2715) and read back from 0x400 by
                   ' Get_2ByteToU16_L_H.
                   t.NumericUpDown1_A.Value = 1000.5D
                   t._2ToneForm_Deactivate(Nothing, EventArgs.Empty)
                   Assert.Equal(10005, F.MDIParent1.Get_2ByteToU16_L_H(&H400))
                   Reload()
                   Assert.Equal("1.0 ", g.Item("Column长音持续时间", 0).Value)
                   t.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoToneRowWithBlankCellsIsStoredWholeAndReloads()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   ' Pre-fills the row's 8 name bytes at 0x518 so the check below can see a blank
                   ' name overwrite them with spaces.
                   Text.Encoding.ASCII.GetBytes("OLDNAME ", 0, 8, EEPROM_Byte, &H518)
                   F.MDIParent1.两音TToolStripMenuItem.PerformClick()
                   Dim t = F._2ToneForm
                   Dim g = Ui.Through(t.TabPage1, t.DataGridView1)
                   ' The second frequency typed before the first leaves the row's other cells blank.
                   For Each column As String In {"Column第二个音频率", "Column第一个音频率"}
                       g.CurrentCell = g.Item(column, 1)
                       g.BeginEdit(True)
                       g.EditingControl.Text = "1000.0"
                       g.EndEdit()
                   Next
                   t._2ToneForm_Deactivate(Nothing, EventArgs.Empty)
                   ' The blank cells are still stored: 0 at 0x516 and eight spaces for the name,
                   ' so the whole row is written and not skipped.
                   Assert.Equal(0, EEPROM_Byte(&H516))
                   Assert.Equal("        ", Text.Encoding.ASCII.GetString(Ui.Bytes(&H518, 8)))
                   Reload()
                   Assert.Equal("1000.0", g.Item("Column第一个音频率", 1).Value)
                   ' A blank duration cell reloads as the column's first item.
                   Assert.Equal(t.Column第一个音持续时间.Items(0), g.Item("Column第一个音持续时间", 1).Value)
                   t.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoToneFrequencyBelowTheRangeIsRefused()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.两音TToolStripMenuItem.PerformClick()
                   Dim g = Ui.Through(F._2ToneForm.TabPage1, F._2ToneForm.DataGridView1)
                   g.CurrentCell = g.Item("Column第一个音频率", 0)
                   g.BeginEdit(True)
                   g.EditingControl.Text = "200.0"
                   ' The range message appears during EndEdit, so EndEdit runs inside Answering,
                   ' which closes the box and returns its text; the refused cell ends up empty.
                   Dim shown = Ui.Answering(Sub() g.EndEdit())
                   Assert.Equal({"频率超出范围"}, shown)
                   Assert.Equal("", g.Item("Column第一个音频率", 0).Value)
                   F._2ToneForm.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionalFeaturesAreStoredAndTheRelayRuleHolds()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.整机信息OToolStripMenuItem.PerformClick()
                   Dim t = F.TypeFuncMsgForm
                   t.ComboBox静噪等级_A.SelectedIndex = 5
                   t.ComboBox噪声消除设置.SelectedIndex = 3
                   t.CheckBoxPTT锁定.Checked = True
                   t.NumericUpDownFM发射频率.Value = 101.5D
                   t.TypeFuncMsgForm_Deactivate(Nothing, EventArgs.Empty)
                   Assert.Equal(5, EEPROM_Byte(&HF00))
                   Assert.Equal(Bit0, EEPROM_Byte(&HF0B) And Bit0)
                   ' 101.5 is stored times ten as 1015 = 0x03F7, high byte first at 0xF1E.
                   Assert.Equal(New Byte() {&H3, &HF7}, Ui.Bytes(&HF1E, 2))
                   ' Changed without calling Deactivate, so Reload must bring back the stored 5
                   ' and 3 rather than these values.
                   t.ComboBox静噪等级_A.SelectedIndex = 0
                   t.ComboBox噪声消除设置.SelectedIndex = 0
                   Reload()
                   Assert.Equal(5, t.ComboBox静噪等级_A.SelectedIndex)
                   Assert.Equal(3, t.ComboBox噪声消除设置.SelectedIndex)
                   Assert.True(t.CheckBoxPTT锁定.Checked)
                   Assert.Equal(101.5D, t.NumericUpDownFM发射频率.Value)
                   t.Close()
                   ProgramTests.EditRx(0, "145.500")
                   ProgramTests.EditRx(1, "435.000")
                   ' Together with channels 0 and 1 above, these image bytes set up the case in
                   ' which the handler refuses relay index 1 and keeps index 2.
                   EEPROM_Byte(&HF13) = &H44
                   EEPROM_Byte(&HF70) = 0 : EEPROM_Byte(&HF72) = 1
                   F.MDIParent1.整机信息OToolStripMenuItem.PerformClick()
                   t = F.TypeFuncMsgForm
                   t.ComboBox中继功能.SelectedIndex = 1
                   ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the
                   ' handler is invoked by name.
                   Ui.Raise(t, "ComboBox中继功能_SelectionChangeCommitted")
                   Assert.Equal(0, t.ComboBox中继功能.SelectedIndex)
                   t.ComboBox中继功能.SelectedIndex = 2
                   Ui.Raise(t, "ComboBox中继功能_SelectionChangeCommitted")
                   Assert.Equal(2, t.ComboBox中继功能.SelectedIndex)
                   t.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AlertToneGroupIsStoredAndAClearedFirstStepEmptiesTheRest()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.提示音AToolStripMenuItem.PerformClick()
                   Dim b = F.BeepForm
                   Dim g = Ui.Through(b.TabPage2, b.DataGridView2)
                   For i As Integer = 0 To 2
                       g.Item("Column1_2", i).Value = CStr(1000 + i * 100)
                       g.Item("Column2_2", i).Value = "100"
                   Next
                   ' A group with durations but no tone has no beep.
                   Ui.Through(b.TabPage3, b.DataGridView3).Item("Column2_3", 0).Value = "100"
                   b.BeepForm_Deactivate(Nothing, EventArgs.Empty)
                   ' Tones 1000, 1100 and 1200 with duration 100 are stored divided by ten as
                   ' 100,10 then 110,10 then 120,10; the empty fourth row gives 0,0.
                   Assert.Equal(New Byte() {100, 10, 110, 10, 120, 10, 0, 0}, Ui.Bytes(&H1222, 8))
                   ' Only the grid with tones sets its flag; the third grid, which has durations
                   ' but no tone, leaves its flag at 0.
                   Assert.Equal(New Byte() {0, 1, 0}, BeepFlag.Take(3))
                   Reload()
                   Assert.Equal("1100", g.Item("Column1_2", 1).Value)
                   Assert.Equal(New Byte() {0, 1, 0}, BeepFlag.Take(3))
                   b.TabControl1.SelectedIndex = 1
                   g.CurrentCell = g.Item("Column1_2", 0)
                   g.Item("Column1_2", 0).Value = b.Column1_2.Items(0)
                   g.EndEdit()
                   Dim m = GetType(BeepForm).GetMethod("DataGridView2_CellEndEdit", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   ' CellEndEdit is invoked by reflection for column 0, row 0, since setting Value
                   ' in code does not raise it. Clearing the first tone must then clear the later
                   ' rows, here row 2.
                   m.Invoke(b, {g, New DataGridViewCellEventArgs(0, 0)})
                   Assert.Equal(b.Column1_2.Items(0), g.Item("Column1_2", 2).Value)
                   b.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FiveToneStandardEncodeCodeAndDecodeAlertTone()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   ' Byte 3 of the first two 32-byte blocks from 0x1200 is set before the window
                   ' opens, so it loads with these values in the image.
                   EEPROM_Byte(&H1200 + 3) = 10
                   EEPROM_Byte(&H1200 + 32 + 3) = 10
                   F.MDIParent1.五音FToolStripMenuItem.PerformClick()
                   Dim t = F._5ToneForm
                   Dim symbols = Ui.Through(t.TabPage1, t.DataGridView1)
                   Dim encode = Ui.Through(t.TabPage2, t.DataGridView2)
                   Dim decode = Ui.Through(t.TabPage3, t.DataGridView3)
                   t.ComboBox标准.SelectedIndex = 6
                   Ui.Raise(t, "ComboBox标准_SelectionChangeCommitted")
                   ' Standard index 6 fills symbol 0 with 1981.0, stored times ten as 19810 at
                   ' 0x1520.
                   Assert.Equal("1981.0", symbols.Item("Column频率", 0).Value)
                   encode.Item("Column编码", 2).Value = "12345"
                   encode.CurrentCell = encode.Item("Column编码", 3)
                   encode.BeginEdit(True)
                   CType(encode.EditingControl, TextBox).Paste("1-2a")
                   encode.EndEdit()
                   decode.Item("Column提示音", 0).Value = "2"
                   t._5ToneForm_Deactivate(Nothing, EventArgs.Empty)
                   Assert.Equal(6, EEPROM_Byte(&H1500))
                   Assert.Equal(19810, F.MDIParent1.Get_2ByteToU16_L_H(&H1520))
                   ' An odd-length code fills its last nibble with F: "12345" packs as 0x12, 0x34,
                   ' 0x5F at 0x1560.
                   Assert.Equal(New Byte() {&H12, &H34, &H5F}, Ui.Bytes(&H1560, 3))
                   ' The pasted row 3 follows 16 bytes after row 2 at 0x1570, with its length, 3,
                   ' at 0x157C.
                   Assert.Equal(New Byte() {&H12, &HAF, 3}, {EEPROM_Byte(&H1570), EEPROM_Byte(&H1571), EEPROM_Byte(&H157C)})
                   ' The decode alert tone choice "2" is stored as the number 2 at 0x174D.
                   Assert.Equal(2, EEPROM_Byte(&H1740 + 13))
                   Reload()
                   Assert.Equal("12345", encode.Item("Column编码", 2).Value)
                   Assert.Equal("2", decode.Item("Column提示音", 0).Value)
                   t.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TwoToneAlertToneChoiceSurvivesASaveWithTheAlertToneWindowOpenAndOpen()
        Dim path As String = Ui.TempFile()
        Ui.Run(Sub()
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   F.MDIParent1.提示音AToolStripMenuItem.PerformClick()
                   Dim b = F.BeepForm
                   ' Groups 1, 2 and 5 get a tone; group 3 stays empty, so the list stops at 2.
                   For Each page As TabPage In {b.TabPage1, b.TabPage2, b.TabPage5}
                       ' Column 1 of row 0 is set in each of those three grids; since the third
                       ' grid stays empty, the list stops before it.
                       page.Controls.OfType(Of DataGridView).Single().Item(1, 0).Value = "100"
                   Next
                   b.BeepForm_Deactivate(Nothing, EventArgs.Empty)
                   F.MDIParent1.两音TToolStripMenuItem.PerformClick()
                   Dim tone = Ui.Through(F._2ToneForm.TabPage3, F._2ToneForm.ComboBox提示音1_1)
                   Assert.Equal({"无", "1", "2"}, tone.Items.Cast(Of String))
                   tone.SelectedIndex = 2
                   ' The file is saved while both the alert-tone and two-tone windows are open;
                   ' Choosing types the path into the save dialog and confirms it.
                   Ui.Choosing(path, Sub() F.MDIParent1.SaveToolStripMenuItem.PerformClick())
                   ' New resets the open two-tone window's choice to its first item.
                   F.MDIParent1.NewToolStripMenuItem.PerformClick()
                   Assert.Equal("无", tone.Text)
                   ' Opening the saved file must restore the choice "2", which depends on the
                   ' alert-tone groups in the file.
                   Ui.Choosing(path, Sub() F.MDIParent1.OpenToolStripMenuItem.PerformClick())
                   Assert.Equal("2", tone.Text)
                   F._2ToneForm.Close()
                   b.Close()
               End Sub)
        ' Deleted after Ui.Run returns, on the test thread, once the UI thread no longer uses the
        ' file.
        IO.File.Delete(path)
    End Sub
End Class
