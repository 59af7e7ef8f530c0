''' <summary>
''' Edits the DTMF settings held in the shared EEPROM_Byte image. Load reads three kinds of data:
''' ten setting bytes at &amp;HF30 go into the controls, four single codes at &amp;HFC0 to &amp;HFF0
''' go into TextBox1 to TextBox4, and sixteen codes at &amp;H1000 go into the grid. Each code has
''' its own 16-byte block, holding up to 24 symbols packed two per byte in bytes 0 to 11 and its
''' symbol count in byte 12. GetDTMF_Text and GetDTMF_Code convert between that layout and text.
''' Codes are written back as they are edited, but the setting bytes are written only when the form
''' is deactivated. Load and FormClosing keep the parent menu item's check mark in step with whether
''' the form is open.
''' </summary>
Public Class DtmfForm

    ''' <summary>
    ''' Writes every setting control back to its byte, using the inverse of the scaling in
    ''' DtmfForm_Load so each value round-trips. For example, rate index 2 is stored as (2 + 1) * 5
    ''' = 15 and is read back as 15 \ 5 - 1 = 2.
    ''' </summary>
    Public Sub DtmfForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate


        ' Committing a pending grid edit first runs DataGridView1_CellEndEdit, so a code still
        ' being typed is stored rather than lost when the form loses focus.
        DataGridView1.EndEdit()


        Dim address As Integer = &HF30

        EEPROM_Byte(address + 0) = (ComboBox双音多频速率.SelectedIndex + 1) * 5

        EEPROM_Byte(address + 1) = ComboBox首位数码时间.SelectedIndex * 10

        EEPROM_Byte(address + 2) = (ComboBox首位数码延迟时间.SelectedIndex + 1) * 10

        ' The box holds a number in tens: 250 is stored as 25 and is shown again as 25 * 10.
        EEPROM_Byte(address + 3) = CLng(ComboBoxEF音.Text) \ 10


        EEPROM_Byte(address + 4) = ComboBoxD键设定.SelectedIndex
        EEPROM_Byte(address + 5) = ComboBox7.SelectedIndex
        EEPROM_Byte(address + 6) = ComboBox8.SelectedIndex

        ' Byte 7 packs four settings; each call passes its own bit argument against the same
        ' address, so all four share that one byte.
        MDIParent1.GetControl_U8_Data(CheckBox侧音, address + 7, Bit7, 0)
        MDIParent1.GetControl_U8_Data(ComboBoxDTMF信令, address + 7, Bit6, 6)
        MDIParent1.GetControl_U8_Data(CheckBoxDTMF按键锁定, address + 7, Bit5, 0)
        MDIParent1.GetControl_U8_Data(CheckBoxDTMF自动发码, address + 7, Bit3, 0)

        MDIParent1.GetControl_U8_Data(ComboBox9, address + 8, AllBit, 0)

        MDIParent1.GetControl_U8_Data(ComboBox10, address + 9, AllBit, 0)
    End Sub


    Private Sub DtmfForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.双音多频DToolStripMenuItem.Checked = False
    End Sub
    Public Sub DtmfForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.双音多频DToolStripMenuItem.Checked = True

        DataGridView1.RowCount = 16

        If Language = "zh-CN" Then
            DataGridView1.TopLeftHeaderCell.Value = "序号"
        Else
            DataGridView1.TopLeftHeaderCell.Value = "CH"
        End If
        Dim address As Integer = &HF30

        ' These integer divisions reverse the scaling in DtmfForm_Deactivate: 5, 10 and 15 map to
        ' rate indexes 0, 1 and 2, and 10 and 20 map to delay indexes 0 and 1.
        ComboBox双音多频速率.SelectedIndex = EEPROM_Byte(address + 0) \ 5 - 1

        ComboBox首位数码时间.SelectedIndex = EEPROM_Byte(address + 1) \ 10

        ComboBox首位数码延迟时间.SelectedIndex = EEPROM_Byte(address + 2) \ 10 - 1


        ComboBoxEF音.Text = EEPROM_Byte(address + 3) * 10


        ComboBoxD键设定.SelectedIndex = EEPROM_Byte(address + 4)

        ComboBox7.SelectedIndex = EEPROM_Byte(address + 5)

        ComboBox8.SelectedIndex = EEPROM_Byte(address + 6)

        MDIParent1.SetControl_U8_Data(CheckBox侧音, address + 7, Bit7, 0)

        MDIParent1.SetControl_U8_Data(ComboBoxDTMF信令, address + 7, Bit6, 6)

        MDIParent1.SetControl_U8_Data(CheckBoxDTMF按键锁定, address + 7, Bit5, 0)

        MDIParent1.SetControl_U8_Data(CheckBoxDTMF自动发码, address + 7, Bit3, 0)

        MDIParent1.SetControl_U8_Data(ComboBox9, address + 8, AllBit, 0)

        MDIParent1.SetControl_U8_Data(ComboBox10, address + 9, AllBit, 0)

        ' Byte 12 of each block, after the 12 packed bytes, is the count of symbols to show.
        address = &HFC0

        TextBox1.Text = GetDTMF_Text(address, EEPROM_Byte(address + 12))

        address = &HFD0
        TextBox2.Text = GetDTMF_Text(address, EEPROM_Byte(address + 12))

        address = &HFE0
        TextBox3.Text = GetDTMF_Text(address, EEPROM_Byte(address + 12))
        address = &HFF0
        TextBox4.Text = GetDTMF_Text(address, EEPROM_Byte(address + 12))

        address = &H1000

        For i As Integer = 0 To 15
            ' Row i reads the block at &H1000 + i * 16, so row 3 uses &H1030.
            DataGridView1.Item("Column0", i).Value = GetDTMF_Text(address + i * 16, EEPROM_Byte(address + i * 16 + 12))
        Next

    End Sub

    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        Dim address As Integer
        Dim index As Integer = DataGridView1.CurrentCell.RowIndex

        address = &H1000

        ' A cleared cell holds no string, and pasted text passes no key filter.
        DataGridView1.Item("Column0", index).Value = Get_DTMF_Chars(DataGridView1.Item("Column0", index).Value & "")
        GetDTMF_Code(address + index * 16, DataGridView1.Item("Column0", index).Value)
        ' The length is taken after cleaning, so the count matches the encoded symbols and the
        ' padding F bytes are not shown as # on reload.
        EEPROM_Byte(address + index * 16 + 12) = DataGridView1.Item("Column0", index).Value.ToString.Length
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' Only editors for Column0 get the key filter.
        If (DataGridView1.CurrentCell.ColumnIndex = DataGridView1.Item("Column0", 0).ColumnIndex) Then

            Dim Textbox As New DataGridViewTextBoxEditingControl

            Textbox = e.Control

            Textbox = e.Control

            ' The grid reuses its editing control, so the filter is taken off before it is added.
            RemoveHandler Textbox.KeyPress, AddressOf Cells_KeyPress
            AddHandler Textbox.KeyPress, New KeyPressEventHandler(AddressOf Cells_KeyPress)

        End If
    End Sub
    '和上一个函数配合，判断输入的字符，只允许输入数字,* , #
    Private Sub Cells_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Chr(8) is backspace, let through so symbols can be deleted. Lowercase a to d are raised
        ' so the typed text matches what Get_DTMF_Chars keeps.
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = Chr(8) Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d") Then

            If Char.IsLower(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim b As Brush = New SolidBrush(DataGridView1.RowHeadersDefaultCellStyle.ForeColor)

        ' Draws a 1-based number in each row header at a fixed 35, 5 offset from the row's corner,
        ' so the first row shows 1.
        e.Graphics.DrawString((e.RowIndex + 1).ToString, DataGridView1.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 35, e.RowBounds.Location.Y + 5)
        b.Dispose()
    End Sub
    ''' <summary>
    ''' Unpacks a code block into text. Each byte becomes two hex digits, high half first, with E
    ''' shown as * and F as #, and only the first Sum characters are kept. Bytes &amp;H12 and
    ''' &amp;H3F with Sum 3 give "123#", which is cut to "123"; the count alone tells a real # from
    ''' padding.
    ''' </summary>
    Public Function GetDTMF_Text(ByVal address As Integer, ByVal Sum As Integer)
        Dim Pair As String
        Dim i As Integer
        Dim strText As String = ""
        For i = 0 To 23
            Pair = BitConverter.ToString(EEPROM_Byte, i + address, 1)
            Pair = Pair.Replace("E", "*")
            Pair = Pair.Replace("F", "#")

            strText = strText & Pair
        Next
        Return RTrim(strText.Substring(0, Sum))
    End Function

    ''' <summary>
    ''' Packs text into the 12 bytes at address, two symbols per byte with the first in the high
    ''' half. "12*" is padded to "12*FFF…", becomes "12EF…", and gives &amp;H12, &amp;HEF and ten
    ''' bytes of &amp;HFF. Only the first 24 symbols are stored, and the caller sets the count in
    ''' byte 12.
    ''' </summary>
    Public Sub GetDTMF_Code(ByVal address As Integer, ByVal text As String)
        Dim Pair As String
        Dim i As Integer
        Dim strText As String = ""

        ' Padding happens before the # replacement, so padding and a real # both end up as F; only
        ' the stored count separates them.
        text = text.PadRight(24, "F"c)
        text = text.Replace("*", "E")
        text = text.Replace("#", "F")

        For i = 0 To 11
            Pair = text.Substring(i * 2, 2)
            ' The pair is read as a hex literal, so only 0-9 and A-F may reach here. The key
            ' filters keep typed input to that set, and Get_DTMF_Chars pasted input.
            EEPROM_Byte(address + i) = "&h" & (Pair)
        Next

    End Sub

    ''' <summary>
    ''' Keeps only the characters the key filters let through, raising a to d, for text pasted into a
    ''' code, which no key filter sees. "12-ab" gives "12AB".
    ''' </summary>
    Public Function Get_DTMF_Chars(ByVal text As String) As String
        Return System.Text.RegularExpressions.Regex.Replace(UCase(text), "[^0-9A-D*#]", "")
    End Function

    ''' <summary>
    ''' Drops from a code box what Get_DTMF_Chars drops, leaving the caret after the text.
    ''' </summary>
    Private Sub Keep_DTMF_Chars(ByVal box As TextBox)
        Dim text As String = Get_DTMF_Chars(box.Text)
        ' Comparing first means a box whose text is already clean is not set again. This ends the
        ' repeat when the call comes from a TextChanged handler, and moving the caret to the end
        ' keeps typing in place after a change.
        If text <> box.Text Then
            box.Text = text
            box.SelectionStart = text.Length
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing raises FormClosing, which clears the menu check.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Applies the same filter as Cells_KeyPress to the first single-code box.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = Chr(8) Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d") Then

            If Char.IsLower(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox1 is stored only when it loses focus, whereas the other three boxes store on every
    ''' change.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        Dim address As Integer

        address = &HFC0


        Keep_DTMF_Chars(TextBox1)
        GetDTMF_Code(address, TextBox1.Text)

        ' The count is taken after Keep_DTMF_Chars, so it matches the encoded symbols.
        EEPROM_Byte(address + 12) = TextBox1.Text.ToString.Length

    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = Chr(8) Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d") Then

            If Char.IsLower(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each change rewrites the whole block at &amp;HFD0. If Keep_DTMF_Chars alters the text, this
    ''' handler runs once more and stops because the text is then clean.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

        Dim address As Integer

        address = &HFD0


        Keep_DTMF_Chars(TextBox2)
        GetDTMF_Code(address, TextBox2.Text)

        EEPROM_Byte(address + 12) = TextBox2.Text.ToString.Length
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = Chr(8) Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d") Then

            If Char.IsLower(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Works like TextBox2_TextChanged, for the block at &amp;HFE0.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

        Dim address As Integer

        address = &HFE0


        Keep_DTMF_Chars(TextBox3)
        GetDTMF_Code(address, TextBox3.Text)

        EEPROM_Byte(address + 12) = TextBox3.Text.ToString.Length
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If (Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = Chr(8) Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d") Then

            If Char.IsLower(e.KeyChar) Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Works like TextBox2_TextChanged, for the block at &amp;HFF0.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

        Dim address As Integer

        address = &HFF0


        Keep_DTMF_Chars(TextBox4)
        GetDTMF_Code(address, TextBox4.Text)

        EEPROM_Byte(address + 12) = TextBox4.Text.ToString.Length
    End Sub

End Class
