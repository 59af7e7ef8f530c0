' When the form is deactivated, copies the two-tone settings from its controls into the shared
' byte image EEPROM_Byte at fixed addresses. Eight settings blocks start at 1024 and are 32 bytes
' apart. Each block holds four ×10 numeric values and four groups of three one-byte combo
' settings. A 32-row grid table follows at 1280, with 16 bytes per row, then general options at
' 1792. Numeric values go through MDIParent1.Set_U16To2Byte_L_H as two-byte fields. Combo boxes
' and check boxes go through MDIParent1.GetControl_U8_Data with a bit mask. Nothing here reads the
' image back; it only fills it.
Partial Class _2ToneForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the form loses activation, so EEPROM_Byte is rewritten from the current
    ''' control state on every switch away from the form. Work done before an exception escapes is
    ''' kept; work after it is not. Block 1, the grid row test and the general options have no Try,
    ''' so a failure there ends the handler early.
    ''' </summary>
    Public Sub _2ToneForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate
        ' Row counter for the grid table loop, 0 to 31.
        Dim i As Integer

        '结束编辑
        DataGridView1.EndEdit()
        ''保存到publicva
        Const add2T1 As Integer = 1024

        ' Block 1 layout: the two-byte fields sit at +0, +2, +4 and +6, and the combo bytes at +8
        ' to +19. That reaches 1043, so bytes +20 to +31 of the 32-byte slot are not written here.
        ' Each NumericUpDown value is scaled by 10 before storing. For example, 123.4 becomes
        ' 1234, so one decimal place survives.
        MDIParent1.Set_U16To2Byte_L_H(NumericUpDown1_A.Value * 10, add2T1 + 0)
        MDIParent1.Set_U16To2Byte_L_H(NumericUpDown1_B.Value * 10, add2T1 + 2)
        MDIParent1.Set_U16To2Byte_L_H(NumericUpDown1_C.Value * 10, add2T1 + 4)
        MDIParent1.Set_U16To2Byte_L_H(NumericUpDown1_D.Value * 10, add2T1 + 6)
        ' The combo groups repeat every three bytes. Group k of a block starts at +8 + 3·(k−1), so
        ' group 1 uses +8/+9/+10 and group 4 uses +17/+18/+19.
        MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式1_1, add2T1 + 8, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式1_1, add2T1 + 9, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox提示音1_1, add2T1 + 10, AllBit, 0)

        ' Second combo group of block 1, at +11 to +13.
        MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式1_2, add2T1 + 11, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式1_2, add2T1 + 12, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox提示音1_2, add2T1 + 13, AllBit, 0)

        MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式1_3, add2T1 + 14, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式1_3, add2T1 + 15, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox提示音1_3, add2T1 + 16, AllBit, 0)

        MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式1_4, add2T1 + 17, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式1_4, add2T1 + 18, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox提示音1_4, add2T1 + 19, AllBit, 0)

        ' Block 2 begins 32 bytes after block 1 and uses the same layout. The empty Catch means a
        ' throw midway keeps the bytes already written in this block and skips the rest of it. The
        ' method then continues with block 3.
        Const add2T2 As Integer = 1056
        Try
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown2_A.Value * 10, add2T2 + 0)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown2_B.Value * 10, add2T2 + 2)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown2_C.Value * 10, add2T2 + 4)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown2_D.Value * 10, add2T2 + 6)
            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式2_1, add2T2 + 8, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式2_1, add2T2 + 9, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音2_1, add2T2 + 10, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式2_2, add2T2 + 11, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式2_2, add2T2 + 12, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音2_2, add2T2 + 13, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式2_3, add2T2 + 14, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式2_3, add2T2 + 15, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音2_3, add2T2 + 16, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式2_4, add2T2 + 17, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式2_4, add2T2 + 18, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音2_4, add2T2 + 19, AllBit, 0)
        Catch ex As Exception

        End Try

        ' Block 3 sits at 1088 = 1024 + 2·32, with the same layout and the same partial-write
        ' behaviour on an exception.
        Const add2T3 As Integer = 1088
        Try
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown3_A.Value * 10, add2T3 + 0)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown3_B.Value * 10, add2T3 + 2)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown3_C.Value * 10, add2T3 + 4)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown3_D.Value * 10, add2T3 + 6)
            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式3_1, add2T3 + 8, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式3_1, add2T3 + 9, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音3_1, add2T3 + 10, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式3_2, add2T3 + 11, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式3_2, add2T3 + 12, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音3_2, add2T3 + 13, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式3_3, add2T3 + 14, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式3_3, add2T3 + 15, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音3_3, add2T3 + 16, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式3_4, add2T3 + 17, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式3_4, add2T3 + 18, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音3_4, add2T3 + 19, AllBit, 0)
        Catch ex As Exception

        End Try

        ' Block 4 sits at 1120, with the same layout.
        Const add2T4 As Integer = 1120
        Try
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown4_A.Value * 10, add2T4 + 0)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown4_B.Value * 10, add2T4 + 2)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown4_C.Value * 10, add2T4 + 4)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown4_D.Value * 10, add2T4 + 6)
            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式4_1, add2T4 + 8, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式4_1, add2T4 + 9, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音4_1, add2T4 + 10, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式4_2, add2T4 + 11, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式4_2, add2T4 + 12, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音4_2, add2T4 + 13, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式4_3, add2T4 + 14, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式4_3, add2T4 + 15, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音4_3, add2T4 + 16, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式4_4, add2T4 + 17, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式4_4, add2T4 + 18, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音4_4, add2T4 + 19, AllBit, 0)
        Catch ex As Exception

        End Try

        ' Block 5 sits at 1152, with the same layout.
        Const add2T5 As Integer = 1152
        Try
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown5_A.Value * 10, add2T5 + 0)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown5_B.Value * 10, add2T5 + 2)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown5_C.Value * 10, add2T5 + 4)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown5_D.Value * 10, add2T5 + 6)
            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式5_1, add2T5 + 8, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式5_1, add2T5 + 9, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音5_1, add2T5 + 10, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式5_2, add2T5 + 11, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式5_2, add2T5 + 12, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音5_2, add2T5 + 13, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式5_3, add2T5 + 14, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式5_3, add2T5 + 15, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音5_3, add2T5 + 16, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式5_4, add2T5 + 17, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式5_4, add2T5 + 18, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音5_4, add2T5 + 19, AllBit, 0)
        Catch ex As Exception

        End Try

        ' Block 6 sits at 1184, with the same layout.
        Const add2T6 As Integer = 1184
        Try
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown6_A.Value * 10, add2T6 + 0)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown6_B.Value * 10, add2T6 + 2)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown6_C.Value * 10, add2T6 + 4)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown6_D.Value * 10, add2T6 + 6)
            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式6_1, add2T6 + 8, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式6_1, add2T6 + 9, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音6_1, add2T6 + 10, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式6_2, add2T6 + 11, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式6_2, add2T6 + 12, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音6_2, add2T6 + 13, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式6_3, add2T6 + 14, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式6_3, add2T6 + 15, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音6_3, add2T6 + 16, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式6_4, add2T6 + 17, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式6_4, add2T6 + 18, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音6_4, add2T6 + 19, AllBit, 0)
        Catch ex As Exception

        End Try

        ' Block 7 sits at 1216, with the same layout.
        Const add2T7 As Integer = 1216
        Try
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown7_A.Value * 10, add2T7 + 0)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown7_B.Value * 10, add2T7 + 2)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown7_C.Value * 10, add2T7 + 4)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown7_D.Value * 10, add2T7 + 6)
            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式7_1, add2T7 + 8, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式7_1, add2T7 + 9, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音7_1, add2T7 + 10, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式7_2, add2T7 + 11, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式7_2, add2T7 + 12, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音7_2, add2T7 + 13, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式7_3, add2T7 + 14, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式7_3, add2T7 + 15, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音7_3, add2T7 + 16, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式7_4, add2T7 + 17, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式7_4, add2T7 + 18, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音7_4, add2T7 + 19, AllBit, 0)
        Catch ex As Exception

        End Try

        ' Block 8 sits at 1248. Its 32-byte slot ends at 1279, directly before the grid table at
        ' 1280.
        Const add2T8 As Integer = 1248
        Try
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown8_A.Value * 10, add2T8 + 0)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown8_B.Value * 10, add2T8 + 2)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown8_C.Value * 10, add2T8 + 4)
            MDIParent1.Set_U16To2Byte_L_H(NumericUpDown8_D.Value * 10, add2T8 + 6)
            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式8_1, add2T8 + 8, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式8_1, add2T8 + 9, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音8_1, add2T8 + 10, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式8_2, add2T8 + 11, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式8_2, add2T8 + 12, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音8_2, add2T8 + 13, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式8_3, add2T8 + 14, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式8_3, add2T8 + 15, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音8_3, add2T8 + 16, AllBit, 0)

            MDIParent1.GetControl_U8_Data(ComboBox两音的组合方式8_4, add2T8 + 17, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox解开两音后的响应方式8_4, add2T8 + 18, AllBit, 0)
            MDIParent1.GetControl_U8_Data(ComboBox提示音8_4, add2T8 + 19, AllBit, 0)
        Catch ex As Exception

        End Try

        ' The table takes 32 rows × 16 bytes = 512 bytes, from 1280 to 1791, ending just before
        ' the general options at 1792. Row i starts at 1280 + 16·i. For example, row 3 starts at
        ' 1328 and its alias begins at 1336.
        Const add2TDataGridView = 1280
        ' DataGridView1 must hold at least 32 rows. Item on a missing row throws, and the row test
        ' below sits outside any Try.
        For i = 0 To 31

            ' Whether a row is stored depends only on its first-tone frequency cell. A blank cell,
            ' or one never set (Nothing compares equal to "" here), sends the whole row to the
            ' zeroing branch, whatever the other cells hold.
            If DataGridView1.Item("Column第一个音频率", i).Value <> "" Then
                Try
                    ' Cell values are converted late-bound and scaled by 10: a cell of "1000.5" is
                    ' stored as 10005. Text that does not convert throws and is caught below. Any
                    ' bytes of this row written before the throw stay, and the later ones keep
                    ' their old contents.
                    MDIParent1.Set_U16To2Byte_L_H(DataGridView1.Item("Column第一个音频率", i).Value * 10, add2TDataGridView + 0 + (i * 16))
                    MDIParent1.Set_U16To2Byte_L_H(DataGridView1.Item("Column第二个音频率", i).Value * 10, add2TDataGridView + 2 + (i * 16))
                    ' Each tone duration is stored as its position in the column's item list plus
                    ' 5: the first item gives 5 and the third gives 7. A value not in the list
                    ' gives IndexOf −1, which is stored as 4.
                    EEPROM_Byte(add2TDataGridView + 4 + (i * 16)) = (Me.Column第一个音持续时间.Items.IndexOf(DataGridView1.Item("Column第一个音持续时间", i).Value) + 5)
                    EEPROM_Byte(add2TDataGridView + 5 + (i * 16)) = (Me.Column第二个音持续时间.Items.IndexOf(DataGridView1.Item("Column第二个音持续时间", i).Value) + 5)
                    ' The gap is stored as the bare list index, with no offset; a blank gap as 0.
                    EEPROM_Byte(add2TDataGridView + 6 + (i * 16)) = Math.Max(Me.Column音频间隔时间.Items.IndexOf(DataGridView1.Item("Column音频间隔时间", i).Value), 0)
                    ' The long-tone duration maps list index 0 to 0 and index n ≥ 1 to n + 4. So
                    ' index 1 is stored as 5 and index 2 as 6, and 1 to 4 are never produced from
                    ' a listed item. A value not in the list takes the Else path: −1 − 1 + 5 = 3.
                    If (Me.Column长音持续时间.Items.IndexOf(DataGridView1.Item("Column长音持续时间", i).Value)) = 0 Then
                        EEPROM_Byte(add2TDataGridView + 7 + (i * 16)) = (Me.Column长音持续时间.Items.IndexOf(DataGridView1.Item("Column长音持续时间", i).Value))

                    Else
                        EEPROM_Byte(add2TDataGridView + 7 + (i * 16)) = (Me.Column长音持续时间.Items.IndexOf(DataGridView1.Item("Column长音持续时间", i).Value) - 1 + 5)
                    End If

                    ' The alias takes bytes +8 to +15. PadRight(8) makes the string at least eight
                    ' characters long, so GetBytes always has eight to read. Longer names are cut
                    ' to eight, and characters outside ASCII are written as '?'. A blank alias cell
                    ' is written as eight spaces.
                    System.Text.Encoding.ASCII.GetBytes((DataGridView1.Item("Column别名", i).Value & "").PadRight(8), 0, 8, EEPROM_Byte, add2TDataGridView + 8 + (i * 16))

                Catch ex As Exception
                End Try
            Else
                ' An unused row is cleared to all zero bytes, the alias included. An empty row
                ' therefore reads as zeros, unlike a used row with a blank alias, which gets eight
                ' spaces.
                EEPROM_Byte(add2TDataGridView + 0 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 1 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 2 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 3 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 4 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 5 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 6 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 7 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 8 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 9 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 10 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 11 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 12 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 13 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 14 + (i * 16)) = &H0
                EEPROM_Byte(add2TDataGridView + 15 + (i * 16)) = &H0


            End If
        Next

        ' The general options begin at 1792, right after the last table row.
        Const add2TOther As Integer = 1792
        ' Auto-reset time goes to +0 and pre-carrier time to +4. Bytes +1 to +3 and +5 are not
        ' written by this method.
        MDIParent1.GetControl_U8_Data(ComboBox自动复位时间, add2TOther + 0, AllBit, 0)
        MDIParent1.GetControl_U8_Data(ComboBox预载波时间, add2TOther + 4, AllBit, 0)
        ' All three check boxes target byte 1798 (+6), each with its own mask, Bit3, Bit2 and
        ' Bit1.
        MDIParent1.GetControl_U8_Data(CheckBox侧音, add2TOther + 6, Bit3, 0)
        MDIParent1.GetControl_U8_Data(CheckBox短哔音, add2TOther + 6, Bit2, 0)
        MDIParent1.GetControl_U8_Data(CheckBox空闲自动应答, add2TOther + 6, Bit1, 0)

    End Sub

End Class
