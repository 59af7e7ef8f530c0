<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RadioInfoForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RadioInfoForm))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBoxRxBand_7 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTxBand_7 = New System.Windows.Forms.CheckBox
        Me.CheckBoxRxBand_6 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTxBand_6 = New System.Windows.Forms.CheckBox
        Me.CheckBoxRxBand_5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTxBand_5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxRxBand_4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTxBand_4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxRxBand_3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTxBand_3 = New System.Windows.Forms.CheckBox
        Me.CheckBoxRxBand_2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTxBand_2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxRxBand_1 = New System.Windows.Forms.CheckBox
        Me.CheckBoxTxBand_1 = New System.Windows.Forms.CheckBox
        Me.TextBox最后编程时间 = New System.Windows.Forms.TextBox
        Me.TextBoxRxBand_7 = New System.Windows.Forms.TextBox
        Me.TextBoxTxBand_7 = New System.Windows.Forms.TextBox
        Me.TextBoxRxBand_6 = New System.Windows.Forms.TextBox
        Me.TextBoxTxBand_6 = New System.Windows.Forms.TextBox
        Me.TextBoxRxBand_5 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBoxTxBand_5 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBoxRxBand_4 = New System.Windows.Forms.TextBox
        Me.TextBoxTxBand_4 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBoxRxBand_3 = New System.Windows.Forms.TextBox
        Me.TextBoxTxBand_3 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBoxRxBand_2 = New System.Windows.Forms.TextBox
        Me.TextBoxTxBand_2 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBoxRxBand_1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBoxTxBand_1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox机型信息 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox序列号 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CheckBoxRxBand_7)
        Me.Panel1.Controls.Add(Me.CheckBoxTxBand_7)
        Me.Panel1.Controls.Add(Me.CheckBoxRxBand_6)
        Me.Panel1.Controls.Add(Me.CheckBoxTxBand_6)
        Me.Panel1.Controls.Add(Me.CheckBoxRxBand_5)
        Me.Panel1.Controls.Add(Me.CheckBoxTxBand_5)
        Me.Panel1.Controls.Add(Me.CheckBoxRxBand_4)
        Me.Panel1.Controls.Add(Me.CheckBoxTxBand_4)
        Me.Panel1.Controls.Add(Me.CheckBoxRxBand_3)
        Me.Panel1.Controls.Add(Me.CheckBoxTxBand_3)
        Me.Panel1.Controls.Add(Me.CheckBoxRxBand_2)
        Me.Panel1.Controls.Add(Me.CheckBoxTxBand_2)
        Me.Panel1.Controls.Add(Me.CheckBoxRxBand_1)
        Me.Panel1.Controls.Add(Me.CheckBoxTxBand_1)
        Me.Panel1.Controls.Add(Me.TextBox最后编程时间)
        Me.Panel1.Controls.Add(Me.TextBoxRxBand_7)
        Me.Panel1.Controls.Add(Me.TextBoxTxBand_7)
        Me.Panel1.Controls.Add(Me.TextBoxRxBand_6)
        Me.Panel1.Controls.Add(Me.TextBoxTxBand_6)
        Me.Panel1.Controls.Add(Me.TextBoxRxBand_5)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.TextBoxTxBand_5)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TextBoxRxBand_4)
        Me.Panel1.Controls.Add(Me.TextBoxTxBand_4)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TextBoxRxBand_3)
        Me.Panel1.Controls.Add(Me.TextBoxTxBand_3)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TextBoxRxBand_2)
        Me.Panel1.Controls.Add(Me.TextBoxTxBand_2)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TextBoxRxBand_1)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.TextBoxTxBand_1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.TextBox机型信息)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.TextBox序列号)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Name = "Panel1"
        '
        'CheckBoxRxBand_7
        '
        resources.ApplyResources(Me.CheckBoxRxBand_7, "CheckBoxRxBand_7")
        Me.CheckBoxRxBand_7.Name = "CheckBoxRxBand_7"
        Me.CheckBoxRxBand_7.UseVisualStyleBackColor = True
        '
        'CheckBoxTxBand_7
        '
        resources.ApplyResources(Me.CheckBoxTxBand_7, "CheckBoxTxBand_7")
        Me.CheckBoxTxBand_7.Name = "CheckBoxTxBand_7"
        Me.CheckBoxTxBand_7.UseVisualStyleBackColor = True
        '
        'CheckBoxRxBand_6
        '
        resources.ApplyResources(Me.CheckBoxRxBand_6, "CheckBoxRxBand_6")
        Me.CheckBoxRxBand_6.Name = "CheckBoxRxBand_6"
        Me.CheckBoxRxBand_6.UseVisualStyleBackColor = True
        '
        'CheckBoxTxBand_6
        '
        resources.ApplyResources(Me.CheckBoxTxBand_6, "CheckBoxTxBand_6")
        Me.CheckBoxTxBand_6.Name = "CheckBoxTxBand_6"
        Me.CheckBoxTxBand_6.UseVisualStyleBackColor = True
        '
        'CheckBoxRxBand_5
        '
        resources.ApplyResources(Me.CheckBoxRxBand_5, "CheckBoxRxBand_5")
        Me.CheckBoxRxBand_5.Name = "CheckBoxRxBand_5"
        Me.CheckBoxRxBand_5.UseVisualStyleBackColor = True
        '
        'CheckBoxTxBand_5
        '
        resources.ApplyResources(Me.CheckBoxTxBand_5, "CheckBoxTxBand_5")
        Me.CheckBoxTxBand_5.Name = "CheckBoxTxBand_5"
        Me.CheckBoxTxBand_5.UseVisualStyleBackColor = True
        '
        'CheckBoxRxBand_4
        '
        resources.ApplyResources(Me.CheckBoxRxBand_4, "CheckBoxRxBand_4")
        Me.CheckBoxRxBand_4.Name = "CheckBoxRxBand_4"
        Me.CheckBoxRxBand_4.UseVisualStyleBackColor = True
        '
        'CheckBoxTxBand_4
        '
        resources.ApplyResources(Me.CheckBoxTxBand_4, "CheckBoxTxBand_4")
        Me.CheckBoxTxBand_4.Name = "CheckBoxTxBand_4"
        Me.CheckBoxTxBand_4.UseVisualStyleBackColor = True
        '
        'CheckBoxRxBand_3
        '
        resources.ApplyResources(Me.CheckBoxRxBand_3, "CheckBoxRxBand_3")
        Me.CheckBoxRxBand_3.Name = "CheckBoxRxBand_3"
        Me.CheckBoxRxBand_3.UseVisualStyleBackColor = True
        '
        'CheckBoxTxBand_3
        '
        resources.ApplyResources(Me.CheckBoxTxBand_3, "CheckBoxTxBand_3")
        Me.CheckBoxTxBand_3.Name = "CheckBoxTxBand_3"
        Me.CheckBoxTxBand_3.UseVisualStyleBackColor = True
        '
        'CheckBoxRxBand_2
        '
        resources.ApplyResources(Me.CheckBoxRxBand_2, "CheckBoxRxBand_2")
        Me.CheckBoxRxBand_2.Name = "CheckBoxRxBand_2"
        Me.CheckBoxRxBand_2.UseVisualStyleBackColor = True
        '
        'CheckBoxTxBand_2
        '
        resources.ApplyResources(Me.CheckBoxTxBand_2, "CheckBoxTxBand_2")
        Me.CheckBoxTxBand_2.Name = "CheckBoxTxBand_2"
        Me.CheckBoxTxBand_2.UseVisualStyleBackColor = True
        '
        'CheckBoxRxBand_1
        '
        resources.ApplyResources(Me.CheckBoxRxBand_1, "CheckBoxRxBand_1")
        Me.CheckBoxRxBand_1.Name = "CheckBoxRxBand_1"
        Me.CheckBoxRxBand_1.UseVisualStyleBackColor = True
        '
        'CheckBoxTxBand_1
        '
        resources.ApplyResources(Me.CheckBoxTxBand_1, "CheckBoxTxBand_1")
        Me.CheckBoxTxBand_1.Name = "CheckBoxTxBand_1"
        Me.CheckBoxTxBand_1.UseVisualStyleBackColor = True
        '
        'TextBox最后编程时间
        '
        resources.ApplyResources(Me.TextBox最后编程时间, "TextBox最后编程时间")
        Me.TextBox最后编程时间.Name = "TextBox最后编程时间"
        '
        'TextBoxRxBand_7
        '
        resources.ApplyResources(Me.TextBoxRxBand_7, "TextBoxRxBand_7")
        Me.TextBoxRxBand_7.Name = "TextBoxRxBand_7"
        '
        'TextBoxTxBand_7
        '
        resources.ApplyResources(Me.TextBoxTxBand_7, "TextBoxTxBand_7")
        Me.TextBoxTxBand_7.Name = "TextBoxTxBand_7"
        '
        'TextBoxRxBand_6
        '
        resources.ApplyResources(Me.TextBoxRxBand_6, "TextBoxRxBand_6")
        Me.TextBoxRxBand_6.Name = "TextBoxRxBand_6"
        '
        'TextBoxTxBand_6
        '
        resources.ApplyResources(Me.TextBoxTxBand_6, "TextBoxTxBand_6")
        Me.TextBoxTxBand_6.Name = "TextBoxTxBand_6"
        '
        'TextBoxRxBand_5
        '
        resources.ApplyResources(Me.TextBoxRxBand_5, "TextBoxRxBand_5")
        Me.TextBoxRxBand_5.Name = "TextBoxRxBand_5"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'TextBoxTxBand_5
        '
        resources.ApplyResources(Me.TextBoxTxBand_5, "TextBoxTxBand_5")
        Me.TextBoxTxBand_5.Name = "TextBoxTxBand_5"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TextBoxRxBand_4
        '
        resources.ApplyResources(Me.TextBoxRxBand_4, "TextBoxRxBand_4")
        Me.TextBoxRxBand_4.Name = "TextBoxRxBand_4"
        '
        'TextBoxTxBand_4
        '
        resources.ApplyResources(Me.TextBoxTxBand_4, "TextBoxTxBand_4")
        Me.TextBoxTxBand_4.Name = "TextBoxTxBand_4"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TextBoxRxBand_3
        '
        resources.ApplyResources(Me.TextBoxRxBand_3, "TextBoxRxBand_3")
        Me.TextBoxRxBand_3.Name = "TextBoxRxBand_3"
        '
        'TextBoxTxBand_3
        '
        resources.ApplyResources(Me.TextBoxTxBand_3, "TextBoxTxBand_3")
        Me.TextBoxTxBand_3.Name = "TextBoxTxBand_3"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'TextBoxRxBand_2
        '
        resources.ApplyResources(Me.TextBoxRxBand_2, "TextBoxRxBand_2")
        Me.TextBoxRxBand_2.Name = "TextBoxRxBand_2"
        '
        'TextBoxTxBand_2
        '
        resources.ApplyResources(Me.TextBoxTxBand_2, "TextBoxTxBand_2")
        Me.TextBoxTxBand_2.Name = "TextBoxTxBand_2"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TextBoxRxBand_1
        '
        resources.ApplyResources(Me.TextBoxRxBand_1, "TextBoxRxBand_1")
        Me.TextBoxRxBand_1.Name = "TextBoxRxBand_1"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TextBoxTxBand_1
        '
        resources.ApplyResources(Me.TextBoxTxBand_1, "TextBoxTxBand_1")
        Me.TextBoxTxBand_1.Name = "TextBoxTxBand_1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'TextBox机型信息
        '
        resources.ApplyResources(Me.TextBox机型信息, "TextBox机型信息")
        Me.TextBox机型信息.Name = "TextBox机型信息"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox序列号
        '
        resources.ApplyResources(Me.TextBox序列号, "TextBox序列号")
        Me.TextBox序列号.Name = "TextBox序列号"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RadioInfoForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "RadioInfoForm"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxTxBand_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTxBand_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTxBand_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxBand_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox机型信息 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox序列号 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTxBand_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTxBand_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTxBand_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxRxBand_7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTxBand_7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRxBand_6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTxBand_6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRxBand_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTxBand_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRxBand_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTxBand_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRxBand_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTxBand_3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRxBand_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTxBand_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxRxBand_1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTxBand_1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxRxBand_7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRxBand_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRxBand_5 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRxBand_4 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRxBand_3 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRxBand_2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRxBand_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox最后编程时间 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
