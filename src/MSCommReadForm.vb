''' <summary>
''' Progress dialog for a read: the read button asks MDIParent1 to start with the read address list,
''' and a timer then copies shared progress counters into the bar and label until the stop flag is
''' raised, when the cancel logic closes the form.
''' </summary>
Public Class MSCommReadForm

    Private Sub MSCommReadForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button读频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button读频.Click
        If MDIParent1.MSComm_StartInit("Read", R_EEPROM_Add_Length_List) = True Then
            Timer1.Enabled = True
            Button读频.Enabled = False
            ProgressBar1.Value = 0
            Label1.Text = "%"
        Else
            Me.Close()
        End If
    End Sub

    Private Sub Button取消_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button取消.Click
        MDIParent1.MSComm_Stop()
        Timer1.Enabled = False
        Button读频.Enabled = True
        ProgressBar1.Value = 0
        Label1.Text = "%"
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim Percent As UInteger
        ' The Long multiply keeps Index*100 from overflowing before the integer division; index 37
        ' of 150 gives 3700 \ 150 = 24 percent.
        Percent = CUInt((Rw_EEPROM_Add_Length_ListIndex * 100L) \ Rw_EEPROM_Add_Length_ListSum)
        If Percent > 100 Then Percent = 100
        ProgressBar1.Value = CInt(Percent)
        Label1.Text = Percent & "%"


        ' Reusing the cancel handler stops the port work, resets the controls and closes the form.
        If F_MSCommStop = True Then
            Timer1.Enabled = False
            Button取消_Click(sender, e)
        End If

    End Sub
End Class
