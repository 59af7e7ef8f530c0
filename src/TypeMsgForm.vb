''' <summary>
''' Form that closes itself on a button click and selects the first combo-box entry when it loads.
''' </summary>
Public Class TypeMsgForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub TypeMsgForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Index 0 requires ComboBox机型 to hold at least one item; otherwise this assignment throws.
        ComboBox机型.SelectedIndex = 0
    End Sub
End Class
