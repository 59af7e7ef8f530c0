''' <summary>
''' Edits the read and write passwords kept at &amp;H40 and &amp;H50 in EEPROM_Byte: the fields are
''' filled from the buffer on load, and OK stores them back before handing "Write_Password" to
''' MDIParent1.MSComm_StartInit.
''' </summary>
Public Class PasswordForm

    ''' <summary>
    ''' 16 ASCII bytes padded with spaces, as InputPasswordForm sends them; 16 × &amp;HFF means no password.
    ''' </summary>
    Function GetPassword(ByVal address As Integer) As String
        ' Only the first byte is tested, so &HFF there alone yields an empty password.
        If EEPROM_Byte(address) = &HFF Then Return ""
        Return RTrim(Encoding.ASCII.GetString(EEPROM_Byte, address, 16))
    End Function

    Private Sub PasswordForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox读密码.Text = GetPassword(&H40)
        TextBox写密码.Text = GetPassword(&H50)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' PadRight plus a count of 16 keeps at most the first 16 characters, and an empty box
        ' stores 16 spaces rather than &HFF.
        Encoding.ASCII.GetBytes(TextBox读密码.Text.PadRight(16), 0, 16, EEPROM_Byte, &H40)
        Encoding.ASCII.GetBytes(TextBox写密码.Text.PadRight(16), 0, 16, EEPROM_Byte, &H50)
        Me.Close()
        MDIParent1.MSComm_StartInit("Write_Password", WPassword_EEPROM_Add_Length_List)
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
