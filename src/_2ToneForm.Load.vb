' Fills the two-tone settings form when it loads, copying values from a shared byte image into its
' controls. It ticks the parent window's menu item and sizes the custom-entry grid to 32 rows. It
' gives the grid's corner header its text and loads the item lists of the 32 beep combo boxes. It
' then reads, in order, eight fixed two-tone groups (blocks 0x20 bytes apart from 0x400 to 0x4E0),
' 32 custom entries of 16 bytes each from 0x500, and a few general settings at 0x700. Only reading
' happens here; nothing is written back to the byte image.
Partial Public Class _2ToneForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs through the Handles clause on the form's Load event, so it fills the controls before
    ''' the form is first shown. Only the four 16-bit reads per group sit in Try blocks, so an
    ''' exception from any other call here leaves this handler.
    ''' </summary>
    Public Sub _2ToneForm_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Ticks this form's menu item on the parent window; nothing in this routine clears it
        ' again.
        MDIParent1.两音TToolStripMenuItem.Checked = True
        ' The 32 rows match the loop below that runs Entry from 0 to 31. That loop addresses cells
        ' by row index, so it needs every one of these rows to exist.
        DataGridView1.RowCount = 32
        ' The match is an exact comparison with "zh-CN"; any other value, including an empty one,
        ' gets the English header.
        If Language = "zh-CN" Then
            Me.DataGridView1.TopLeftHeaderCell.Value = "序号"
        Else
            Me.DataGridView1.TopLeftHeaderCell.Value = "NO."
        End If
#Region "填充信息"
        ' Eight groups with four slots each give these 32 calls. They run before the region reads
        ' below select a value in these same boxes.
        SetControl_BeepItems(ComboBox提示音1_1)
        SetControl_BeepItems(ComboBox提示音1_2)
        SetControl_BeepItems(ComboBox提示音1_3)
        SetControl_BeepItems(ComboBox提示音1_4)
        SetControl_BeepItems(ComboBox提示音2_1)
        SetControl_BeepItems(ComboBox提示音2_2)
        SetControl_BeepItems(ComboBox提示音2_3)
        SetControl_BeepItems(ComboBox提示音2_4)
        SetControl_BeepItems(ComboBox提示音3_1)
        SetControl_BeepItems(ComboBox提示音3_2)
        SetControl_BeepItems(ComboBox提示音3_3)
        SetControl_BeepItems(ComboBox提示音3_4)
        SetControl_BeepItems(ComboBox提示音4_1)
        SetControl_BeepItems(ComboBox提示音4_2)
        SetControl_BeepItems(ComboBox提示音4_3)
        SetControl_BeepItems(ComboBox提示音4_4)
        SetControl_BeepItems(ComboBox提示音5_1)
        SetControl_BeepItems(ComboBox提示音5_2)
        SetControl_BeepItems(ComboBox提示音5_3)
        SetControl_BeepItems(ComboBox提示音5_4)
        SetControl_BeepItems(ComboBox提示音6_1)
        SetControl_BeepItems(ComboBox提示音6_2)
        SetControl_BeepItems(ComboBox提示音6_3)
        SetControl_BeepItems(ComboBox提示音6_4)
        SetControl_BeepItems(ComboBox提示音7_1)
        SetControl_BeepItems(ComboBox提示音7_2)
        SetControl_BeepItems(ComboBox提示音7_3)
        SetControl_BeepItems(ComboBox提示音7_4)
        SetControl_BeepItems(ComboBox提示音8_1)
        SetControl_BeepItems(ComboBox提示音8_2)
        SetControl_BeepItems(ComboBox提示音8_3)
        SetControl_BeepItems(ComboBox提示音8_4)
#End Region
#Region "两音1"
        ' Group 1 block: bytes 0-7 hold four 16-bit values for A to D at offsets 0, 2, 4 and 6.
        ' Bytes 8-19 hold four slots of three bytes each. Blocks sit 0x20 bytes apart, so bytes
        ' 20-31 of each block are not read here.
        Dim address As Integer = &H400
        Try
            ' The stored number is in tenths, so raw 3217 shows as 321.7. If the read throws, or
            ' the result lies outside the control's Minimum/Maximum (NumericUpDown raises
            ' ArgumentOutOfRangeException then), the Catch puts in a fixed default.
            NumericUpDown1_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            ' Each field has its own Try, so one bad value falls back alone and the other three
            ' still show their stored numbers.
            NumericUpDown1_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            ' B sits at offset 2, right after A's two bytes; its fallback is separate from A's.
            NumericUpDown1_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown1_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            ' C at offset 4; same tenths scaling and per-field fallback.
            NumericUpDown1_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown1_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            ' D at offset 6 ends the 8 bytes of 16-bit values; the slot bytes start right after it
            ' at offset 8.
            NumericUpDown1_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown1_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        ' Slot n (1 to 4) starts at offset 8 + 3×(n-1). For example, slot 3 gives 8 + 6 = 14,
        ' which covers bytes 14, 15 and 16. AllBit is passed so the whole byte is used, unlike the
        ' single-bit reads at 0x700.
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式1_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式1_1, address + 9, AllBit, 0)
        ' The beep box of each slot goes through Judge_SetControl_U8_Data, while the other two
        ' boxes of the slot use SetControl_U8_Data.
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音1_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式1_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式1_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音1_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式1_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式1_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音1_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式1_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式1_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音1_4, address + 19, AllBit, 0)
#End Region
#Region "两音2"
        ' Group 2 uses the same layout, moved up by 0x20: 0x400 + 1×0x20 = 0x420.
        address = &H420
        Try
            NumericUpDown2_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            NumericUpDown2_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            NumericUpDown2_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown2_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            NumericUpDown2_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown2_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            NumericUpDown2_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown2_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式2_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式2_1, address + 9, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音2_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式2_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式2_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音2_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式2_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式2_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音2_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式2_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式2_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音2_4, address + 19, AllBit, 0)
#End Region
#Region "两音3"
        ' Group 3 block: 0x400 + 2×0x20 = 0x440, so A is read at 0x440 and the slot-4 beep at
        ' 0x453.
        address = &H440
        Try
            NumericUpDown3_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            NumericUpDown3_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            NumericUpDown3_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown3_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            NumericUpDown3_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown3_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            NumericUpDown3_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown3_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式3_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式3_1, address + 9, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音3_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式3_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式3_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音3_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式3_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式3_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音3_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式3_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式3_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音3_4, address + 19, AllBit, 0)
#End Region
#Region "两音4"
        ' Group 4 block: 0x400 + 3×0x20 = 0x460.
        address = &H460
        Try
            NumericUpDown4_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            NumericUpDown4_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            NumericUpDown4_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown4_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            NumericUpDown4_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown4_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            NumericUpDown4_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown4_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式4_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式4_1, address + 9, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音4_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式4_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式4_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音4_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式4_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式4_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音4_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式4_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式4_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音4_4, address + 19, AllBit, 0)
#End Region
#Region "两音5"
        ' Group 5 block: 0x400 + 4×0x20 = 0x480.
        address = &H480
        Try
            NumericUpDown5_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            NumericUpDown5_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            NumericUpDown5_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown5_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            NumericUpDown5_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown5_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            NumericUpDown5_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown5_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式5_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式5_1, address + 9, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音5_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式5_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式5_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音5_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式5_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式5_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音5_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式5_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式5_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音5_4, address + 19, AllBit, 0)
#End Region
#Region "两音6"
        ' Group 6 block: 0x400 + 5×0x20 = 0x4A0.
        address = &H4A0
        Try
            NumericUpDown6_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            NumericUpDown6_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            NumericUpDown6_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown6_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            NumericUpDown6_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown6_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            NumericUpDown6_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown6_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式6_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式6_1, address + 9, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音6_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式6_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式6_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音6_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式6_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式6_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音6_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式6_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式6_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音6_4, address + 19, AllBit, 0)
#End Region
#Region "两音7"
        ' Group 7 block: 0x400 + 6×0x20 = 0x4C0.
        address = &H4C0
        Try
            NumericUpDown7_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            NumericUpDown7_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            NumericUpDown7_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown7_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            NumericUpDown7_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown7_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            NumericUpDown7_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown7_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式7_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式7_1, address + 9, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音7_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式7_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式7_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音7_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式7_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式7_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音7_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式7_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式7_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音7_4, address + 19, AllBit, 0)
#End Region
#Region "两音8"
        ' Group 8 block: 0x400 + 7×0x20 = 0x4E0, which ends at 0x4FF, right where the custom
        ' entries start.
        address = &H4E0
        Try
            NumericUpDown8_A.Value = MDIParent1.Get_2ByteToU16_L_H(address + 0) / 10
        Catch ex As Exception
            NumericUpDown8_A.Value = System.Convert.ToDecimal(321.7)
        End Try
        Try
            NumericUpDown8_B.Value = MDIParent1.Get_2ByteToU16_L_H(address + 2) / 10
        Catch ex As Exception
            NumericUpDown8_B.Value = System.Convert.ToDecimal(928.1)
        End Try
        Try
            NumericUpDown8_C.Value = MDIParent1.Get_2ByteToU16_L_H(address + 4) / 10
        Catch ex As Exception
            NumericUpDown8_C.Value = System.Convert.ToDecimal(626.5)
        End Try
        Try
            NumericUpDown8_D.Value = MDIParent1.Get_2ByteToU16_L_H(address + 6) / 10
        Catch ex As Exception
            NumericUpDown8_D.Value = System.Convert.ToDecimal(2043.8)
        End Try
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式8_1, address + 8, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式8_1, address + 9, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音8_1, address + 10, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式8_2, address + 11, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式8_2, address + 12, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音8_2, address + 13, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式8_3, address + 14, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式8_3, address + 15, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音8_3, address + 16, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox两音的组合方式8_4, address + 17, AllBit, 0)
        MDIParent1.SetControl_U8_Data(ComboBox解开两音后的响应方式8_4, address + 18, AllBit, 0)
        MDIParent1.Judge_SetControl_U8_Data(ComboBox提示音8_4, address + 19, AllBit, 0)

#End Region
#Region "32组自定义两音"
        ' Each custom entry takes 16 bytes: first tone at 0-1, second tone at 2-3, first and
        ' second durations at 4 and 5, gap at 6, long tone at 7, and an 8-byte ASCII name at 8-15.
        ' Entry 31 starts at 0x500 + 31×16 = 0x5F0 and ends at 0x5FF.
        Dim Entry As Integer
        address = &H500
        For Entry = 0 To 31 Step 1
            ' Only the first tone decides whether a row is filled: raw 2885 to 32000 inclusive,
            ' which shows as 288.5 to 3200.0. VB's And does not short-circuit, so both reads
            ' always run. The second tone has no range check of its own.
            If (32000 >= MDIParent1.Get_2ByteToU16_L_H(address + 0 + Entry * 16) And MDIParent1.Get_2ByteToU16_L_H(address + 0 + Entry * 16) >= 2885) Then
                ' "#000.0" forces at least three integer digits and one decimal. Raw 2885 becomes
                ' "288.5" and raw 32000 becomes "3200.0". The cell holds the formatted string, not
                ' a number.
                Me.DataGridView1.Item("Column第一个音频率", Entry).Value = String.Format("{0:#000.0}", MDIParent1.Get_2ByteToU16_L_H(address + 0 + Entry * 16) / 10)
                ' With no range check here, a small raw value is padded; for example raw 500
                ' becomes "050.0".
                Me.DataGridView1.Item("Column第二个音频率", Entry).Value = String.Format("{0:#000.0}", MDIParent1.Get_2ByteToU16_L_H(address + 2 + Entry * 16) / 10)
                ' Duration bytes are stored 5 above the list index, so byte 5 selects Items(0) and
                ' byte 8 selects Items(3); a byte below 5 also selects Items(0).
                Me.DataGridView1.Item("Column第一个音持续时间", Entry).Value = Me.Column第一个音持续时间.Items(Math.Max(EEPROM_Byte(address + 4 + Entry * 16) - 5, 0))
                ' Uses the same minus-5 mapping as the first duration, on the entry's byte 5.
                Me.DataGridView1.Item("Column第二个音持续时间", Entry).Value = Me.Column第二个音持续时间.Items(Math.Max(EEPROM_Byte(address + 5 + Entry * 16) - 5, 0))
                ' The gap byte is used directly as the list index, with no offset or clamp, unlike
                ' the two duration bytes above.
                Me.DataGridView1.Item("Column音频间隔时间", Entry).Value = Me.Column音频间隔时间.Items(EEPROM_Byte(address + 6 + Entry * 16))
                ' A long-tone byte below 5 falls back to the first item (OFF); byte 5 and up is
                ' stored as list index plus 4, so byte - 4 gives the item saved.
                If EEPROM_Byte(address + 7 + Entry * 16) < 5 Then
                    Me.DataGridView1.Item("Column长音持续时间", Entry).Value = Me.Column长音持续时间.Items(0)
                Else
                    Me.DataGridView1.Item("Column长音持续时间", Entry).Value = Me.Column长音持续时间.Items(EEPROM_Byte(address + 7 + Entry * 16) - 4)
                End If
                ' Reads bytes 8-15 of the entry as ASCII, so any byte above 0x7F decodes as "?".
                ' RTrim removes trailing spaces only, so other padding bytes stay in the text.
                Me.DataGridView1.Item("Column别名", Entry).Value = RTrim(System.Text.Encoding.ASCII.GetString(EEPROM_Byte, address + 8 + Entry * 16, 8))
            Else
                ' A row whose first tone is out of range is handed by index to Clr_2ToneEnMsg
                ' instead of being filled from its bytes.
                Clr_2ToneEnMsg(Entry)
            End If
        Next
#End Region
#Region "两音设置"
        ' General settings: byte 0 and byte 4 feed the two combo boxes, and byte 6 carries three
        ' check-box flags. Bytes 1-3 and 5 are not read here.
        address = &H700
        MDIParent1.SetControl_U8_Data(Me.ComboBox自动复位时间, address + 0, AllBit, 0)
        MDIParent1.SetControl_U8_Data(Me.ComboBox预载波时间, address + 4, AllBit, 0)
        ' The three check boxes share byte 6. Each call passes its own bit selector (Bit3, Bit2,
        ' Bit1), so each box reflects one bit independently of the others.
        MDIParent1.SetControl_U8_Data(Me.CheckBox侧音, address + 6, Bit3, 0)
        MDIParent1.SetControl_U8_Data(Me.CheckBox短哔音, address + 6, Bit2, 0)
        MDIParent1.SetControl_U8_Data(Me.CheckBox空闲自动应答, address + 6, Bit1, 0)
#End Region
    End Sub


End Class
