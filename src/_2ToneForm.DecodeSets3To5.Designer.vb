Partial Class _2ToneForm
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDecodeSets3To5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_2ToneForm))
        Me.ComboBox两音的组合方式3_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式3_2.Items"), resources.GetString("ComboBox两音的组合方式3_2.Items1"), resources.GetString("ComboBox两音的组合方式3_2.Items2"), resources.GetString("ComboBox两音的组合方式3_2.Items3"), resources.GetString("ComboBox两音的组合方式3_2.Items4"), resources.GetString("ComboBox两音的组合方式3_2.Items5"), resources.GetString("ComboBox两音的组合方式3_2.Items6"), resources.GetString("ComboBox两音的组合方式3_2.Items7"), resources.GetString("ComboBox两音的组合方式3_2.Items8"), resources.GetString("ComboBox两音的组合方式3_2.Items9"), resources.GetString("ComboBox两音的组合方式3_2.Items10"), resources.GetString("ComboBox两音的组合方式3_2.Items11"), resources.GetString("ComboBox两音的组合方式3_2.Items12"), resources.GetString("ComboBox两音的组合方式3_2.Items13"), resources.GetString("ComboBox两音的组合方式3_2.Items14"), resources.GetString("ComboBox两音的组合方式3_2.Items15")})
        Me.ComboBox两音的组合方式3_2.Name = "ComboBox两音的组合方式3_2"
        '
        'Label47
        '
        Me.Label47.AccessibleDescription = Nothing
        Me.Label47.AccessibleName = Nothing
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Font = Nothing
        Me.Label47.Name = "Label47"
        '
        'GroupBox12
        '
        Me.GroupBox12.AccessibleDescription = Nothing
        Me.GroupBox12.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.BackgroundImage = Nothing
        Me.GroupBox12.Controls.Add(Me.ComboBox提示音3_1)
        Me.GroupBox12.Controls.Add(Me.Label48)
        Me.GroupBox12.Controls.Add(Me.ComboBox解开两音后的响应方式3_1)
        Me.GroupBox12.Controls.Add(Me.Label49)
        Me.GroupBox12.Controls.Add(Me.ComboBox两音的组合方式3_1)
        Me.GroupBox12.Controls.Add(Me.Label50)
        Me.GroupBox12.Font = Nothing
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'ComboBox提示音3_1
        '
        Me.ComboBox提示音3_1.AccessibleDescription = Nothing
        Me.ComboBox提示音3_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音3_1, "ComboBox提示音3_1")
        Me.ComboBox提示音3_1.BackgroundImage = Nothing
        Me.ComboBox提示音3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音3_1.Font = Nothing
        Me.ComboBox提示音3_1.FormattingEnabled = True
        Me.ComboBox提示音3_1.Name = "ComboBox提示音3_1"
        '
        'Label48
        '
        Me.Label48.AccessibleDescription = Nothing
        Me.Label48.AccessibleName = Nothing
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Font = Nothing
        Me.Label48.Name = "Label48"
        '
        'ComboBox解开两音后的响应方式3_1
        '
        Me.ComboBox解开两音后的响应方式3_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式3_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式3_1, "ComboBox解开两音后的响应方式3_1")
        Me.ComboBox解开两音后的响应方式3_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式3_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式3_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式3_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式3_1.Items"), resources.GetString("ComboBox解开两音后的响应方式3_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式3_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式3_1.Items3")})
        Me.ComboBox解开两音后的响应方式3_1.Name = "ComboBox解开两音后的响应方式3_1"
        '
        'Label49
        '
        Me.Label49.AccessibleDescription = Nothing
        Me.Label49.AccessibleName = Nothing
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Font = Nothing
        Me.Label49.Name = "Label49"
        '
        'ComboBox两音的组合方式3_1
        '
        Me.ComboBox两音的组合方式3_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式3_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式3_1, "ComboBox两音的组合方式3_1")
        Me.ComboBox两音的组合方式3_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式3_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式3_1.Font = Nothing
        Me.ComboBox两音的组合方式3_1.FormattingEnabled = True
        Me.ComboBox两音的组合方式3_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式3_1.Items"), resources.GetString("ComboBox两音的组合方式3_1.Items1"), resources.GetString("ComboBox两音的组合方式3_1.Items2"), resources.GetString("ComboBox两音的组合方式3_1.Items3"), resources.GetString("ComboBox两音的组合方式3_1.Items4"), resources.GetString("ComboBox两音的组合方式3_1.Items5"), resources.GetString("ComboBox两音的组合方式3_1.Items6"), resources.GetString("ComboBox两音的组合方式3_1.Items7"), resources.GetString("ComboBox两音的组合方式3_1.Items8"), resources.GetString("ComboBox两音的组合方式3_1.Items9"), resources.GetString("ComboBox两音的组合方式3_1.Items10"), resources.GetString("ComboBox两音的组合方式3_1.Items11"), resources.GetString("ComboBox两音的组合方式3_1.Items12"), resources.GetString("ComboBox两音的组合方式3_1.Items13"), resources.GetString("ComboBox两音的组合方式3_1.Items14"), resources.GetString("ComboBox两音的组合方式3_1.Items15")})
        Me.ComboBox两音的组合方式3_1.Name = "ComboBox两音的组合方式3_1"
        '
        'Label50
        '
        Me.Label50.AccessibleDescription = Nothing
        Me.Label50.AccessibleName = Nothing
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Font = Nothing
        Me.Label50.Name = "Label50"
        '
        'TabPage6
        '
        Me.TabPage6.AccessibleDescription = Nothing
        Me.TabPage6.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.BackgroundImage = Nothing
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.NumericUpDown4_D)
        Me.TabPage6.Controls.Add(Me.NumericUpDown4_C)
        Me.TabPage6.Controls.Add(Me.NumericUpDown4_B)
        Me.TabPage6.Controls.Add(Me.Label54)
        Me.TabPage6.Controls.Add(Me.NumericUpDown4_A)
        Me.TabPage6.Controls.Add(Me.Label55)
        Me.TabPage6.Controls.Add(Me.Label56)
        Me.TabPage6.Controls.Add(Me.Label57)
        Me.TabPage6.Controls.Add(Me.GroupBox14)
        Me.TabPage6.Controls.Add(Me.GroupBox15)
        Me.TabPage6.Controls.Add(Me.GroupBox16)
        Me.TabPage6.Font = Nothing
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.AccessibleDescription = Nothing
        Me.GroupBox13.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.GroupBox13.BackgroundImage = Nothing
        Me.GroupBox13.Controls.Add(Me.ComboBox提示音4_4)
        Me.GroupBox13.Controls.Add(Me.Label51)
        Me.GroupBox13.Controls.Add(Me.ComboBox解开两音后的响应方式4_4)
        Me.GroupBox13.Controls.Add(Me.Label52)
        Me.GroupBox13.Controls.Add(Me.ComboBox两音的组合方式4_4)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Font = Nothing
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.TabStop = False
        '
        'ComboBox提示音4_4
        '
        Me.ComboBox提示音4_4.AccessibleDescription = Nothing
        Me.ComboBox提示音4_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音4_4, "ComboBox提示音4_4")
        Me.ComboBox提示音4_4.BackgroundImage = Nothing
        Me.ComboBox提示音4_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音4_4.Font = Nothing
        Me.ComboBox提示音4_4.FormattingEnabled = True
        Me.ComboBox提示音4_4.Name = "ComboBox提示音4_4"
        '
        'Label51
        '
        Me.Label51.AccessibleDescription = Nothing
        Me.Label51.AccessibleName = Nothing
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Font = Nothing
        Me.Label51.Name = "Label51"
        '
        'ComboBox解开两音后的响应方式4_4
        '
        Me.ComboBox解开两音后的响应方式4_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式4_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式4_4, "ComboBox解开两音后的响应方式4_4")
        Me.ComboBox解开两音后的响应方式4_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式4_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式4_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式4_4.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式4_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式4_4.Items"), resources.GetString("ComboBox解开两音后的响应方式4_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式4_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式4_4.Items3")})
        Me.ComboBox解开两音后的响应方式4_4.Name = "ComboBox解开两音后的响应方式4_4"
        '
        'Label52
        '
        Me.Label52.AccessibleDescription = Nothing
        Me.Label52.AccessibleName = Nothing
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Font = Nothing
        Me.Label52.Name = "Label52"
        '
        'ComboBox两音的组合方式4_4
        '
        Me.ComboBox两音的组合方式4_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式4_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式4_4, "ComboBox两音的组合方式4_4")
        Me.ComboBox两音的组合方式4_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式4_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式4_4.Font = Nothing
        Me.ComboBox两音的组合方式4_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式4_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式4_4.Items"), resources.GetString("ComboBox两音的组合方式4_4.Items1"), resources.GetString("ComboBox两音的组合方式4_4.Items2"), resources.GetString("ComboBox两音的组合方式4_4.Items3"), resources.GetString("ComboBox两音的组合方式4_4.Items4"), resources.GetString("ComboBox两音的组合方式4_4.Items5"), resources.GetString("ComboBox两音的组合方式4_4.Items6"), resources.GetString("ComboBox两音的组合方式4_4.Items7"), resources.GetString("ComboBox两音的组合方式4_4.Items8"), resources.GetString("ComboBox两音的组合方式4_4.Items9"), resources.GetString("ComboBox两音的组合方式4_4.Items10"), resources.GetString("ComboBox两音的组合方式4_4.Items11"), resources.GetString("ComboBox两音的组合方式4_4.Items12"), resources.GetString("ComboBox两音的组合方式4_4.Items13"), resources.GetString("ComboBox两音的组合方式4_4.Items14"), resources.GetString("ComboBox两音的组合方式4_4.Items15")})
        Me.ComboBox两音的组合方式4_4.Name = "ComboBox两音的组合方式4_4"
        '
        'Label53
        '
        Me.Label53.AccessibleDescription = Nothing
        Me.Label53.AccessibleName = Nothing
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.Font = Nothing
        Me.Label53.Name = "Label53"
        '
        'NumericUpDown4_D
        '
        Me.NumericUpDown4_D.AccessibleDescription = Nothing
        Me.NumericUpDown4_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown4_D, "NumericUpDown4_D")
        Me.NumericUpDown4_D.DecimalPlaces = 1
        Me.NumericUpDown4_D.Font = Nothing
        Me.NumericUpDown4_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown4_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown4_D.Name = "NumericUpDown4_D"
        Me.NumericUpDown4_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown4_C
        '
        Me.NumericUpDown4_C.AccessibleDescription = Nothing
        Me.NumericUpDown4_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown4_C, "NumericUpDown4_C")
        Me.NumericUpDown4_C.DecimalPlaces = 1
        Me.NumericUpDown4_C.Font = Nothing
        Me.NumericUpDown4_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown4_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown4_C.Name = "NumericUpDown4_C"
        Me.NumericUpDown4_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown4_B
        '
        Me.NumericUpDown4_B.AccessibleDescription = Nothing
        Me.NumericUpDown4_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown4_B, "NumericUpDown4_B")
        Me.NumericUpDown4_B.DecimalPlaces = 1
        Me.NumericUpDown4_B.Font = Nothing
        Me.NumericUpDown4_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown4_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown4_B.Name = "NumericUpDown4_B"
        Me.NumericUpDown4_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label54
        '
        Me.Label54.AccessibleDescription = Nothing
        Me.Label54.AccessibleName = Nothing
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.Font = Nothing
        Me.Label54.Name = "Label54"
        '
        'NumericUpDown4_A
        '
        Me.NumericUpDown4_A.AccessibleDescription = Nothing
        Me.NumericUpDown4_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown4_A, "NumericUpDown4_A")
        Me.NumericUpDown4_A.DecimalPlaces = 1
        Me.NumericUpDown4_A.Font = Nothing
        Me.NumericUpDown4_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown4_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown4_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown4_A.Name = "NumericUpDown4_A"
        Me.NumericUpDown4_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label55
        '
        Me.Label55.AccessibleDescription = Nothing
        Me.Label55.AccessibleName = Nothing
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Font = Nothing
        Me.Label55.Name = "Label55"
        '
        'Label56
        '
        Me.Label56.AccessibleDescription = Nothing
        Me.Label56.AccessibleName = Nothing
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Font = Nothing
        Me.Label56.Name = "Label56"
        '
        'Label57
        '
        Me.Label57.AccessibleDescription = Nothing
        Me.Label57.AccessibleName = Nothing
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Font = Nothing
        Me.Label57.Name = "Label57"
        '
        'GroupBox14
        '
        Me.GroupBox14.AccessibleDescription = Nothing
        Me.GroupBox14.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox14, "GroupBox14")
        Me.GroupBox14.BackgroundImage = Nothing
        Me.GroupBox14.Controls.Add(Me.ComboBox提示音4_3)
        Me.GroupBox14.Controls.Add(Me.Label58)
        Me.GroupBox14.Controls.Add(Me.ComboBox解开两音后的响应方式4_3)
        Me.GroupBox14.Controls.Add(Me.Label59)
        Me.GroupBox14.Controls.Add(Me.ComboBox两音的组合方式4_3)
        Me.GroupBox14.Controls.Add(Me.Label60)
        Me.GroupBox14.Font = Nothing
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.TabStop = False
        '
        'ComboBox提示音4_3
        '
        Me.ComboBox提示音4_3.AccessibleDescription = Nothing
        Me.ComboBox提示音4_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音4_3, "ComboBox提示音4_3")
        Me.ComboBox提示音4_3.BackgroundImage = Nothing
        Me.ComboBox提示音4_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音4_3.Font = Nothing
        Me.ComboBox提示音4_3.FormattingEnabled = True
        Me.ComboBox提示音4_3.Name = "ComboBox提示音4_3"
        '
        'Label58
        '
        Me.Label58.AccessibleDescription = Nothing
        Me.Label58.AccessibleName = Nothing
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Font = Nothing
        Me.Label58.Name = "Label58"
        '
        'ComboBox解开两音后的响应方式4_3
        '
        Me.ComboBox解开两音后的响应方式4_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式4_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式4_3, "ComboBox解开两音后的响应方式4_3")
        Me.ComboBox解开两音后的响应方式4_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式4_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式4_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式4_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式4_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式4_3.Items"), resources.GetString("ComboBox解开两音后的响应方式4_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式4_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式4_3.Items3")})
        Me.ComboBox解开两音后的响应方式4_3.Name = "ComboBox解开两音后的响应方式4_3"
        '
        'Label59
        '
        Me.Label59.AccessibleDescription = Nothing
        Me.Label59.AccessibleName = Nothing
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Font = Nothing
        Me.Label59.Name = "Label59"
        '
        'ComboBox两音的组合方式4_3
        '
        Me.ComboBox两音的组合方式4_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式4_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式4_3, "ComboBox两音的组合方式4_3")
        Me.ComboBox两音的组合方式4_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式4_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式4_3.Font = Nothing
        Me.ComboBox两音的组合方式4_3.FormattingEnabled = True
        Me.ComboBox两音的组合方式4_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式4_3.Items"), resources.GetString("ComboBox两音的组合方式4_3.Items1"), resources.GetString("ComboBox两音的组合方式4_3.Items2"), resources.GetString("ComboBox两音的组合方式4_3.Items3"), resources.GetString("ComboBox两音的组合方式4_3.Items4"), resources.GetString("ComboBox两音的组合方式4_3.Items5"), resources.GetString("ComboBox两音的组合方式4_3.Items6"), resources.GetString("ComboBox两音的组合方式4_3.Items7"), resources.GetString("ComboBox两音的组合方式4_3.Items8"), resources.GetString("ComboBox两音的组合方式4_3.Items9"), resources.GetString("ComboBox两音的组合方式4_3.Items10"), resources.GetString("ComboBox两音的组合方式4_3.Items11"), resources.GetString("ComboBox两音的组合方式4_3.Items12"), resources.GetString("ComboBox两音的组合方式4_3.Items13"), resources.GetString("ComboBox两音的组合方式4_3.Items14"), resources.GetString("ComboBox两音的组合方式4_3.Items15")})
        Me.ComboBox两音的组合方式4_3.Name = "ComboBox两音的组合方式4_3"
        '
        'Label60
        '
        Me.Label60.AccessibleDescription = Nothing
        Me.Label60.AccessibleName = Nothing
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label60.Font = Nothing
        Me.Label60.Name = "Label60"
        '
        'GroupBox15
        '
        Me.GroupBox15.AccessibleDescription = Nothing
        Me.GroupBox15.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.BackgroundImage = Nothing
        Me.GroupBox15.Controls.Add(Me.ComboBox提示音4_2)
        Me.GroupBox15.Controls.Add(Me.Label61)
        Me.GroupBox15.Controls.Add(Me.ComboBox解开两音后的响应方式4_2)
        Me.GroupBox15.Controls.Add(Me.Label62)
        Me.GroupBox15.Controls.Add(Me.ComboBox两音的组合方式4_2)
        Me.GroupBox15.Controls.Add(Me.Label63)
        Me.GroupBox15.Font = Nothing
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'ComboBox提示音4_2
        '
        Me.ComboBox提示音4_2.AccessibleDescription = Nothing
        Me.ComboBox提示音4_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音4_2, "ComboBox提示音4_2")
        Me.ComboBox提示音4_2.BackgroundImage = Nothing
        Me.ComboBox提示音4_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音4_2.Font = Nothing
        Me.ComboBox提示音4_2.FormattingEnabled = True
        Me.ComboBox提示音4_2.Name = "ComboBox提示音4_2"
        '
        'Label61
        '
        Me.Label61.AccessibleDescription = Nothing
        Me.Label61.AccessibleName = Nothing
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Font = Nothing
        Me.Label61.Name = "Label61"
        '
        'ComboBox解开两音后的响应方式4_2
        '
        Me.ComboBox解开两音后的响应方式4_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式4_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式4_2, "ComboBox解开两音后的响应方式4_2")
        Me.ComboBox解开两音后的响应方式4_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式4_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式4_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式4_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式4_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式4_2.Items"), resources.GetString("ComboBox解开两音后的响应方式4_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式4_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式4_2.Items3")})
        Me.ComboBox解开两音后的响应方式4_2.Name = "ComboBox解开两音后的响应方式4_2"
        '
        'Label62
        '
        Me.Label62.AccessibleDescription = Nothing
        Me.Label62.AccessibleName = Nothing
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Font = Nothing
        Me.Label62.Name = "Label62"
        '
        'ComboBox两音的组合方式4_2
        '
        Me.ComboBox两音的组合方式4_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式4_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式4_2, "ComboBox两音的组合方式4_2")
        Me.ComboBox两音的组合方式4_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式4_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式4_2.Font = Nothing
        Me.ComboBox两音的组合方式4_2.FormattingEnabled = True
        Me.ComboBox两音的组合方式4_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式4_2.Items"), resources.GetString("ComboBox两音的组合方式4_2.Items1"), resources.GetString("ComboBox两音的组合方式4_2.Items2"), resources.GetString("ComboBox两音的组合方式4_2.Items3"), resources.GetString("ComboBox两音的组合方式4_2.Items4"), resources.GetString("ComboBox两音的组合方式4_2.Items5"), resources.GetString("ComboBox两音的组合方式4_2.Items6"), resources.GetString("ComboBox两音的组合方式4_2.Items7"), resources.GetString("ComboBox两音的组合方式4_2.Items8"), resources.GetString("ComboBox两音的组合方式4_2.Items9"), resources.GetString("ComboBox两音的组合方式4_2.Items10"), resources.GetString("ComboBox两音的组合方式4_2.Items11"), resources.GetString("ComboBox两音的组合方式4_2.Items12"), resources.GetString("ComboBox两音的组合方式4_2.Items13"), resources.GetString("ComboBox两音的组合方式4_2.Items14"), resources.GetString("ComboBox两音的组合方式4_2.Items15")})
        Me.ComboBox两音的组合方式4_2.Name = "ComboBox两音的组合方式4_2"
        '
        'Label63
        '
        Me.Label63.AccessibleDescription = Nothing
        Me.Label63.AccessibleName = Nothing
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Font = Nothing
        Me.Label63.Name = "Label63"
        '
        'GroupBox16
        '
        Me.GroupBox16.AccessibleDescription = Nothing
        Me.GroupBox16.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox16, "GroupBox16")
        Me.GroupBox16.BackgroundImage = Nothing
        Me.GroupBox16.Controls.Add(Me.ComboBox提示音4_1)
        Me.GroupBox16.Controls.Add(Me.Label64)
        Me.GroupBox16.Controls.Add(Me.ComboBox解开两音后的响应方式4_1)
        Me.GroupBox16.Controls.Add(Me.Label65)
        Me.GroupBox16.Controls.Add(Me.ComboBox两音的组合方式4_1)
        Me.GroupBox16.Controls.Add(Me.Label66)
        Me.GroupBox16.Font = Nothing
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.TabStop = False
        '
        'ComboBox提示音4_1
        '
        Me.ComboBox提示音4_1.AccessibleDescription = Nothing
        Me.ComboBox提示音4_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音4_1, "ComboBox提示音4_1")
        Me.ComboBox提示音4_1.BackgroundImage = Nothing
        Me.ComboBox提示音4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音4_1.Font = Nothing
        Me.ComboBox提示音4_1.FormattingEnabled = True
        Me.ComboBox提示音4_1.Name = "ComboBox提示音4_1"
        '
        'Label64
        '
        Me.Label64.AccessibleDescription = Nothing
        Me.Label64.AccessibleName = Nothing
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Font = Nothing
        Me.Label64.Name = "Label64"
        '
        'ComboBox解开两音后的响应方式4_1
        '
        Me.ComboBox解开两音后的响应方式4_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式4_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式4_1, "ComboBox解开两音后的响应方式4_1")
        Me.ComboBox解开两音后的响应方式4_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式4_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式4_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式4_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式4_1.Items"), resources.GetString("ComboBox解开两音后的响应方式4_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式4_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式4_1.Items3")})
        Me.ComboBox解开两音后的响应方式4_1.Name = "ComboBox解开两音后的响应方式4_1"
        '
        'Label65
        '
        Me.Label65.AccessibleDescription = Nothing
        Me.Label65.AccessibleName = Nothing
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Font = Nothing
        Me.Label65.Name = "Label65"
        '
        'ComboBox两音的组合方式4_1
        '
        Me.ComboBox两音的组合方式4_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式4_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式4_1, "ComboBox两音的组合方式4_1")
        Me.ComboBox两音的组合方式4_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式4_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式4_1.Font = Nothing
        Me.ComboBox两音的组合方式4_1.FormattingEnabled = True
        Me.ComboBox两音的组合方式4_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式4_1.Items"), resources.GetString("ComboBox两音的组合方式4_1.Items1"), resources.GetString("ComboBox两音的组合方式4_1.Items2"), resources.GetString("ComboBox两音的组合方式4_1.Items3"), resources.GetString("ComboBox两音的组合方式4_1.Items4"), resources.GetString("ComboBox两音的组合方式4_1.Items5"), resources.GetString("ComboBox两音的组合方式4_1.Items6"), resources.GetString("ComboBox两音的组合方式4_1.Items7"), resources.GetString("ComboBox两音的组合方式4_1.Items8"), resources.GetString("ComboBox两音的组合方式4_1.Items9"), resources.GetString("ComboBox两音的组合方式4_1.Items10"), resources.GetString("ComboBox两音的组合方式4_1.Items11"), resources.GetString("ComboBox两音的组合方式4_1.Items12"), resources.GetString("ComboBox两音的组合方式4_1.Items13"), resources.GetString("ComboBox两音的组合方式4_1.Items14"), resources.GetString("ComboBox两音的组合方式4_1.Items15")})
        Me.ComboBox两音的组合方式4_1.Name = "ComboBox两音的组合方式4_1"
        '
        'Label66
        '
        Me.Label66.AccessibleDescription = Nothing
        Me.Label66.AccessibleName = Nothing
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Font = Nothing
        Me.Label66.Name = "Label66"
        '
        'TabPage7
        '
        Me.TabPage7.AccessibleDescription = Nothing
        Me.TabPage7.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.BackgroundImage = Nothing
        Me.TabPage7.Controls.Add(Me.GroupBox17)
        Me.TabPage7.Controls.Add(Me.NumericUpDown5_D)
        Me.TabPage7.Controls.Add(Me.NumericUpDown5_C)
        Me.TabPage7.Controls.Add(Me.NumericUpDown5_B)
        Me.TabPage7.Controls.Add(Me.Label73)
        Me.TabPage7.Controls.Add(Me.NumericUpDown5_A)
        Me.TabPage7.Controls.Add(Me.Label83)
        Me.TabPage7.Controls.Add(Me.Label84)
        Me.TabPage7.Controls.Add(Me.Label85)
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox20)
        Me.TabPage7.Font = Nothing
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.AccessibleDescription = Nothing
        Me.GroupBox17.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.BackgroundImage = Nothing
        Me.GroupBox17.Controls.Add(Me.ComboBox提示音5_4)
        Me.GroupBox17.Controls.Add(Me.Label70)
        Me.GroupBox17.Controls.Add(Me.ComboBox解开两音后的响应方式5_4)
        Me.GroupBox17.Controls.Add(Me.Label71)
        Me.GroupBox17.Controls.Add(Me.ComboBox两音的组合方式5_4)
        Me.GroupBox17.Controls.Add(Me.Label72)
        Me.GroupBox17.Font = Nothing
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'ComboBox提示音5_4
        '
        Me.ComboBox提示音5_4.AccessibleDescription = Nothing
        Me.ComboBox提示音5_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音5_4, "ComboBox提示音5_4")
        Me.ComboBox提示音5_4.BackgroundImage = Nothing
        Me.ComboBox提示音5_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音5_4.Font = Nothing
        Me.ComboBox提示音5_4.FormattingEnabled = True
        Me.ComboBox提示音5_4.Name = "ComboBox提示音5_4"
        '
        'Label70
        '
        Me.Label70.AccessibleDescription = Nothing
        Me.Label70.AccessibleName = Nothing
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Font = Nothing
        Me.Label70.Name = "Label70"
        '
        'ComboBox解开两音后的响应方式5_4
        '
        Me.ComboBox解开两音后的响应方式5_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式5_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式5_4, "ComboBox解开两音后的响应方式5_4")
        Me.ComboBox解开两音后的响应方式5_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式5_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式5_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式5_4.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式5_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式5_4.Items"), resources.GetString("ComboBox解开两音后的响应方式5_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式5_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式5_4.Items3")})
        Me.ComboBox解开两音后的响应方式5_4.Name = "ComboBox解开两音后的响应方式5_4"
        '
        'Label71
        '
        Me.Label71.AccessibleDescription = Nothing
        Me.Label71.AccessibleName = Nothing
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Font = Nothing
        Me.Label71.Name = "Label71"
        '
        'ComboBox两音的组合方式5_4
        '
        Me.ComboBox两音的组合方式5_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式5_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式5_4, "ComboBox两音的组合方式5_4")
        Me.ComboBox两音的组合方式5_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式5_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式5_4.Font = Nothing
        Me.ComboBox两音的组合方式5_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式5_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式5_4.Items"), resources.GetString("ComboBox两音的组合方式5_4.Items1"), resources.GetString("ComboBox两音的组合方式5_4.Items2"), resources.GetString("ComboBox两音的组合方式5_4.Items3"), resources.GetString("ComboBox两音的组合方式5_4.Items4"), resources.GetString("ComboBox两音的组合方式5_4.Items5"), resources.GetString("ComboBox两音的组合方式5_4.Items6"), resources.GetString("ComboBox两音的组合方式5_4.Items7"), resources.GetString("ComboBox两音的组合方式5_4.Items8"), resources.GetString("ComboBox两音的组合方式5_4.Items9"), resources.GetString("ComboBox两音的组合方式5_4.Items10"), resources.GetString("ComboBox两音的组合方式5_4.Items11"), resources.GetString("ComboBox两音的组合方式5_4.Items12"), resources.GetString("ComboBox两音的组合方式5_4.Items13"), resources.GetString("ComboBox两音的组合方式5_4.Items14"), resources.GetString("ComboBox两音的组合方式5_4.Items15")})
        Me.ComboBox两音的组合方式5_4.Name = "ComboBox两音的组合方式5_4"
        '
        'Label72
        '
        Me.Label72.AccessibleDescription = Nothing
        Me.Label72.AccessibleName = Nothing
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Font = Nothing
        Me.Label72.Name = "Label72"
        '
        'NumericUpDown5_D
        '
        Me.NumericUpDown5_D.AccessibleDescription = Nothing
        Me.NumericUpDown5_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown5_D, "NumericUpDown5_D")
        Me.NumericUpDown5_D.DecimalPlaces = 1
        Me.NumericUpDown5_D.Font = Nothing
        Me.NumericUpDown5_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown5_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown5_D.Name = "NumericUpDown5_D"
        Me.NumericUpDown5_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown5_C
        '
        Me.NumericUpDown5_C.AccessibleDescription = Nothing
        Me.NumericUpDown5_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown5_C, "NumericUpDown5_C")
        Me.NumericUpDown5_C.DecimalPlaces = 1
        Me.NumericUpDown5_C.Font = Nothing
        Me.NumericUpDown5_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown5_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown5_C.Name = "NumericUpDown5_C"
        Me.NumericUpDown5_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown5_B
        '
        Me.NumericUpDown5_B.AccessibleDescription = Nothing
        Me.NumericUpDown5_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown5_B, "NumericUpDown5_B")
        Me.NumericUpDown5_B.DecimalPlaces = 1
        Me.NumericUpDown5_B.Font = Nothing
        Me.NumericUpDown5_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown5_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown5_B.Name = "NumericUpDown5_B"
        Me.NumericUpDown5_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label73
        '
        Me.Label73.AccessibleDescription = Nothing
        Me.Label73.AccessibleName = Nothing
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Font = Nothing
        Me.Label73.Name = "Label73"
        '
        'NumericUpDown5_A
        '
        Me.NumericUpDown5_A.AccessibleDescription = Nothing
        Me.NumericUpDown5_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown5_A, "NumericUpDown5_A")
        Me.NumericUpDown5_A.DecimalPlaces = 1
        Me.NumericUpDown5_A.Font = Nothing
        Me.NumericUpDown5_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown5_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown5_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown5_A.Name = "NumericUpDown5_A"
        Me.NumericUpDown5_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label83
        '
        Me.Label83.AccessibleDescription = Nothing
        Me.Label83.AccessibleName = Nothing
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.Font = Nothing
        Me.Label83.Name = "Label83"
        '
        'Label84
        '
        Me.Label84.AccessibleDescription = Nothing
        Me.Label84.AccessibleName = Nothing
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.Font = Nothing
        Me.Label84.Name = "Label84"
        '
        'Label85
        '
        Me.Label85.AccessibleDescription = Nothing
        Me.Label85.AccessibleName = Nothing
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.Font = Nothing
        Me.Label85.Name = "Label85"
        '
        'GroupBox18
        '
        Me.GroupBox18.AccessibleDescription = Nothing
        Me.GroupBox18.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox18, "GroupBox18")
        Me.GroupBox18.BackgroundImage = Nothing
        Me.GroupBox18.Controls.Add(Me.ComboBox提示音5_3)
        Me.GroupBox18.Controls.Add(Me.Label86)
        Me.GroupBox18.Controls.Add(Me.ComboBox解开两音后的响应方式5_3)
        Me.GroupBox18.Controls.Add(Me.Label87)
        Me.GroupBox18.Controls.Add(Me.ComboBox两音的组合方式5_3)
        Me.GroupBox18.Controls.Add(Me.Label88)
        Me.GroupBox18.Font = Nothing
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.TabStop = False
        '
        'ComboBox提示音5_3
        '
        Me.ComboBox提示音5_3.AccessibleDescription = Nothing
        Me.ComboBox提示音5_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音5_3, "ComboBox提示音5_3")
        Me.ComboBox提示音5_3.BackgroundImage = Nothing
        Me.ComboBox提示音5_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音5_3.Font = Nothing
        Me.ComboBox提示音5_3.FormattingEnabled = True
        Me.ComboBox提示音5_3.Name = "ComboBox提示音5_3"
        '
        'Label86
        '
        Me.Label86.AccessibleDescription = Nothing
        Me.Label86.AccessibleName = Nothing
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.Font = Nothing
        Me.Label86.Name = "Label86"
        '
        'ComboBox解开两音后的响应方式5_3
        '
        Me.ComboBox解开两音后的响应方式5_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式5_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式5_3, "ComboBox解开两音后的响应方式5_3")
        Me.ComboBox解开两音后的响应方式5_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式5_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式5_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式5_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式5_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式5_3.Items"), resources.GetString("ComboBox解开两音后的响应方式5_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式5_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式5_3.Items3")})
        Me.ComboBox解开两音后的响应方式5_3.Name = "ComboBox解开两音后的响应方式5_3"
        '
        'Label87
        '
        Me.Label87.AccessibleDescription = Nothing
        Me.Label87.AccessibleName = Nothing
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.Font = Nothing
        Me.Label87.Name = "Label87"
        '
        'ComboBox两音的组合方式5_3
        '
        Me.ComboBox两音的组合方式5_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式5_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式5_3, "ComboBox两音的组合方式5_3")
        Me.ComboBox两音的组合方式5_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式5_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式5_3.Font = Nothing
        Me.ComboBox两音的组合方式5_3.FormattingEnabled = True
        Me.ComboBox两音的组合方式5_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式5_3.Items"), resources.GetString("ComboBox两音的组合方式5_3.Items1"), resources.GetString("ComboBox两音的组合方式5_3.Items2"), resources.GetString("ComboBox两音的组合方式5_3.Items3"), resources.GetString("ComboBox两音的组合方式5_3.Items4"), resources.GetString("ComboBox两音的组合方式5_3.Items5"), resources.GetString("ComboBox两音的组合方式5_3.Items6"), resources.GetString("ComboBox两音的组合方式5_3.Items7"), resources.GetString("ComboBox两音的组合方式5_3.Items8"), resources.GetString("ComboBox两音的组合方式5_3.Items9"), resources.GetString("ComboBox两音的组合方式5_3.Items10"), resources.GetString("ComboBox两音的组合方式5_3.Items11"), resources.GetString("ComboBox两音的组合方式5_3.Items12"), resources.GetString("ComboBox两音的组合方式5_3.Items13"), resources.GetString("ComboBox两音的组合方式5_3.Items14"), resources.GetString("ComboBox两音的组合方式5_3.Items15")})
        Me.ComboBox两音的组合方式5_3.Name = "ComboBox两音的组合方式5_3"
        '
        'Label88
        '
        Me.Label88.AccessibleDescription = Nothing
        Me.Label88.AccessibleName = Nothing
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Font = Nothing
        Me.Label88.Name = "Label88"
        '
        'GroupBox19
        '
        Me.GroupBox19.AccessibleDescription = Nothing
        Me.GroupBox19.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox19, "GroupBox19")
        Me.GroupBox19.BackgroundImage = Nothing
        Me.GroupBox19.Controls.Add(Me.ComboBox提示音5_2)
        Me.GroupBox19.Controls.Add(Me.Label89)
        Me.GroupBox19.Controls.Add(Me.ComboBox解开两音后的响应方式5_2)
        Me.GroupBox19.Controls.Add(Me.Label90)
        Me.GroupBox19.Controls.Add(Me.ComboBox两音的组合方式5_2)
        Me.GroupBox19.Controls.Add(Me.Label91)
        Me.GroupBox19.Font = Nothing
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.TabStop = False
        '
        'ComboBox提示音5_2
        '
        Me.ComboBox提示音5_2.AccessibleDescription = Nothing
        Me.ComboBox提示音5_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音5_2, "ComboBox提示音5_2")
        Me.ComboBox提示音5_2.BackgroundImage = Nothing
        Me.ComboBox提示音5_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音5_2.Font = Nothing
        Me.ComboBox提示音5_2.FormattingEnabled = True
        Me.ComboBox提示音5_2.Name = "ComboBox提示音5_2"
        '
        'Label89
        '
        Me.Label89.AccessibleDescription = Nothing
        Me.Label89.AccessibleName = Nothing
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Font = Nothing
        Me.Label89.Name = "Label89"
        '
        'ComboBox解开两音后的响应方式5_2
        '
        Me.ComboBox解开两音后的响应方式5_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式5_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式5_2, "ComboBox解开两音后的响应方式5_2")
        Me.ComboBox解开两音后的响应方式5_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式5_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式5_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式5_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式5_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式5_2.Items"), resources.GetString("ComboBox解开两音后的响应方式5_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式5_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式5_2.Items3")})
        Me.ComboBox解开两音后的响应方式5_2.Name = "ComboBox解开两音后的响应方式5_2"
        '
        'Label90
        '
        Me.Label90.AccessibleDescription = Nothing
        Me.Label90.AccessibleName = Nothing
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.Font = Nothing
        Me.Label90.Name = "Label90"
        '
        'ComboBox两音的组合方式5_2
        '
        Me.ComboBox两音的组合方式5_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式5_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式5_2, "ComboBox两音的组合方式5_2")
        Me.ComboBox两音的组合方式5_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式5_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式5_2.Font = Nothing
        Me.ComboBox两音的组合方式5_2.FormattingEnabled = True
        Me.ComboBox两音的组合方式5_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式5_2.Items"), resources.GetString("ComboBox两音的组合方式5_2.Items1"), resources.GetString("ComboBox两音的组合方式5_2.Items2"), resources.GetString("ComboBox两音的组合方式5_2.Items3"), resources.GetString("ComboBox两音的组合方式5_2.Items4"), resources.GetString("ComboBox两音的组合方式5_2.Items5"), resources.GetString("ComboBox两音的组合方式5_2.Items6"), resources.GetString("ComboBox两音的组合方式5_2.Items7"), resources.GetString("ComboBox两音的组合方式5_2.Items8"), resources.GetString("ComboBox两音的组合方式5_2.Items9"), resources.GetString("ComboBox两音的组合方式5_2.Items10"), resources.GetString("ComboBox两音的组合方式5_2.Items11"), resources.GetString("ComboBox两音的组合方式5_2.Items12"), resources.GetString("ComboBox两音的组合方式5_2.Items13"), resources.GetString("ComboBox两音的组合方式5_2.Items14"), resources.GetString("ComboBox两音的组合方式5_2.Items15")})
        Me.ComboBox两音的组合方式5_2.Name = "ComboBox两音的组合方式5_2"
        '
        'Label91
        '
        Me.Label91.AccessibleDescription = Nothing
        Me.Label91.AccessibleName = Nothing
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.Font = Nothing
        Me.Label91.Name = "Label91"
        '
        'GroupBox20
        '
        Me.GroupBox20.AccessibleDescription = Nothing
        Me.GroupBox20.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox20, "GroupBox20")
        Me.GroupBox20.BackgroundImage = Nothing
        Me.GroupBox20.Controls.Add(Me.ComboBox提示音5_1)
        Me.GroupBox20.Controls.Add(Me.Label92)
        Me.GroupBox20.Controls.Add(Me.ComboBox解开两音后的响应方式5_1)
        Me.GroupBox20.Controls.Add(Me.Label93)
        Me.GroupBox20.Controls.Add(Me.ComboBox两音的组合方式5_1)
        Me.GroupBox20.Controls.Add(Me.Label94)
        Me.GroupBox20.Font = Nothing
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.TabStop = False
        '
        'ComboBox提示音5_1
        '
        Me.ComboBox提示音5_1.AccessibleDescription = Nothing
        Me.ComboBox提示音5_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音5_1, "ComboBox提示音5_1")
        Me.ComboBox提示音5_1.BackgroundImage = Nothing
        Me.ComboBox提示音5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音5_1.Font = Nothing
        Me.ComboBox提示音5_1.FormattingEnabled = True
        Me.ComboBox提示音5_1.Name = "ComboBox提示音5_1"
        '
        'Label92
        '
        Me.Label92.AccessibleDescription = Nothing
        Me.Label92.AccessibleName = Nothing
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Font = Nothing
        Me.Label92.Name = "Label92"
        '
        'ComboBox解开两音后的响应方式5_1
        '
        Me.ComboBox解开两音后的响应方式5_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式5_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式5_1, "ComboBox解开两音后的响应方式5_1")
        Me.ComboBox解开两音后的响应方式5_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式5_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式5_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式5_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式5_1.Items"), resources.GetString("ComboBox解开两音后的响应方式5_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式5_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式5_1.Items3")})
        Me.ComboBox解开两音后的响应方式5_1.Name = "ComboBox解开两音后的响应方式5_1"
        '
        'Label93
        '
        Me.Label93.AccessibleDescription = Nothing
        Me.Label93.AccessibleName = Nothing
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.Font = Nothing
        Me.Label93.Name = "Label93"
        '
        'ComboBox两音的组合方式5_1
        '
        Me.ComboBox两音的组合方式5_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式5_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式5_1, "ComboBox两音的组合方式5_1")
        Me.ComboBox两音的组合方式5_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式5_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式5_1.Font = Nothing
        Me.ComboBox两音的组合方式5_1.FormattingEnabled = True

    End Sub
End Class
