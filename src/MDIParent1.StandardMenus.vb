' Handles the parent window's standard menu and toolbar commands: loading a default or user-chosen
' data file into the shared EEPROM_Byte image, saving that image, toggling the bars, and arranging
' or closing child windows. A data file holds 32768 lines, one hex byte per line. Each line is
' read in order into a temporary array, and that array is copied over EEPROM_Byte only after every
' line has converted. After a load, AllForm_LoadData and then FormTreeViewHide are called. A save
' calls AllForm_SaveData first, so the image is written as it stands after that call.
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewToolStripButton.Click, NewToolStripMenuItem.Click, NewWindowToolStripMenuItem.Click
        '将程序目录下default_data.hpg中的默认数据恢复到EEPROM数组中

        Try
            ' &H7FFF is the upper bound, so the buffer holds 32768 bytes, one per file line.
            Dim Data(&H7FFF) As Byte
            ' This opens default_data.zalridor in the program folder, which has the same
            ' one-hex-byte-per-line format as saved data files.
            Using dat_file As System.IO.StreamReader = System.IO.File.OpenText(Application.StartupPath + "\default_data.zalridor")
                For i As Integer = 0 To &H7FFF
                    ' Each line gets an "&h" prefix, so "3F" becomes 63. A value over FF such as
                    ' "1FF" overflows Byte, and a missing line at end of file leaves just "&h";
                    ' both throw into the Catch.
                    Data(i) = CByte("&h" & dat_file.ReadLine())
                Next
            End Using
            ' Runs only after every byte has been read. On any exception the Catch skips this and
            ' the tree-view step, and the image keeps its bytes.
            Data.CopyTo(EEPROM_Byte, 0)
            ' Called only after the copy, so it sees the new image; FormTreeViewHide runs after
            ' it.
            AllForm_LoadData(sender, e)
            FormTreeViewHide()
        Catch ex As Exception
            ChannelMsg.Msgbox_Msg("文件读取失败!", "File read failed!")
        End Try
        ' This sits outside the Try, so Rw_PasswordStr is cleared whether or not the defaults
        ' loaded.
        Rw_PasswordStr = ""


    End Sub

    ''' <summary>
    ''' Unlike the default load, this handler leaves Rw_PasswordStr unchanged.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "数据文件(*.zalridor)|*.zalridor"
        If OpenFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FileName As String = OpenFileDialog.FileName
            Dim Data(&H7FFF) As Byte
            ' Same format and count as the default load. A short or malformed file is reported
            ' and leaves the image as it was.
            Try
                Using DatFile As New IO.StreamReader(FileName)
                    For i As Integer = 0 To &H7FFF
                        Data(i) = CByte("&h" & DatFile.ReadLine())
                    Next
                End Using
            Catch ex As Exception
                ChannelMsg.Msgbox_Msg("文件读取失败!", "File read failed!")
                ' Leaving here skips the copy and both calls below, so a partial read never
                ' reaches EEPROM_Byte.
                Exit Sub
            End Try
            Data.CopyTo(EEPROM_Byte, 0)
            AllForm_LoadData(sender, e)
            FormTreeViewHide()
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "数据文件(*.zalridor)|*.zalridor"
        If SaveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Dim FileName As String = SaveFileDialog.FileName
            ' Called before the loop, so whatever it stores into EEPROM_Byte is what gets written.
            AllForm_SaveData(sender, e)
            Dim DatFile As New System.IO.StreamWriter(FileName)
            For i As Integer = 0 To &H7FFF
                ' With a length of 1, BitConverter.ToString gives two upper-case hex digits, for
                ' example 10 becomes "0A". The load loops read that form back with the "&h"
                ' prefix.
                DatFile.WriteLine(BitConverter.ToString(EEPROM_Byte, i, 1))
            Next
            DatFile.Close()
        End If

    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click

    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click

    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click

    End Sub

    Private Sub ToolBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolBarToolStripMenuItem.Click
        ' Visibility follows the item's Checked state at the moment of the click.
        ToolStrip.Visible = ToolBarToolStripMenuItem.Checked
    End Sub

    Private Sub StatusBarToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusBarToolStripMenuItem.Click
        StatusStrip.Visible = StatusBarToolStripMenuItem.Checked
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileVerticleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' Close all child forms of the parent.
        Dim ChildForm As Form
        ' MdiChildren returns an array copy, so closing forms inside the loop does not disturb the
        ' iteration.
        For Each ChildForm In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

End Class
