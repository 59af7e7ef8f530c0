''' <summary>
''' Shows an about dialog whose two labels are filled on load, from TypeName and from the
''' application's assembly version; OK closes it.
''' </summary>
Public Class AboutForm

    Private Sub AboutForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label机型.Text = TypeName
        Label版本.Text = My.Application.Info.Version.ToString
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
