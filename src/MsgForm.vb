' Edits a 128-byte ASCII text block at offset &H1480 of the shared EEPROM_Byte buffer: Load reads
' it into the text box, Deactivate writes it back, and the parent's menu check mark shows the form
' is open.
Imports System.Text

Public Class MsgForm
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()

    End Sub
    Public Sub MsgForm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Deactivate
        Dim StartAdd As Integer
        StartAdd = &H1480
        ' Padding and taking exactly 128 characters overwrites the whole block: "AB" becomes AB
        ' plus 126 spaces, and longer text is cut at 128.
        Encoding.ASCII.GetBytes(TextBox嵌入信息.Text.PadRight(128), 0, 128, EEPROM_Byte, StartAdd + &H0)
    End Sub

    Private Sub MsgForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        MDIParent1.嵌入信息IToolStripMenuItem.Checked = False
    End Sub

    Public Sub MsgForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MDIParent1.嵌入信息IToolStripMenuItem.Checked = True
        Dim StartAdd As Integer
        StartAdd = &H1480
        ' RTrim removes the space padding that Deactivate adds.
        TextBox嵌入信息.Text = RTrim(Encoding.ASCII.GetString(EEPROM_Byte, StartAdd + &H0, &H80))
    End Sub
End Class
