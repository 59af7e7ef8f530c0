' Maps eight identical settings groups onto the shared EEPROM_Byte array and back; each group is a
' combo box, a numeric box and a 14-row grid with two combo columns. Load fills the controls from
' the bytes and Deactivate writes them back to the same offsets, so both handlers must keep one
' layout. Group k starts at &H1200 + k * &H20, with the combo index at +0, the numeric value at
' +1, then one byte pair per row at +2 + 2 * row. Both handlers also recompute BeepFlag(k), which
' ends as 1 when some row in group k has a nonzero first byte. The menu item check is set on load
' and cleared on closing.
Partial Public Class BeepForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the form loses activation, so switching away from the form is what stores the
    ''' grid and box contents into EEPROM_Byte.
    ''' </summary>
    Public Sub BeepForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' EndEdit commits any cell still in edit mode, so the Value reads below see the user's
        ' latest choice rather than the value from before the edit.
        Me.DataGridView1.EndEdit()
        Me.DataGridView2.EndEdit()
        Me.DataGridView3.EndEdit()
        Me.DataGridView4.EndEdit()
        Me.DataGridView5.EndEdit()
        Me.DataGridView6.EndEdit()
        Me.DataGridView7.EndEdit()
        Me.DataGridView8.EndEdit()

        Dim EEPROMaddr As Integer

        ' Group 0 spans &H1200 to &H121D: two header bytes plus 14 rows of two bytes is 30 bytes,
        ' so the last two bytes of each &H20 stride are never written here.
        EEPROMaddr = &H1200
        ' The selected index and the numeric value are stored as raw numbers, and Load assigns
        ' them straight back to the same properties.
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox1.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown1.Value
        ' The flag is cleared before the loop and only ever set inside it, so it stays 0 when
        ' every row's first byte is 0.
        BeepFlag(0) = 0
        For i = 0 To 13
            ' First the byte takes the cell value's position in the column's item list; position 0
            ' is the None entry that Load inserts, so a None row stores 0 and skips the next step.
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_1.Items.IndexOf(Me.DataGridView1.Item("Column1_1", i).Value)
            ' Any other position is replaced by the cell value integer-divided by 10, e.g. a value
            ' of 400 stores 40. Load maps a stored b back to item index b - 39, so the round trip
            ' returns the same entry only while item k's value divided by 10 equals 39 + k.
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView1.Item("Column1_1", i).Value \ 10
            ' Tested after the rewrite, so the flag follows the stored byte, not the list
            ' position.
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(0) = 1
            ' The second column is stored as its plain list index with no scaling, and Load reads
            ' it back by indexing the same list with this byte.
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_1.Items.IndexOf(Me.DataGridView1.Item("Column2_1", i).Value)
        Next

        ' Same layout as group 0, shifted by one &H20 stride; each later group adds another &H20.
        EEPROMaddr = &H1220
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox2.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown2.Value
        BeepFlag(1) = 0
        For i = 0 To 13
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_2.Items.IndexOf(Me.DataGridView2.Item("Column1_2", i).Value)
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView2.Item("Column1_2", i).Value \ 10
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(1) = 1
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_2.Items.IndexOf(Me.DataGridView2.Item("Column2_2", i).Value)
        Next

        ' Third group, at &H1200 + 2 * &H20.
        EEPROMaddr = &H1240
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox3.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown3.Value
        BeepFlag(2) = 0
        For i = 0 To 13
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_3.Items.IndexOf(Me.DataGridView3.Item("Column1_3", i).Value)
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView3.Item("Column1_3", i).Value \ 10
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(2) = 1
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_3.Items.IndexOf(Me.DataGridView3.Item("Column2_3", i).Value)
        Next

        ' Fourth group, at &H1200 + 3 * &H20.
        EEPROMaddr = &H1260
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox4.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown4.Value
        BeepFlag(3) = 0
        For i = 0 To 13
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_4.Items.IndexOf(Me.DataGridView4.Item("Column1_4", i).Value)
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView4.Item("Column1_4", i).Value \ 10
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(3) = 1
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_4.Items.IndexOf(Me.DataGridView4.Item("Column2_4", i).Value)
        Next

        ' Fifth group, at &H1200 + 4 * &H20.
        EEPROMaddr = &H1280
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox5.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown5.Value
        BeepFlag(4) = 0
        For i = 0 To 13
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_5.Items.IndexOf(Me.DataGridView5.Item("Column1_5", i).Value)
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView5.Item("Column1_5", i).Value \ 10
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(4) = 1
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_5.Items.IndexOf(Me.DataGridView5.Item("Column2_5", i).Value)
        Next

        ' Sixth group, at &H1200 + 5 * &H20.
        EEPROMaddr = &H12A0
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox6.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown6.Value
        BeepFlag(5) = 0
        For i = 0 To 13
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_6.Items.IndexOf(Me.DataGridView6.Item("Column1_6", i).Value)
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView6.Item("Column1_6", i).Value \ 10
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(5) = 1
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_6.Items.IndexOf(Me.DataGridView6.Item("Column2_6", i).Value)
        Next

        ' Seventh group, at &H1200 + 6 * &H20.
        EEPROMaddr = &H12C0
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox7.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown7.Value
        BeepFlag(6) = 0
        For i = 0 To 13
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_7.Items.IndexOf(Me.DataGridView7.Item("Column1_7", i).Value)
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView7.Item("Column1_7", i).Value \ 10
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(6) = 1
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_7.Items.IndexOf(Me.DataGridView7.Item("Column2_7", i).Value)
        Next

        ' Eighth and last group, at &H1200 + 7 * &H20 = &H12E0; its last row pair ends at &H12FD.
        EEPROMaddr = &H12E0
        EEPROM_Byte(EEPROMaddr + 0) = ComboBox8.SelectedIndex
        EEPROM_Byte(EEPROMaddr + 1) = NumericUpDown8.Value
        BeepFlag(7) = 0
        For i = 0 To 13
            EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.Column1_8.Items.IndexOf(Me.DataGridView8.Item("Column1_8", i).Value)
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then EEPROM_Byte(EEPROMaddr + 2 + i * 2) = Me.DataGridView8.Item("Column1_8", i).Value \ 10
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(7) = 1
            EEPROM_Byte(EEPROMaddr + 3 + i * 2) = Me.Column2_8.Items.IndexOf(Me.DataGridView8.Item("Column2_8", i).Value)
        Next

        ' The other two forms' load handlers are called only after all eight groups and BeepFlag
        ' entries are rewritten, so they run against the values just stored. They receive this
        ' handler's sender and event arguments.
        _2ToneForm._2ToneForm_Load(sender, e)
        _5ToneForm._5ToneForm_Load(sender, e)
    End Sub

    ''' <summary>
    ''' Clears the menu check that Load sets, so the check mark follows whether this form is open.
    ''' </summary>
    Private Sub BeepForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.提示音AToolStripMenuItem.Checked = False
    End Sub

    ''' <summary>
    ''' The grids and the first item of each first column are prepared before any EEPROM_Byte read,
    ''' because the row loops below address rows 0 to 13 and item 0 of those columns.
    ''' </summary>
    Public Sub BeepForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim EEPROMaddr As Integer

        ' Paired with the FormClosing handler, which clears this check again.
        MDIParent1.提示音AToolStripMenuItem.Checked = True

        ' Fourteen rows match the 0 To 13 loops in both handlers; with fewer rows the Item(column,
        ' i) lookups would throw.
        Me.DataGridView1.RowCount = 14
        ' Only the exact string "zh-CN" selects the Chinese header; any other Language value gets
        ' the English one.
        If Language = "zh-CN" Then
            Me.DataGridView1.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView1.TopLeftHeaderCell.Value = "NO."
        End If

        Me.DataGridView2.RowCount = 14
        If Language = "zh-CN" Then
            Me.DataGridView2.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView2.TopLeftHeaderCell.Value = "NO."
        End If

        Me.DataGridView3.RowCount = 14
        If Language = "zh-CN" Then
            Me.DataGridView3.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView3.TopLeftHeaderCell.Value = "NO."
        End If

        Me.DataGridView4.RowCount = 14
        If Language = "zh-CN" Then
            Me.DataGridView4.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView4.TopLeftHeaderCell.Value = "NO."
        End If

        Me.DataGridView5.RowCount = 14
        If Language = "zh-CN" Then
            Me.DataGridView5.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView5.TopLeftHeaderCell.Value = "NO."
        End If

        Me.DataGridView6.RowCount = 14
        If Language = "zh-CN" Then
            Me.DataGridView6.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView6.TopLeftHeaderCell.Value = "NO."
        End If

        Me.DataGridView7.RowCount = 14
        If Language = "zh-CN" Then
            Me.DataGridView7.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView7.TopLeftHeaderCell.Value = "NO."
        End If

        Me.DataGridView8.RowCount = 14
        If Language = "zh-CN" Then
            Me.DataGridView8.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView8.TopLeftHeaderCell.Value = "NO."
        End If

        ' The designer's first entry in each first column is removed here and replaced below by a
        ' localized None entry at the same position, so position 0 means no selection to both
        ' handlers.
        Column1_1.Items.RemoveAt(0)
        Column1_2.Items.RemoveAt(0)
        Column1_3.Items.RemoveAt(0)
        Column1_4.Items.RemoveAt(0)
        Column1_5.Items.RemoveAt(0)
        Column1_6.Items.RemoveAt(0)
        Column1_7.Items.RemoveAt(0)
        Column1_8.Items.RemoveAt(0)

        ' The same language test as the headers, so the None text matches the header language.
        If Language = "zh-CN" Then
            Column1_1.Items.Insert(0, "无")
            Column1_2.Items.Insert(0, "无")
            Column1_3.Items.Insert(0, "无")
            Column1_4.Items.Insert(0, "无")
            Column1_5.Items.Insert(0, "无")
            Column1_6.Items.Insert(0, "无")
            Column1_7.Items.Insert(0, "无")
            Column1_8.Items.Insert(0, "无")
        Else
            Column1_1.Items.Insert(0, "None")
            Column1_2.Items.Insert(0, "None")
            Column1_3.Items.Insert(0, "None")
            Column1_4.Items.Insert(0, "None")
            Column1_5.Items.Insert(0, "None")
            Column1_6.Items.Insert(0, "None")
            Column1_7.Items.Insert(0, "None")
            Column1_8.Items.Insert(0, "None")
        End If

        ' Reverse of Deactivate for group 0: each stored byte selects a control value or list
        ' entry rather than being shown as a number.
        EEPROMaddr = &H1200
        ' The stored bytes must lie within each control's range, since SelectedIndex and
        ' NumericUpDown.Value throw ArgumentOutOfRangeException for values outside it.
        ComboBox1.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown1.Value = EEPROM_Byte(EEPROMaddr + 1)
        ' BeepFlag is rebuilt from the bytes alone, giving the same result Deactivate would
        ' compute if the grid is left unchanged.
        BeepFlag(0) = 0
        For i = 0 To 13
            ' A zero byte maps back to the None entry at position 0.
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView1.Item("Column1_1", i).Value = Column1_1.Items(0)
            Else
                ' A nonzero byte b picks item b - 40 + 1: b = 40 gives item 1, the first entry
                ' after None, and b = 43 gives item 4.
                Me.DataGridView1.Item("Column1_1", i).Value = Column1_1.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(0) = 1
            ' No offset is needed here because Deactivate stored this column's list index
            ' unchanged.
            Me.DataGridView1.Item("Column2_1", i).Value = Column2_1.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next

        ' Group 1, read back from the same offsets that Deactivate writes.
        EEPROMaddr = &H1220
        ComboBox2.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown2.Value = EEPROM_Byte(EEPROMaddr + 1)
        BeepFlag(1) = 0
        For i = 0 To 13
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView2.Item("Column1_2", i).Value = Column1_2.Items(0)
            Else
                Me.DataGridView2.Item("Column1_2", i).Value = Column1_2.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(1) = 1
            Me.DataGridView2.Item("Column2_2", i).Value = Column2_2.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next

        ' Group 2, read the same way at &H1240.
        EEPROMaddr = &H1240
        ComboBox3.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown3.Value = EEPROM_Byte(EEPROMaddr + 1)
        BeepFlag(2) = 0
        For i = 0 To 13
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView3.Item("Column1_3", i).Value = Column1_3.Items(0)
            Else
                Me.DataGridView3.Item("Column1_3", i).Value = Column1_3.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(2) = 1
            Me.DataGridView3.Item("Column2_3", i).Value = Column2_3.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next


        ' Group 3 at &H1260.
        EEPROMaddr = &H1260
        ComboBox4.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown4.Value = EEPROM_Byte(EEPROMaddr + 1)
        BeepFlag(3) = 0
        For i = 0 To 13
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView4.Item("Column1_4", i).Value = Column1_4.Items(0)
            Else
                Me.DataGridView4.Item("Column1_4", i).Value = Column1_4.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(3) = 1
            Me.DataGridView4.Item("Column2_4", i).Value = Column2_4.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next

        ' Group 4 at &H1280.
        EEPROMaddr = &H1280
        ComboBox5.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown5.Value = EEPROM_Byte(EEPROMaddr + 1)
        BeepFlag(4) = 0
        For i = 0 To 13
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView5.Item("Column1_5", i).Value = Column1_5.Items(0)
            Else
                Me.DataGridView5.Item("Column1_5", i).Value = Column1_5.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(4) = 1
            Me.DataGridView5.Item("Column2_5", i).Value = Column2_5.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next

        ' Group 5 at &H12A0.
        EEPROMaddr = &H12A0
        ComboBox6.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown6.Value = EEPROM_Byte(EEPROMaddr + 1)
        BeepFlag(5) = 0
        For i = 0 To 13
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView6.Item("Column1_6", i).Value = Column1_6.Items(0)
            Else
                Me.DataGridView6.Item("Column1_6", i).Value = Column1_6.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(5) = 1
            Me.DataGridView6.Item("Column2_6", i).Value = Column2_6.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next

        ' Group 6 at &H12C0.
        EEPROMaddr = &H12C0
        ComboBox7.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown7.Value = EEPROM_Byte(EEPROMaddr + 1)
        BeepFlag(6) = 0
        For i = 0 To 13
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView7.Item("Column1_7", i).Value = Column1_7.Items(0)
            Else
                Me.DataGridView7.Item("Column1_7", i).Value = Column1_7.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(6) = 1
            Me.DataGridView7.Item("Column2_7", i).Value = Column2_7.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next

        ' Last group, at &H12E0; once this loop finishes, all eight BeepFlag entries reflect the
        ' stored bytes.
        EEPROMaddr = &H12E0
        ComboBox8.SelectedIndex = EEPROM_Byte(EEPROMaddr + 0)
        NumericUpDown8.Value = EEPROM_Byte(EEPROMaddr + 1)
        BeepFlag(7) = 0
        For i = 0 To 13
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) = 0 Then
                Me.DataGridView8.Item("Column1_8", i).Value = Column1_8.Items(0)
            Else
                Me.DataGridView8.Item("Column1_8", i).Value = Column1_8.Items(EEPROM_Byte(EEPROMaddr + 2 + i * 2) - 40 + 1)
            End If
            If EEPROM_Byte(EEPROMaddr + 2 + i * 2) Then BeepFlag(7) = 1
            Me.DataGridView8.Item("Column2_8", i).Value = Column2_8.Items(EEPROM_Byte(EEPROMaddr + 3 + i * 2))
        Next
    End Sub

End Class
