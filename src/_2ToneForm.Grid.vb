' Edits a grid of two-tone entries, where each row holds two frequencies, three timing values, a
' long-tone duration and an alias. When the first frequency is committed, JudgeInputBeepFreq
' validates it, and the row is then either filled with defaults by Init_2ToneEnMsg or blanked by
' Clr_2ToneEnMsg. An empty second frequency copies the first. EditingControlShowing attaches a
' per-column key filter to the grid's shared edit box, and MouseClick steers focus to the columns
' that must be filled first.
Partial Public Class _2ToneForm
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim FreqText As String
        ' The row and column come from CurrentCell, not from e, so they name the cell that was
        ' just edited.
        Dim i As Integer = DataGridView1.CurrentCell.RowIndex
        Dim j As Integer = DataGridView1.CurrentCell.ColumnIndex

        Select Case j
            Case DataGridView1.Item("Column第一个音频率", i).ColumnIndex
                If DataGridView1.Item("Column第一个音频率", i).Value <> "" Then

                    ' Both limits are in tenths, so the accepted range is 288.5 to 3200.0. For
                    ' example, "1000" becomes 10000 tenths and is returned as "1000.0", while
                    ' "100" gives 1000 tenths and returns "".
                    FreqText = JudgeInputBeepFreq(DataGridView1.Item("Column第一个音频率", i).Value, &HB45, &H7D00)
                    DataGridView1.Item("Column第一个音频率", i).Value = FreqText
                    ' An empty second frequency marks a fresh row, so a valid entry fills in
                    ' defaults and an invalid one blanks the row.
                    If DataGridView1.Item("Column第二个音频率", i).Value = "" Then
                        If FreqText = "" Then
                            Clr_2ToneEnMsg(i)
                        Else
                            Init_2ToneEnMsg(FreqText, i)
                        End If
                    Else
                        If FreqText = "" Then
                            ' On a row that already has data, an invalid first frequency is
                            ' replaced by the second one rather than clearing the row.
                            DataGridView1.Item("Column第一个音频率", i).Value = DataGridView1.Item("Column第二个音频率", i).Value
                        End If
                    End If
                Else
                    ' Emptying the first frequency clears all seven columns of the row.
                    Clr_2ToneEnMsg(i)
                End If
            Case DataGridView1.Item("Column第二个音频率", i).ColumnIndex
                If DataGridView1.Item("Column第二个音频率", i).Value <> "" Then
                    DataGridView1.Item("Column第二个音频率", i).Value = JudgeInputBeepFreq(DataGridView1.Item("Column第二个音频率", i).Value, &HB45, &H7D00)
                End If

                ' Runs after validation too, so an invalid second frequency falls back to the
                ' first and both stay filled whenever the first is.
                If DataGridView1.Item("Column第二个音频率", i).Value = "" Then
                    DataGridView1.Item("Column第二个音频率", i).Value = DataGridView1.Item("Column第一个音频率", i).Value
                End If
            Case Else
        End Select
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        ' Row 0 is only used to find column indexes, so the grid needs at least one row.
        ' The grid reuses its editing control, so the other column's filter is taken off first.
        RemoveHandler e.Control.KeyPress, AddressOf Cells_KeyPress
        RemoveHandler e.Control.KeyPress, AddressOf Text_Cells_KeyPress
        If DataGridView1.CurrentCell.ColumnIndex = DataGridView1.Item("Column第一个音频率", 0).ColumnIndex Or DataGridView1.CurrentCell.ColumnIndex = DataGridView1.Item("Column第二个音频率", 0).ColumnIndex Then
            ' The cast assumes both frequency columns use text-box cells; combo columns match
            ' neither branch and get no filter.
            Dim FreqEditBox As DataGridViewTextBoxEditingControl = e.Control
            FreqEditBox.ImeMode = ImeMode.Disable
            AddHandler FreqEditBox.KeyPress, AddressOf Cells_KeyPress
        ElseIf DataGridView1.CurrentCell.ColumnIndex = DataGridView1.Item("Column别名", 0).ColumnIndex Then
            Dim AliasEditBox As DataGridViewTextBoxEditingControl = e.Control
            AliasEditBox.ImeMode = ImeMode.Disable
            AddHandler AliasEditBox.KeyPress, AddressOf Text_Cells_KeyPress
        End If
    End Sub

    Private Sub Cells_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Allows digits, backspace and '.' only. Malformed input such as "1.2.3" still gets
        ' through here and is rejected by the conversion in JudgeInputBeepFreq.
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or e.KeyChar = "." Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Text_Cells_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Letters and digits are tested by Unicode category, so non-Latin letters pass. Math
        ' symbols such as '+' are not punctuation and are blocked.
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = Chr(8) Or Char.IsPunctuation(e.KeyChar) Or e.KeyChar = " " Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub DataGridView1_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles DataGridView1.MouseClick
        Dim i, j As Integer

        i = DataGridView1.CurrentCell.RowIndex
        j = DataGridView1.CurrentCell.ColumnIndex

        ' A row without a first frequency sends focus to its first cell and opens it for editing,
        ' so the row starts from the frequency.
        If "" = DataGridView1.Item("Column第一个音频率", i).Value Then
            DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(0)
            DataGridView1.BeginEdit(True)

        ElseIf j = 1 Or j = 3 Or j = 4 Then
            ' For columns 1, 3 or 4, a long-tone duration other than the first list item makes the
            ' whole grid read-only and moves the current cell to column 5.
            If 0 <> Column长音持续时间.Items.IndexOf(DataGridView1.Item("Column长音持续时间", i).Value) Then
                DataGridView1.ReadOnly = True
                DataGridView1.CurrentCell = DataGridView1.Rows(i).Cells(5)
                DataGridView1.BeginEdit(True)
            Else
                DataGridView1.ReadOnly = False
            End If
        Else
            ' Clicking any other column turns off read-only mode set by a previous click.
            DataGridView1.ReadOnly = False
        End If
    End Sub

    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        ' The brush uses the row-header text colour and is disposed after drawing the 1-based row
        ' number, offset 10 and 5 pixels into the row.
        Dim b As New SolidBrush(DataGridView1.RowHeadersDefaultCellStyle.ForeColor)
        e.Graphics.DrawString((e.RowIndex + 1).ToString(), DataGridView1.DefaultCellStyle.Font, b, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        b.Dispose()
    End Sub

    Sub SetControl_BeepItems(ByVal object_x As Control)
        _5ToneForm.SetComboBoxControl_Items_5Tone_EncodeList(object_x, &H1200, 8, 251, 32, 3)
    End Sub

    Private Sub ComboBox提示音1_1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ComboBox提示音1_1.MouseDown
        SetControl_BeepItems(ComboBox提示音1_1)

        ' The value is read from offset 1024 + 10 = 1034.
        Dim tempadd As Integer = 1024
        Try
            ' Any exception from loading the value is caught and dropped, so the drop-down still
            ' opens with its list.
            MDIParent1.SetControl_U8_Data(ComboBox提示音1_1, tempadd + 10, publicva.AllBit, 0)
        Catch ex As Exception
        End Try
    End Sub

    Function JudgeInputBeepFreq(ByVal StrFreq As String, ByVal Min As Integer, ByVal Max As Integer)
        Dim Freq As Double
        Dim Result As String = ""

        Try
            Freq = CType(StrFreq, Double)

            ' Converting to UInteger rounds, so "1234.56" becomes 12346 tenths and "1234.6".
            ' Negative input cannot convert and ends in the Catch.
            Dim FreqTenths As UInteger = Freq * 10
            If Max >= FreqTenths And FreqTenths >= Min Then
                ' The "#000.0" format keeps at least three integer digits and one decimal.
                Result = String.Format("{0:#000.0}", FreqTenths / 10)
            Else
                ChannelMsg.Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
                Result = ""
            End If

        Catch ex As Exception
            ' Non-numeric text fails in CType and gets the same message and empty result as an
            ' out-of-range value.
            ChannelMsg.Msgbox_Msg("频率超出范围", "frequency out of range,out of range")
            Result = ""
        End Try

        Return Result
    End Function

    Sub Clr_2ToneEnMsg(ByVal i As Integer)
        DataGridView1.Item("Column第一个音频率", i).Value = ""
        DataGridView1.Item("Column第二个音频率", i).Value = ""
        DataGridView1.Item("Column第一个音持续时间", i).Value = ""
        DataGridView1.Item("Column第二个音持续时间", i).Value = ""
        DataGridView1.Item("Column音频间隔时间", i).Value = ""
        DataGridView1.Item("Column长音持续时间", i).Value = ""
        DataGridView1.Item("Column别名", i).Value = ""
    End Sub

    Sub Init_2ToneEnMsg(ByVal Freq As String, ByVal i As Integer)
        DataGridView1.Item("Column第一个音频率", i).Value = Freq
        DataGridView1.Item("Column第二个音频率", i).Value = Freq
        ' The defaults are fixed positions in each combo column's item list, so those lists must
        ' hold at least 26 and 6 items.
        DataGridView1.Item("Column第一个音持续时间", i).Value = Column第一个音持续时间.Items.Item(5)
        DataGridView1.Item("Column第二个音持续时间", i).Value = Column第二个音持续时间.Items.Item(25)
        DataGridView1.Item("Column音频间隔时间", i).Value = Column音频间隔时间.Items.Item(0)
        DataGridView1.Item("Column长音持续时间", i).Value = Column长音持续时间.Items.Item(0)
        DataGridView1.Item("Column别名", i).Value = ""
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub


End Class
