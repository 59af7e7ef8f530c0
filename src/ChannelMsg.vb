''' <summary>
''' Shows the radio's channel table in a grid of 516 rows and keeps it in step with the shared
''' EEPROM_Byte image: rows 0 to 511 are numbered channels and rows 512 to 515 are the A/B CALL and
''' VFO slots. Load decodes each row's 32-byte record into cell values through GetStr_CHMsg and the
''' Get_ helpers. Each committed cell edit, and the form losing activation, encodes rows back
''' through SetData_CHMsg and the Set_ helpers. Typed input is filtered by KeyPress handlers and
''' normalized in CellValidating and the JudgeInput functions, and CellEndEdit then stores the row
''' and refreshes other forms. Two bitmaps at C_EEPROM_ADD_CH_SaveList and C_EEPROM_ADD_CH_ScanList
''' hold one bit per numbered channel, and a clear bit means the channel is in that list.
''' </summary>
Public Class ChannelMsg

    ''' <summary>
    ''' Commits the cell being edited, then encodes every one of the 516 rows into EEPROM_Byte, so
    ''' the image holds the grid's state whenever the form loses activation.
    ''' </summary>
    Public Sub ChannelMsg_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        Dim i As Integer
        ChannelMsgDataGridView.EndEdit()
        For i = 0 To Me.ChannelMsgDataGridView.RowCount - 1
            SetData_CHMsg(i)
        Next i
    End Sub

    ''' <summary>
    ''' Unchecks the parent menu entry that Load checks, so the menu shows whether this form is
    ''' open.
    ''' </summary>
    Private Sub ChannelMsg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIParent1.信道信息CToolStripMenuItem.Checked = False
    End Sub

    Public Sub ChannelMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim i As Integer
        MDIParent1.信道信息CToolStripMenuItem.Checked = True
        ' 512 numbered channels plus the four rows labelled A CALL, B CALL, A VFO and B VFO in
        ' RowPostPaint.
        Me.ChannelMsgDataGridView.RowCount = 516
        ' The combo lists are filled before any row is read, because GetStr_CHMsg picks each cell
        ' value by its stored index into these Items. Item order therefore matches the stored
        ' encoding in either language, e.g. power index 0 is High and 2 is Middle.
        If publicva.Language = "zh-CN" Then
            Me.ChannelMsgDataGridView.TopLeftHeaderCell.Value = "信道"
            Me.Column发射功率.Items.Clear()
            Me.Column发射功率.Items.AddRange(New Object() {"高", "低", "中"})
            Me.Column扫描添加.Items.Clear()
            Me.Column扫描添加.Items.AddRange(New Object() {"是", "否"})
            Me.Column带宽.Items.Clear()
            Me.Column带宽.Items.AddRange(New Object() {"宽带(25K)", "宽带(20K)", "窄带(12.5K)"})
            Me.Column可选信令.Items.Clear()
            Me.Column可选信令.Items.AddRange(New Object() {"无", "DTMF", "2-Tone", "5-Tone"})
        Else
            Me.ChannelMsgDataGridView.TopLeftHeaderCell.Value = "CH"
            Me.Column发射功率.Items.Clear()
            Me.Column发射功率.Items.AddRange(New Object() {"High", "Low", "Middle"})
            Me.Column扫描添加.Items.Clear()
            Me.Column扫描添加.Items.AddRange(New Object() {"Yes", "No"})
            Me.Column带宽.Items.Clear()
            Me.Column带宽.Items.AddRange(New Object() {"Wide(25K)", "Wide(20K)", "Narrow(12.5K)"})
            Me.Column可选信令.Items.Clear()
            Me.Column可选信令.Items.AddRange(New Object() {"None", "DTMF", "2-Tone", "5-Tone"})
        End If

        For i = 0 To Me.ChannelMsgDataGridView.RowCount - 1
            GetStr_CHMsg(i)
        Next i
    End Sub

    ''' <summary>
    ''' Runs after CellValidating for the same cell, so it can read publicva.ToneValueValidatingDIS,
    ''' which CellValidating sets when a typed tone was rejected. It fixes up the edited column,
    ''' then stores the whole row.
    ''' </summary>
    Private Sub ChannelMsgDataGridView_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ChannelMsgDataGridView.CellEndEdit
        Dim RowNo As Integer
        Dim ColumnNo As Integer
        Dim strFreq As String
        RowNo = Me.ChannelMsgDataGridView.CurrentCell.RowIndex
        ColumnNo = Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex
        Select Case ColumnNo
            ' An Rx frequency is checked and snapped by JudgeInputRxFreq. A valid one on a row
            ' with no Tx offset fills the row with Init_Channel defaults. An invalid or empty one
            ' clears the row, which for rows 512 to 515 means resetting them to their default
            ' frequency.
            Case Me.ChannelMsgDataGridView.Item("ColumnRxFreq", RowNo).ColumnIndex
                If Me.ChannelMsgDataGridView.Item("ColumnRxFreq", RowNo).Value <> "" Then
                    strFreq = JudgeInputRxFreq(ChannelMsgDataGridView.Item("ColumnRxFreq", RowNo).Value, True)
                    ChannelMsgDataGridView.Item("ColumnRxFreq", RowNo).Value = strFreq
                    If ChannelMsgDataGridView.Item("ColumnTxFreq", RowNo).Value = "" Then
                        If strFreq = "" Then
                            Clr_Channel(RowNo)
                        Else
                            Init_Channel(strFreq, RowNo)
                        End If
                    Else
                        If strFreq = "" Then
                            Clr_Channel(RowNo)
                        End If
                    End If
                Else
                    Clr_Channel(RowNo)
                End If

            ' The Tx column holds an offset that JudgeInputTxFreq bounds by the Rx frequency's
            ' range, so the result depends on the Rx cell; with an empty Rx the result is
            ' "0.00000".
            Case Me.ChannelMsgDataGridView.Item("ColumnTxFreq", RowNo).ColumnIndex
                strFreq = JudgeInputTxFreq(ChannelMsgDataGridView.Item("ColumnRxFreq", RowNo).Value, ChannelMsgDataGridView.Item("ColumnTxFreq", RowNo).Value, True)
                ChannelMsgDataGridView.Item("ColumnTxFreq", RowNo).Value = strFreq
            ' Changing a tone type resets its tone value to a fixed entry of the tone list chosen
            ' by the type index: item 0 for type 0, item 9 for types 1 and 2, item 52 for type 3.
            Case Me.ChannelMsgDataGridView.Item("Column亚音解码类型", RowNo).ColumnIndex
                Select Case Me.Column亚音解码类型.Items.IndexOf(Me.ChannelMsgDataGridView.Item("Column亚音解码类型", RowNo).Value)
                    Case 0
                        ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Column亚音解码.Items.Item(0)
                    Case 1
                        ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Column亚音解码.Items.Item(9)
                    Case 2
                        ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Column亚音解码.Items.Item(9)
                    Case 3
                        ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Column亚音解码.Items.Item(52)
                End Select
            ' After a tone value edit, the value is checked against the row's type: types 1 and 2
            ' need a number, type 3 a string starting with D. A mismatch, or a rejection flagged
            ' by CellValidating, restores the value stored in the decode tone bytes at record
            ' offset 7. The flag is cleared so it does not carry into the next edit.
            Case Me.ChannelMsgDataGridView.Item("Column亚音解码", RowNo).ColumnIndex
                Select Case Me.Column亚音解码类型.Items.IndexOf(Me.ChannelMsgDataGridView.Item("Column亚音解码类型", RowNo).Value)
                    Case 0
                        ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Column亚音解码.Items.Item(0)
                    Case 1
                        If Not IsNumeric(Me.ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value) Or publicva.ToneValueValidatingDIS Then
                            publicva.ToneValueValidatingDIS = False
                            ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Get_CTC_DCS_Str(Get_CHAddress(RowNo) + 7)
                        End If
                    Case 2
                        If Not IsNumeric(Me.ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value) Or publicva.ToneValueValidatingDIS Then
                            publicva.ToneValueValidatingDIS = False
                            ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Get_CTC_DCS_Str(Get_CHAddress(RowNo) + 7)
                        End If
                    Case 3
                        If Not "D" = Mid(Me.ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value & "", 1, 1) Or publicva.ToneValueValidatingDIS Then
                            publicva.ToneValueValidatingDIS = False
                            ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = Get_CTC_DCS_Str(Get_CHAddress(RowNo) + 7)
                        End If
                End Select
            ' Same reset as for the decode tone type, applied to the encode columns.
            Case Me.ChannelMsgDataGridView.Item("Column亚音编码类型", RowNo).ColumnIndex
                Select Case Me.Column亚音编码类型.Items.IndexOf(Me.ChannelMsgDataGridView.Item("Column亚音编码类型", RowNo).Value)
                    Case 0
                        ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Column亚音编码.Items.Item(0)
                    Case 1
                        ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Column亚音编码.Items.Item(9)
                    Case 2
                        ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Column亚音编码.Items.Item(9)
                    Case 3
                        ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Column亚音编码.Items.Item(52)
                End Select
            ' Same check as for the decode tone, restoring from the encode tone bytes at record
            ' offset 9.
            Case Me.ChannelMsgDataGridView.Item("Column亚音编码", RowNo).ColumnIndex
                Select Case Me.Column亚音编码类型.Items.IndexOf(Me.ChannelMsgDataGridView.Item("Column亚音编码类型", RowNo).Value)
                    Case 0
                        ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Column亚音编码.Items.Item(0)
                    Case 1
                        If Not IsNumeric(Me.ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value) Or publicva.ToneValueValidatingDIS Then
                            publicva.ToneValueValidatingDIS = False
                            ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Get_CTC_DCS_Str(Get_CHAddress(RowNo) + 9)
                        End If
                    Case 2
                        If Not IsNumeric(Me.ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value) Or publicva.ToneValueValidatingDIS Then
                            publicva.ToneValueValidatingDIS = False
                            ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Get_CTC_DCS_Str(Get_CHAddress(RowNo) + 9)
                        End If
                    Case 3
                        If Not "D" = Mid(Me.ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value & "", 1, 1) Or publicva.ToneValueValidatingDIS Then
                            publicva.ToneValueValidatingDIS = False
                            ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = Get_CTC_DCS_Str(Get_CHAddress(RowNo) + 9)
                        End If
                End Select
        End Select
        ' Column更多 only opens the edit form, so it triggers no store. For other columns the row is
        ' written to EEPROM_Byte before the dependent forms are refreshed, and ChannelEditForm is
        ' reloaded only when it is showing this same row.
        If Not ColumnNo = ChannelMsgDataGridView.Item("Column更多", 0).ColumnIndex Then
            SetData_CHMsg(RowNo)
            If MDIParent1.JudgeIsFormLoaded(ChannelEditForm) Then
                If RowNo = ChannelEditForm.ComboBox编辑信道号.SelectedIndex Then
                    ChannelEditForm.GetStr_CHMsg(RowNo)
                End If
            End If
            If MDIParent1.JudgeIsFormLoaded(ScanFuncMsgForm) Then
                ScanFuncMsgForm.SetControl_PRICHList()
            End If
            ' TypeFuncMsgForm and SOSMsgForm are reloaded on every stored edit, with no check on
            ' whether they are loaded.
            TypeFuncMsgForm.TypeFuncMsgForm_Load(sender, e)
            SOSMsgForm.SOSMsgForm_Load(sender, e)
        End If

    End Sub

    ''' <summary>
    ''' Attaches the key filter that suits the column being edited.
    ''' </summary>
    Private Sub ChannelMsgDataGridView_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles ChannelMsgDataGridView.EditingControlShowing
        ' The grid reuses its editing controls, so a filter added for one column is taken off first.
        RemoveHandler e.Control.KeyPress, AddressOf Cells_KeyPress
        RemoveHandler e.Control.KeyPress, AddressOf ComboBoxCells_KeyPress
        ' Rx and Tx cells edit in a text box and accept only digits, the point and backspace.
        If Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("ColumnRxFreq", 0).ColumnIndex Or Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("ColumnTxFreq", 0).ColumnIndex Then
            Dim FreqEditBox As DataGridViewTextBoxEditingControl = e.Control
            AddHandler FreqEditBox.KeyPress, AddressOf Cells_KeyPress
            Exit Sub
        End If
        ' Tone cells use a combo editor. DropDown style lets the user type a value not yet in the
        ' list, and five characters fit both a DCS code such as D023N and a tone such as 254.1.
        If Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("Column亚音解码", 0).ColumnIndex Or Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("Column亚音编码", 0).ColumnIndex Then
            Dim ToneEditBox As DataGridViewComboBoxEditingControl = e.Control
            ToneEditBox.DropDownStyle = ComboBoxStyle.DropDown
            ToneEditBox.MaxLength = 5
            AddHandler ToneEditBox.KeyPress, AddressOf ComboBoxCells_KeyPress
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Rejects any key other than a digit, the decimal point or backspace (Chr(8)) by marking it
    ''' handled.
    ''' </summary>
    Private Sub Cells_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Lets through only the characters a tone or DCS code can hold. It upper-cases d, n and i, so
    ''' CellValidating, which compares against D, N and I, also accepts lower-case typing.
    ''' </summary>
    Private Sub ComboBoxCells_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
        If e.KeyChar = "D" Or Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "N" Or e.KeyChar = "I" Or e.KeyChar = "."c Or e.KeyChar = "d" Or e.KeyChar = "n" Or e.KeyChar = "i" Then
            If e.KeyChar = "d" Or e.KeyChar = "n" Or e.KeyChar = "i" Then
                e.KeyChar = Char.ToUpper(e.KeyChar)
            End If
            e.Handled = False
        Else
            e.Handled = True

        End If
    End Sub

    ''' <summary>
    ''' Validates a typed tone before the edit is committed. A rejection does not cancel the edit.
    ''' It only sets publicva.ToneValueValidatingDIS, which CellEndEdit uses to restore the stored
    ''' tone, and the flag is cleared first so an earlier rejection cannot leak into this one.
    ''' </summary>
    Private Sub ChannelMsgDataGridView_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles ChannelMsgDataGridView.CellValidating
        Dim RowNo As Integer
        Dim ToneValue As Double
        Dim str As String
        RowNo = Me.ChannelMsgDataGridView.CurrentCell.RowIndex
        If (Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("Column亚音解码", 0).ColumnIndex Or Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("Column亚音编码", 0).ColumnIndex) Then
            publicva.ToneValueValidatingDIS = False
            ' DCS input must be D, three octal digits, then N or I. Numeric input must lie between
            ' 63 and 254.1 and is reformatted to one decimal, so "100" becomes "100.0".
            If e.FormattedValue <> "" And Column亚音解码.Items.IndexOf(e.FormattedValue) <> 0 Then
                ' Example: D023N and D754I pass, D089N fails the octal-digit pattern and D23N
                ' fails the length test.
                If e.FormattedValue.ToString.Substring(0, 1) = "D" Then
                    If Not e.FormattedValue.ToString.Length = 5 Then
                        publicva.ToneValueValidatingDIS = True
                        Exit Sub
                    Else
                        If Not (e.FormattedValue.ToString.Substring(4, 1) = "N" Or e.FormattedValue.ToString.Substring(4, 1) = "I") Or Not e.FormattedValue.ToString.Substring(1, 3) Like "[0-7][0-7][0-7]" Then
                            publicva.ToneValueValidatingDIS = True
                            Exit Sub
                        Else
                            str = e.FormattedValue
                        End If
                    End If
                Else
                    ' Anything CDbl cannot parse is rejected here.
                    Try
                        ToneValue = CDbl(e.FormattedValue)
                    Catch ex As Exception
                        publicva.ToneValueValidatingDIS = True
                        Exit Sub
                    End Try
                    If ToneValue > 254.1 Or ToneValue < 63 Then
                        publicva.ToneValueValidatingDIS = True
                        Exit Sub
                    Else
                        ' 67 becomes "67.0", and 88.46 is rounded to "88.5".
                        str = String.Format("{0:###.0}", ToneValue)
                    End If
                End If

                ' A combo cell's value must be one of its column's items. When Column亚音编码 lacks
                ' the normalized string it is added there, and also to Column亚音解码 if that lacks it
                ' too. The string is then written back into whichever tone cell is being edited.
                If Not Column亚音编码.Items.Contains(str) Then
                    Column亚音编码.Items.Add(str)
                    If Not Column亚音解码.Items.Contains(str) Then
                        Column亚音解码.Items.Add(str)
                    End If
                End If
                If Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("Column亚音解码", 0).ColumnIndex Then
                    ChannelMsgDataGridView.Item("Column亚音解码", RowNo).Value = str
                End If
                If Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex = Me.ChannelMsgDataGridView.Item("Column亚音编码", 0).ColumnIndex Then
                    ChannelMsgDataGridView.Item("Column亚音编码", RowNo).Value = str
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws the row header text itself: numbered rows show their index, and the four extra rows
    ''' show a coloured label.
    ''' </summary>
    Private Sub ChannelMsgDataGridView_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles ChannelMsgDataGridView.RowPostPaint
        Dim RowName() As String = New String(3) {"A CALL", "B CALL", "A VFO", "B VFO"}
        Dim drawBrush As System.Drawing.Brush
        Dim fonts As System.Drawing.Font
        drawBrush = New System.Drawing.SolidBrush(Me.ChannelMsgDataGridView.RowHeadersDefaultCellStyle.ForeColor)
        fonts = New System.Drawing.Font("Arial", 9, System.Drawing.FontStyle.Bold)
        ' Rows 512 to 515 get a bold label in red, orange, blue or green. The brush created above
        ' is disposed before the variable points at a stock Brushes member, which is shared and is
        ' not disposed here.
        If e.RowIndex > 511 Then
            drawBrush.Dispose()
            If e.RowIndex = 512 Then
                drawBrush = System.Drawing.Brushes.Red
            ElseIf e.RowIndex = 513 Then
                drawBrush = System.Drawing.Brushes.Orange
            ElseIf e.RowIndex = 514 Then
                drawBrush = System.Drawing.Brushes.Blue
            ElseIf e.RowIndex = 515 Then
                drawBrush = System.Drawing.Brushes.Green
            End If
            e.Graphics.DrawString(RowName(e.RowIndex - 512).ToString(), fonts, drawBrush, e.RowBounds.Location.X + 2, e.RowBounds.Location.Y + 5)
            fonts.Dispose()
            Exit Sub
        End If
        ' The index is roughly centred by assuming 8 pixels per digit: with a 50-pixel header, row
        ' 123 starts (50 - 24) / 2 = 13 pixels in.
        e.Graphics.DrawString((e.RowIndex + 0).ToString(), Me.ChannelMsgDataGridView.DefaultCellStyle.Font, drawBrush, CSng(e.RowBounds.Location.X + (Me.ChannelMsgDataGridView.RowHeadersWidth - (e.RowIndex + 0).ToString().Length * 8) / 2), e.RowBounds.Location.Y + 5)
        drawBrush.Dispose()
        fonts.Dispose()
    End Sub

    ''' <summary>
    ''' Clicking Column更多 opens the channel edit form. Clicking any cell of an empty channel (blank
    ''' Rx) moves to that row's first cell and starts editing, so a new channel is entered from its
    ''' first column.
    ''' </summary>
    Private Sub ChannelMsgDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ChannelMsgDataGridView.CellMouseClick
        Dim MoreColumn As Integer
        Dim RowNo As Integer
        MoreColumn = ChannelMsgDataGridView.Item("Column更多", 0).ColumnIndex
        RowNo = Me.ChannelMsgDataGridView.CurrentCell.RowIndex
        If MoreColumn = Me.ChannelMsgDataGridView.CurrentCell.ColumnIndex Then
            ChannelEditForm.ChannelEditForm_Load(sender, e)
            MDIParent1.SafeLoadWindowByName(ChannelEditForm)
        Else
            If "" = Me.ChannelMsgDataGridView.Item("ColumnRxFreq", RowNo).Value Then
                Me.ChannelMsgDataGridView.CurrentCell = Me.ChannelMsgDataGridView.Rows(RowNo).Cells(0)
                Me.ChannelMsgDataGridView.BeginEdit(True)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same action as clicking Column更多: reloads the edit form's contents, then shows it.
    ''' </summary>
    Private Sub Button信道编辑_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button信道编辑.Click
        ChannelEditForm.ChannelEditForm_Load(sender, e)
        MDIParent1.SafeLoadWindowByName(ChannelEditForm)
    End Sub

    ''' <summary>
    ''' Decodes one 32-byte record into row i. Bytes 0 to 2 hold the Rx frequency and 3 to 5 the Tx
    ''' offset as step counts. The low nibble of byte 15 is the range ID, and bits 0-1 of bytes 11
    ''' and 12 pick the Rx and Tx step. Bytes 7-8 and 9-10 hold the decode and encode tones, and the
    ''' remaining fields are bit groups whose value indexes the matching column's item list.
    ''' </summary>
    Public Sub GetStr_CHMsg(ByVal i As Integer)
        Dim Shown As Boolean
        Dim Address As Integer
        Shown = False
        Address = Get_CHAddress(i)
        ' The four extra rows have no SaveList bit and are shown whenever their Rx frequency
        ' decodes inside its range. Numbered channels also need their SaveList bit clear.
        If i > 511 Then
            If "" <> Get_RxFreqStr(Address, EEPROM_Byte(Address + 15) And &HF, (EEPROM_Byte(Address + 11) And (Bit0 Or Bit1))) Then
                Shown = True
            End If
        Else
            If CHStatus_Read(i, C_EEPROM_ADD_CH_SaveList) Then
                If "" <> Get_RxFreqStr(Address, EEPROM_Byte(Address + 15) And &HF, (EEPROM_Byte(Address + 11) And (Bit0 Or Bit1))) Then
                    Shown = True
                End If
            End If
        End If
        If Shown Then
            ChannelMsgDataGridView.Item("ColumnRxFreq", i).Value = Get_RxFreqStr(Address + 0, EEPROM_Byte(Address + 15) And &HF, (EEPROM_Byte(Address + 11) And (Bit0 Or Bit1)))
            ' Bits 2-3 of byte 14 shifted down give an index 0 to 3, e.g. byte 14 = &H08 gives
            ' index 2.
            ChannelMsgDataGridView.Item("Column差频方向", i).Value = Column差频方向.Items.Item((EEPROM_Byte(Address + 14) And (Bit2 Or Bit3)) >> 2)
            ChannelMsgDataGridView.Item("ColumnTxFreq", i).Value = Get_TxFreqStr(Address + 3, EEPROM_Byte(Address + 15) And &HF, (EEPROM_Byte(Address + 12) And (Bit0 Or Bit1)))

            ' The type index comes from the same bits 4-5 that Get_CTC_DCS_Str reads as the tone
            ' mode, so the type list's order follows modes 0 to 3.
            ChannelMsgDataGridView.Item("Column亚音解码类型", i).Value = Column亚音解码类型.Items.Item((EEPROM_Byte(Address + 7) And (Bit4 Or Bit5)) >> 4)
            ChannelMsgDataGridView.Item("Column亚音解码", i).Value = Get_CTC_DCS_Str(Address + 7)

            ChannelMsgDataGridView.Item("Column亚音编码类型", i).Value = Column亚音编码类型.Items.Item((EEPROM_Byte(Address + 9) And (Bit4 Or Bit5)) >> 4)
            ChannelMsgDataGridView.Item("Column亚音编码", i).Value = Get_CTC_DCS_Str(Address + 9)

            ChannelMsgDataGridView.Item("Column发射功率", i).Value = Column发射功率.Items.Item((EEPROM_Byte(Address + 13) And (Bit4 Or Bit5)) >> 4)
            ' The extra rows have no ScanList bit and always show item 1 of the scan column.
            If i > 511 Then
                ChannelMsgDataGridView.Item("Column扫描添加", i).Value = Column扫描添加.Items.Item(1)
            Else
                If CHStatus_Read(i, C_EEPROM_ADD_CH_ScanList) Then
                    ChannelMsgDataGridView.Item("Column扫描添加", i).Value = Column扫描添加.Items.Item(0)
                Else
                    ChannelMsgDataGridView.Item("Column扫描添加", i).Value = Column扫描添加.Items.Item(1)
                End If
            End If
            ChannelMsgDataGridView.Item("Column带宽", i).Value = Column带宽.Items.Item((EEPROM_Byte(Address + 14) And (Bit4 Or Bit5)) >> 4)
            ' Signalling uses bits 4 to 6 of byte 12, while bits 0-1 of the same byte hold the Tx
            ' step.
            ChannelMsgDataGridView.Item("Column可选信令", i).Value = Column可选信令.Items.Item((EEPROM_Byte(Address + 12) And (Bit4 Or Bit5 Or Bit6)) >> 4)
        Else
            ' A hidden or undecodable record blanks the row. For rows 512 to 515, Clr_Channel
            ' fills in defaults instead.
            Clr_Channel(i)
        End If
    End Sub
    ''' <summary>
    ''' Encodes row i back into its record, the reverse of GetStr_CHMsg. A row counts as programmed
    ''' only when both the Rx and Tx cells are non-empty. Each field is written by masking out its
    ''' bits and OR-ing in the cell's item index, so the other bits of a shared byte are kept.
    ''' </summary>
    Public Sub SetData_CHMsg(ByVal i As Integer)
        Dim Programmed As Boolean
        Dim Address As Integer
        Dim j As Integer
        Programmed = False
        Address = Get_CHAddress(i)
        If ChannelMsgDataGridView.Item("ColumnRxFreq", i).Value <> "" Then
            If "" <> ChannelMsgDataGridView.Item("ColumnTxFreq", i).Value Then
                Programmed = True
            End If
        End If
        If Programmed Then
            '---------------------------------------------- -频率编码
            EEPROM_Byte(Address + 15) = CByte(Get_FreqRangID(ChannelMsgDataGridView.Item("ColumnRxFreq", i).Value))
            ' The step flag must match the step Set_FreqData counts in, because GetStr_CHMsg
            ' multiplies the stored count by the step these bits select. Both come from
            ' Get_FreqStepFlag on the same text.
            EEPROM_Byte(Address + 11) = (EEPROM_Byte(Address + 11) And (Not (Bit0 Or Bit1))) Or Get_FreqStepFlag(ChannelMsgDataGridView.Item("ColumnRxFreq", i).Value)
            Set_FreqData(Address + 0, ChannelMsgDataGridView.Item("ColumnRxFreq", i).Value)
            '---------------------------------------------- -频率编码
            EEPROM_Byte(Address + 14) = (EEPROM_Byte(Address + 14) And (Not (Bit2 Or Bit3))) Or (Me.Column差频方向.Items.IndexOf(ChannelMsgDataGridView.Item("Column差频方向", i).Value) << 2)
            EEPROM_Byte(Address + 12) = (EEPROM_Byte(Address + 12) And (Not (Bit0 Or Bit1))) Or Get_FreqStepFlag(ChannelMsgDataGridView.Item("ColumnTxFreq", i).Value)
            Set_FreqData(Address + 3, ChannelMsgDataGridView.Item("ColumnTxFreq", i).Value)
            '---------------------------------------------- -亚音编码
            Set_CTC_DCS_Data(Address + 7, ChannelMsgDataGridView.Item("Column亚音解码", i).Value, Column亚音解码类型.Items.IndexOf(ChannelMsgDataGridView.Item("Column亚音解码类型", i).Value))
            Set_CTC_DCS_Data(Address + 9, ChannelMsgDataGridView.Item("Column亚音编码", i).Value, Column亚音编码类型.Items.IndexOf(ChannelMsgDataGridView.Item("Column亚音编码类型", i).Value))
            EEPROM_Byte(Address + 13) = (EEPROM_Byte(Address + 13) And (Not (Bit4 Or Bit5))) Or (Me.Column发射功率.Items.IndexOf(ChannelMsgDataGridView.Item("Column发射功率", i).Value) << 4)
            ' Scan item 0 adds the channel to the scan list, and any other item removes it. Rows
            ' above 511 have no list bits and skip both.
            If Me.Column扫描添加.Items.IndexOf(ChannelMsgDataGridView.Item("Column扫描添加", i).Value) <> 0 Then
                If i > 511 Then
                Else
                    CHStatusList_Write(i, "删除", C_EEPROM_ADD_CH_ScanList)
                End If
            Else
                If i > 511 Then
                Else
                    CHStatusList_Write(i, "添加", C_EEPROM_ADD_CH_ScanList)
                End If
            End If
            EEPROM_Byte(Address + 14) = (EEPROM_Byte(Address + 14) And (Not (Bit4 Or Bit5))) Or (Me.Column带宽.Items.IndexOf(ChannelMsgDataGridView.Item("Column带宽", i).Value) << 4)
            EEPROM_Byte(Address + 12) = (EEPROM_Byte(Address + 12) And (Not (Bit4 Or Bit5 Or Bit6))) Or (Me.Column可选信令.Items.IndexOf(ChannelMsgDataGridView.Item("Column可选信令", i).Value) << 4)
            ' Storing a programmed numbered channel marks it in the SaveList, which GetStr_CHMsg
            ' requires before it shows the channel.
            If i > 511 Then
            Else
                CHStatusList_Write(i, "添加", C_EEPROM_ADD_CH_SaveList)
            End If

        Else
            ' An unprogrammed row has its whole 32-byte record zeroed. A numbered channel is also
            ' taken out of both lists.
            For j = 0 To 32 - 1
                EEPROM_Byte(Address + j) = 0
            Next
            If i > 511 Then
            Else
                CHStatusList_Write(i, "删除", C_EEPROM_ADD_CH_SaveList)
                CHStatusList_Write(i, "删除", C_EEPROM_ADD_CH_ScanList)
            End If
        End If
    End Sub
    Public Function Get_CTC_DCS_Str(ByVal Address As Integer)
        Dim ToneValue As Double
        Dim ToneStr As String
        Dim ToneMode As Integer
        Dim DcsOctal As Integer
        ToneMode = (EEPROM_Byte(Address + 0) And (Bit4 Or Bit5)) >> 4
        If ToneMode = 0 Then ' No Tone
            ToneStr = Column亚音编码.Items.Item(0)
        Else
            ToneValue = (EEPROM_Byte(Address + 0) And &HF) * 256 + EEPROM_Byte(Address + 1)
            If ToneMode = 3 Then
                DcsOctal = Microsoft.VisualBasic.Oct(CLng(ToneValue) And &H1FFS)
                If (EEPROM_Byte(Address + 0) And Bit7) Then 'I
                    ToneStr = "D" + String.Format("{0:D3}", DcsOctal) + "I"
                Else
                    ToneStr = "D" + String.Format("{0:D3}", DcsOctal) + "N"
                End If
            Else
                ToneStr = String.Format("{0:###.0}", ToneValue / 10)
            End If
        End If
        ' The decoded string is added to the tone lists when missing, so it can be assigned to a
        ' combo cell.
        If Not Column亚音编码.Items.Contains(ToneStr) Then
            Column亚音编码.Items.Add(ToneStr)
            If Not Column亚音解码.Items.Contains(ToneStr) Then
                Column亚音解码.Items.Add(ToneStr)
            End If
        End If

        Return ToneStr
    End Function
    ''' <summary>
    ''' Encodes ToneStr into the two tone bytes at Address, the reverse of Get_CTC_DCS_Str. ToneMode
    ''' is the type column's item index. ToneStr is first added to the tone lists when missing, as
    ''' in Get_CTC_DCS_Str.
    ''' </summary>
    Public Sub Set_CTC_DCS_Data(ByVal Address As Integer, ByVal ToneStr As String, ByVal ToneMode As Integer)
        Dim ToneValue As Double
        If Not Column亚音编码.Items.Contains(ToneStr) Then
            Column亚音编码.Items.Add(ToneStr)
            If Not Column亚音解码.Items.Contains(ToneStr) Then
                Column亚音解码.Items.Add(ToneStr)
            End If
        End If
        EEPROM_Byte(Address + 0) = (EEPROM_Byte(Address + 0) And (Not (Bit4 Or Bit5))) Or (ToneMode << 4)
        If ToneMode = 0 Then ' No Tone
            ' No tone clears the 12-bit value but keeps the upper nibble, including the mode bits
            ' just written.
            EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) And &HF0
            EEPROM_Byte(Address + 1) = EEPROM_Byte(Address + 1) And &H0
        ElseIf ToneMode = 3 Then 'DCS
            ToneValue = ToneStr.Substring(1, 3)
            ToneValue = "&H" + Microsoft.VisualBasic.Hex("&O" & ToneValue)
            EEPROM_Byte(Address + 0) = (EEPROM_Byte(Address + 0) And &HF0) Or ((CLng(ToneValue) And &HF00S) >> 8)
            EEPROM_Byte(Address + 1) = CLng(ToneValue) And &HFFS

            If "I" = ToneStr.Substring(4, 1) Then
                EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) Or Bit7
            Else
                EEPROM_Byte(Address + 0) = EEPROM_Byte(Address + 0) And (Not Bit7)
            End If
        Else ' CTC
            ' A tone that is not a number is stored as 67.0. The value is kept in tenths, e.g.
            ' 88.5 becomes 885 = &H375, giving low nibble 3 and byte &H75.
            Try
                ToneValue = CDbl(ToneStr)
            Catch ex As Exception
                ToneValue = 67
            End Try
            ToneValue = ToneValue * 10
            EEPROM_Byte(Address + 0) = (EEPROM_Byte(Address + 0) And &HF0) Or ((CLng(ToneValue) And &HF00S) >> 8)
            EEPROM_Byte(Address + 1) = CLng(ToneValue) And &HFFS
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds an Rx frequency from three big-endian bytes that count steps of 5000, 6250 or 2500
    ''' Hz (step index 0, 1 or 2; anything larger falls back to 0). The product in Hz is cut to 10
    ''' Hz units and kept only inside the RxFreqRang bounds for FreqRangID; otherwise the result is
    ''' empty. Example: bytes 00 72 10 = 29200 steps × 5000 Hz = 146,000,000 Hz, which becomes
    ''' 14,600,000 and then "146.00000".
    ''' </summary>
    Public Function Get_RxFreqStr(ByVal Address As Integer, ByVal FreqRangID As Integer, ByVal CHStepIndex As Integer)
        Dim CHStepData() As Double = New Double(2) {5 * 10 ^ 3, 6.25 * 10 ^ 3, 2.5 * 10 ^ 3}
        Dim Freq As Double
        Dim strFreq As String
        strFreq = ""
        Freq = EEPROM_Byte(Address + 0) * 65536
        Freq = Freq + EEPROM_Byte(Address + 1) * 256
        Freq = Freq + EEPROM_Byte(Address + 2) * 1

        If CHStepIndex > 2 Then
            CHStepIndex = 0
        End If
        Freq = Freq * CHStepData(CHStepIndex)
        Freq = CLng(Freq) \ 10
        If RxFreqRang(FreqRangID, 1) >= Freq And Freq >= RxFreqRang(FreqRangID, 0) Then
            strFreq = String.Format("{0:#00.00000}", Freq / (10 ^ 5))
        Else
            strFreq = ""
        End If
        Return strFreq
    End Function
    ''' <summary>
    ''' Decodes the Tx field the same way, but as an offset: any value from 0 up to the width of
    ''' range FreqRangID is accepted. For example, 120 steps of 5000 Hz give 600,000 Hz and
    ''' "0.60000".
    ''' </summary>
    Public Function Get_TxFreqStr(ByVal Address As Integer, ByVal FreqRangID As Integer, ByVal CHStepIndex As Integer)
        Dim CHStepData() As Double = New Double(2) {5 * 10 ^ 3, 6.25 * 10 ^ 3, 2.5 * 10 ^ 3}
        Dim Freq As Double
        Dim strFreq As String
        strFreq = ""
        Freq = EEPROM_Byte(Address + 0) * 65536
        Freq = Freq + EEPROM_Byte(Address + 1) * 256
        Freq = Freq + EEPROM_Byte(Address + 2) * 1
        If CHStepIndex > 2 Then
            CHStepIndex = 0
        End If
        Freq = Freq * CHStepData(CHStepIndex)
        Freq = CLng(Freq) \ 10
        If RxFreqRang(FreqRangID, 1) - RxFreqRang(FreqRangID, 0) >= Freq And Freq >= 0 Then
            strFreq = String.Format("{0:##0.00000}", Freq / (10 ^ 5))
        Else
            strFreq = ""
        End If
        Return strFreq
    End Function
    ''' <summary>
    ''' Stores a MHz string as a 3-byte big-endian step count, using the step Get_FreqStepFlag picks
    ''' for the same value. Text that CDbl cannot parse is stored as 0. Example: 146.00625 is
    ''' 146,006,250 Hz, a multiple of 6250 but not of 5000, so it becomes 23361 steps = 00 5B 41.
    ''' </summary>
    Public Sub Set_FreqData(ByVal Address As Integer, ByVal FreqStr As String)
        Dim StepIndex As Integer
        Dim Freq As Double
        Dim CHStepData() As Double = New Double(2) {5 * 10 ^ 3, 6.25 * 10 ^ 3, 2.5 * 10 ^ 3}
        Try
            Freq = CDbl(FreqStr)
        Catch ex As Exception
            Freq = 0
        End Try
        StepIndex = Get_FreqStepFlag(Freq)
        Freq = Freq * 10 ^ 6

        ' Integer division drops any remainder, so a value off the step grid is stored at the step
        ' just below it.
        Freq = CLng(Freq) \ CLng(CHStepData(StepIndex))
        EEPROM_Byte(Address + 0) = (CLng(Freq) And &HFF0000L) >> 16
        EEPROM_Byte(Address + 1) = (CLng(Freq) And &HFF00L) >> 8
        EEPROM_Byte(Address + 2) = (CLng(Freq) And &HFFS) >> 0
    End Sub

    ''' <summary>
    ''' Picks the step index by testing 5000 Hz first, then 6250, then 2500. A value on both the 5
    ''' kHz and 6.25 kHz grids, such as 146.025, gets index 0; 146.0025 fits only 2500 and gets 2; a
    ''' value that fits none also gets 0. CUInt throws for negative input and for values above about
    ''' 4294 MHz.
    ''' </summary>
    Public Function Get_FreqStepFlag(ByVal Freq As Double)
        Dim FreqHz As UInt32
        FreqHz = CUInt(Freq * 10 ^ 6)
        If FreqHz Mod 5000 = 0 Then
            Return 0
        ElseIf FreqHz Mod 6250 = 0 Then
            Return 1
        ElseIf FreqHz Mod 2500 = 0 Then
            Return 2
        End If
        Return 0
    End Function
    ''' <summary>
    ''' Returns the first of the seven RxFreqRang ranges, compared in 10 Hz units, that contains
    ''' Freq and whose flag bit in EEPROM_Byte(12) is clear; a set bit excludes that range. Returns
    ''' -1 when no range fits.
    ''' </summary>
    Public Function Get_FreqRangID(ByVal Freq As Double)
        Dim FreqRangFlg() As Byte = New Byte(6) {Bit0, Bit1, Bit2, Bit3, Bit4, Bit5, Bit6}
        Dim Freq10Hz As UInt32
        Dim RangID As UInt32
        Freq10Hz = CUInt(Freq * 10 ^ 5)
        For RangID = 0 To 6
            If RxFreqRang(RangID, 1) >= Freq10Hz And Freq10Hz >= RxFreqRang(RangID, 0) Then
                If EEPROM_Byte(12) And FreqRangFlg(RangID) Then
                Else
                    Return RangID
                End If

            End If
        Next
        Return -1
    End Function
    ''' <summary>
    ''' Checks a typed Rx frequency and returns it with five decimals. If it cannot be parsed or
    ''' fits no enabled range, the result is an empty string, with a message unless msg is False.
    ''' Values on the 6.25, 5 or 2.5 kHz grid are kept; others go to the 5 kHz multiple below, e.g.
    ''' 146.0013 gives 146,001,300 Hz, 29200 steps and "146.00000".
    ''' </summary>
    Public Function JudgeInputRxFreq(ByVal InputFreq As String, ByVal msg As Boolean)
        Dim Freq As Double
        Dim Steps As Int32
        Dim FreqHz As UInt32
        Dim RangID As Integer
        Dim strFreq As String
        strFreq = ""
        Try
            Freq = CDbl(InputFreq)
            RangID = Get_FreqRangID(Freq)
            If Not RangID = -1 Then
                FreqHz = CUInt(Freq * 10 ^ 6)
                If FreqHz Mod 6250 = 0 Then
                ElseIf FreqHz Mod 5000 = 0 Then
                ElseIf FreqHz Mod 2500 = 0 Then
                Else
                    Steps = FreqHz \ 5000
                    If FreqHz Mod 5000 > 10000 Then
                        Steps = Steps + 1
                    End If
                    FreqHz = Steps * 5000
                End If
                strFreq = String.Format("{0:#00.00000}", FreqHz / (10 ^ 6))
            Else
                If msg Then Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
                strFreq = ""
            End If
        Catch ex As Exception
            If msg Then Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
            strFreq = ""
        End Try
        Return strFreq
    End Function
    ''' <summary>
    ''' Checks a typed Tx offset against the range of the Rx frequency, working in 10 Hz units where
    ''' 625, 500 and 250 are the 6.25, 5 and 2.5 kHz grids. Off-grid values go to the 5 kHz multiple
    ''' below, e.g. 0.60123 becomes 60123, then 120 steps and "0.60000". An offset wider than the
    ''' range, negative or unparsable gives "0.00000"; a parsable Rx outside every range gives an
    ''' empty string.
    ''' </summary>
    Public Function JudgeInputTxFreq(ByVal RxFreq As String, ByVal InputFreq As String, ByVal msg As Boolean)
        Dim Offset As Double
        Dim Steps As Int32
        Dim RangWidth As UInt32
        Dim RangID As Integer
        Dim Offset10Hz As UInt32
        Dim MinOffset As UInt32
        Dim strFreq As String
        Dim rx As Double
        strFreq = ""
        Try
            rx = CDbl(RxFreq)
            Offset = CDbl(InputFreq)
            RangID = Get_FreqRangID(rx)
            If Not RangID = -1 Then
                RangWidth = RxFreqRang(RangID, 1) - RxFreqRang(RangID, 0)
                MinOffset = 0
                Offset10Hz = CUInt(Offset * 10 ^ 5)
                If RangWidth >= Offset10Hz And Offset10Hz >= MinOffset Then
                    If Offset10Hz Mod 625 = 0 Then
                    ElseIf Offset10Hz Mod 500 = 0 Then
                    ElseIf Offset10Hz Mod 250 = 0 Then
                    Else
                        Steps = Offset10Hz \ 500
                        If Offset10Hz Mod 500 > 1000 Then
                            Steps = Steps + 1
                        End If
                        Offset10Hz = Steps * 500
                    End If
                    strFreq = String.Format("{0:##0.00000}", Offset10Hz / (10 ^ 5))
                Else
                    If msg Then Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
                    strFreq = "0.00000"
                End If
            Else
                If msg Then Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
                strFreq = ""
            End If
        Catch ex As Exception
            If msg Then Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
            strFreq = "0.00000"
        End Try
        Return strFreq
    End Function
    ''' <summary>
    ''' Shows the Chinese or English text depending on publicva.Language, with publicva.TypeName as
    ''' the title.
    ''' </summary>
    Public Sub Msgbox_Msg(ByVal Zh_Msg As String, ByVal En_Msg As String)
        If publicva.Language = "zh-CN" Then
            MsgBox(Zh_Msg, MsgBoxStyle.Exclamation, publicva.TypeName)
        Else
            MsgBox(En_Msg, MsgBoxStyle.Exclamation, publicva.TypeName)
        End If
    End Sub
    ''' <summary>
    ''' Each numbered channel owns one bit of the bitmap at Address: byte CHNo &gt;&gt; 3, bit CHNo
    ''' And 7, so channel 10 is bit 2 of byte Address + 1. "添加" clears the bit, "删除" sets it, and
    ''' any other command changes nothing.
    ''' </summary>
    Public Sub CHStatusList_Write(ByVal CHNo As Integer, ByVal COM As String, ByVal Address As Integer)
        Dim BitValue() As Byte = New Byte(7) {Bit0, Bit1, Bit2, Bit3, Bit4, Bit5, Bit6, Bit7}
        Address = Address + (CHNo >> 3)
        If COM = "添加" Then
            EEPROM_Byte(Address) = EEPROM_Byte(Address) And (Not BitValue(CHNo And &H7S))
        ElseIf COM = "删除" Then
            EEPROM_Byte(Address) = EEPROM_Byte(Address) Or BitValue(CHNo And &H7S)
        End If

    End Sub
    ''' <summary>
    ''' Reads the same bit as CHStatusList_Write and returns True when it is clear.
    ''' </summary>
    Public Function CHStatus_Read(ByVal CHNo As Integer, ByVal Address As Integer) As Boolean
        Dim BitValue() As Byte = New Byte(7) {Bit0, Bit1, Bit2, Bit3, Bit4, Bit5, Bit6, Bit7}
        Address = Address + (CHNo >> 3)
        If (EEPROM_Byte(Address) And BitValue(CHNo And &H7)) <> 0 Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Records are 32 bytes apart: channel 3 starts at C_EEPROM_ADD_CH_0 + 96, and row 513 at
    ''' C_EEPROM_ADD_CH_Band_A_CALL + 32.
    ''' </summary>
    Public Function Get_CHAddress(ByVal i As Integer)
        Dim chaddr As Integer
        If i > 511 Then
            chaddr = ((i - 512) * 32) + C_EEPROM_ADD_CH_Band_A_CALL
        Else
            chaddr = (i * 32) + C_EEPROM_ADD_CH_0
        End If
        Return chaddr
    End Function
    ''' <summary>
    ''' Blanks only the cells of a numbered channel; its record is zeroed when SetData_CHMsg next
    ''' sees the empty Rx cell. Rows 512 to 515 are never left blank but are refilled by
    ''' Init_Channel at 146.00000 or 440.00000.
    ''' </summary>
    Public Sub Clr_Channel(ByVal i As Integer)
        If i > 511 Then
            Select Case i - 512
                Case 0
                    Init_Channel("146.00000", i)
                Case 1
                    Init_Channel("440.00000", i)
                Case 2
                    Init_Channel("146.00000", i)
                Case 3
                    Init_Channel("440.00000", i)
            End Select
        Else
            Me.ChannelMsgDataGridView.Item("ColumnRxFreq", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column差频方向", i).Value = ""
            Me.ChannelMsgDataGridView.Item("ColumnTxFreq", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column亚音解码类型", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column亚音解码", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column亚音编码类型", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column亚音编码", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column发射功率", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column扫描添加", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column带宽", i).Value = ""
            Me.ChannelMsgDataGridView.Item("Column可选信令", i).Value = ""
        End If
    End Sub
    ''' <summary>
    ''' Fills row i with default cells for frequency Freq: item 0 of each list, and a Tx offset of
    ''' 5.00000 above 300 MHz or 0.60000 otherwise, so 440.00000 gets 5.00000. It also sets fixed
    ''' values in record bytes 6, 9 and 11 to 31. The frequency and tone bytes are encoded only when
    ''' SetData_CHMsg stores the row.
    ''' </summary>
    Public Sub Init_Channel(ByVal Freq As String, ByVal i As Integer)
        Dim Address As Integer

        Me.ChannelMsgDataGridView.Item("ColumnRxFreq", i).Value = Freq
        Me.ChannelMsgDataGridView.Item("Column差频方向", i).Value = Me.Column差频方向.Items.Item(0)
        If CDbl(Freq) > 300 Then
            Me.ChannelMsgDataGridView.Item("ColumnTxFreq", i).Value = "5.00000"
        Else
            Me.ChannelMsgDataGridView.Item("ColumnTxFreq", i).Value = "0.60000"
        End If
        Me.ChannelMsgDataGridView.Item("Column亚音解码类型", i).Value = Column亚音解码类型.Items.Item(0)
        Me.ChannelMsgDataGridView.Item("Column亚音解码", i).Value = Column亚音解码.Items.Item(0)

        Me.ChannelMsgDataGridView.Item("Column亚音编码类型", i).Value = Me.Column亚音编码类型.Items.Item(0)
        Me.ChannelMsgDataGridView.Item("Column亚音编码", i).Value = Me.Column亚音编码.Items.Item(0)
        Me.ChannelMsgDataGridView.Item("Column发射功率", i).Value = Me.Column发射功率.Items.Item(0)
        Me.ChannelMsgDataGridView.Item("Column扫描添加", i).Value = Me.Column扫描添加.Items.Item(0)
        Me.ChannelMsgDataGridView.Item("Column带宽", i).Value = Me.Column带宽.Items.Item(0)
        Me.ChannelMsgDataGridView.Item("Column可选信令", i).Value = Me.Column可选信令.Items.Item(0)
        Address = Get_CHAddress(i)
        EEPROM_Byte(Address + 6) = &H6
        EEPROM_Byte(Address + 9) = (EEPROM_Byte(Address + 9) Or Bit6)
        EEPROM_Byte(Address + 11) = &H0
        EEPROM_Byte(Address + 12) = &H0
        EEPROM_Byte(Address + 13) = &H0
        EEPROM_Byte(Address + 14) = &H0
        EEPROM_Byte(Address + 15) = &H0  '- -频率范围ID
        EEPROM_Byte(Address + 16) = &H1
        EEPROM_Byte(Address + 17) = &H0
        EEPROM_Byte(Address + 18) = &H0
        EEPROM_Byte(Address + 19) = &H0
        EEPROM_Byte(Address + 20) = &H0
        EEPROM_Byte(Address + 21) = &H0
        EEPROM_Byte(Address + 22) = &H0
        EEPROM_Byte(Address + 23) = &H0
        EEPROM_Byte(Address + 24) = &H0
        EEPROM_Byte(Address + 25) = &H0
        EEPROM_Byte(Address + 26) = &H2D
        EEPROM_Byte(Address + 27) = &H2D
        EEPROM_Byte(Address + 28) = &H2D
        EEPROM_Byte(Address + 29) = &H2D
        EEPROM_Byte(Address + 30) = &H2D
        EEPROM_Byte(Address + 31) = &H2D
    End Sub
    ''' <summary>
    ''' Closes the form; FormClosing then unchecks the menu entry.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
