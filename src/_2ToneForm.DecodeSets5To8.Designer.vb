Partial Class _2ToneForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDecodeSets5To8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_2ToneForm))
        Me.ComboBox两音的组合方式5_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式5_1.Items"), resources.GetString("ComboBox两音的组合方式5_1.Items1"), resources.GetString("ComboBox两音的组合方式5_1.Items2"), resources.GetString("ComboBox两音的组合方式5_1.Items3"), resources.GetString("ComboBox两音的组合方式5_1.Items4"), resources.GetString("ComboBox两音的组合方式5_1.Items5"), resources.GetString("ComboBox两音的组合方式5_1.Items6"), resources.GetString("ComboBox两音的组合方式5_1.Items7"), resources.GetString("ComboBox两音的组合方式5_1.Items8"), resources.GetString("ComboBox两音的组合方式5_1.Items9"), resources.GetString("ComboBox两音的组合方式5_1.Items10"), resources.GetString("ComboBox两音的组合方式5_1.Items11"), resources.GetString("ComboBox两音的组合方式5_1.Items12"), resources.GetString("ComboBox两音的组合方式5_1.Items13"), resources.GetString("ComboBox两音的组合方式5_1.Items14"), resources.GetString("ComboBox两音的组合方式5_1.Items15")})
        Me.ComboBox两音的组合方式5_1.Name = "ComboBox两音的组合方式5_1"
        '
        'Label94
        '
        Me.Label94.AccessibleDescription = Nothing
        Me.Label94.AccessibleName = Nothing
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.Font = Nothing
        Me.Label94.Name = "Label94"
        '
        'TabPage8
        '
        Me.TabPage8.AccessibleDescription = Nothing
        Me.TabPage8.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage8, "TabPage8")
        Me.TabPage8.BackgroundImage = Nothing
        Me.TabPage8.Controls.Add(Me.GroupBox21)
        Me.TabPage8.Controls.Add(Me.NumericUpDown6_D)
        Me.TabPage8.Controls.Add(Me.NumericUpDown6_C)
        Me.TabPage8.Controls.Add(Me.NumericUpDown6_B)
        Me.TabPage8.Controls.Add(Me.Label98)
        Me.TabPage8.Controls.Add(Me.NumericUpDown6_A)
        Me.TabPage8.Controls.Add(Me.Label99)
        Me.TabPage8.Controls.Add(Me.Label100)
        Me.TabPage8.Controls.Add(Me.Label101)
        Me.TabPage8.Controls.Add(Me.GroupBox22)
        Me.TabPage8.Controls.Add(Me.GroupBox23)
        Me.TabPage8.Controls.Add(Me.GroupBox24)
        Me.TabPage8.Font = Nothing
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.AccessibleDescription = Nothing
        Me.GroupBox21.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox21, "GroupBox21")
        Me.GroupBox21.BackgroundImage = Nothing
        Me.GroupBox21.Controls.Add(Me.ComboBox提示音6_4)
        Me.GroupBox21.Controls.Add(Me.Label95)
        Me.GroupBox21.Controls.Add(Me.ComboBox解开两音后的响应方式6_4)
        Me.GroupBox21.Controls.Add(Me.Label96)
        Me.GroupBox21.Controls.Add(Me.ComboBox两音的组合方式6_4)
        Me.GroupBox21.Controls.Add(Me.Label97)
        Me.GroupBox21.Font = Nothing
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.TabStop = False
        '
        'ComboBox提示音6_4
        '
        Me.ComboBox提示音6_4.AccessibleDescription = Nothing
        Me.ComboBox提示音6_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音6_4, "ComboBox提示音6_4")
        Me.ComboBox提示音6_4.BackgroundImage = Nothing
        Me.ComboBox提示音6_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音6_4.Font = Nothing
        Me.ComboBox提示音6_4.FormattingEnabled = True
        Me.ComboBox提示音6_4.Name = "ComboBox提示音6_4"
        '
        'Label95
        '
        Me.Label95.AccessibleDescription = Nothing
        Me.Label95.AccessibleName = Nothing
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.Font = Nothing
        Me.Label95.Name = "Label95"
        '
        'ComboBox解开两音后的响应方式6_4
        '
        Me.ComboBox解开两音后的响应方式6_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式6_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式6_4, "ComboBox解开两音后的响应方式6_4")
        Me.ComboBox解开两音后的响应方式6_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式6_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式6_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式6_4.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式6_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式6_4.Items"), resources.GetString("ComboBox解开两音后的响应方式6_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式6_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式6_4.Items3")})
        Me.ComboBox解开两音后的响应方式6_4.Name = "ComboBox解开两音后的响应方式6_4"
        '
        'Label96
        '
        Me.Label96.AccessibleDescription = Nothing
        Me.Label96.AccessibleName = Nothing
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Font = Nothing
        Me.Label96.Name = "Label96"
        '
        'ComboBox两音的组合方式6_4
        '
        Me.ComboBox两音的组合方式6_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式6_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式6_4, "ComboBox两音的组合方式6_4")
        Me.ComboBox两音的组合方式6_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式6_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式6_4.Font = Nothing
        Me.ComboBox两音的组合方式6_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式6_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式6_4.Items"), resources.GetString("ComboBox两音的组合方式6_4.Items1"), resources.GetString("ComboBox两音的组合方式6_4.Items2"), resources.GetString("ComboBox两音的组合方式6_4.Items3"), resources.GetString("ComboBox两音的组合方式6_4.Items4"), resources.GetString("ComboBox两音的组合方式6_4.Items5"), resources.GetString("ComboBox两音的组合方式6_4.Items6"), resources.GetString("ComboBox两音的组合方式6_4.Items7"), resources.GetString("ComboBox两音的组合方式6_4.Items8"), resources.GetString("ComboBox两音的组合方式6_4.Items9"), resources.GetString("ComboBox两音的组合方式6_4.Items10"), resources.GetString("ComboBox两音的组合方式6_4.Items11"), resources.GetString("ComboBox两音的组合方式6_4.Items12"), resources.GetString("ComboBox两音的组合方式6_4.Items13"), resources.GetString("ComboBox两音的组合方式6_4.Items14"), resources.GetString("ComboBox两音的组合方式6_4.Items15")})
        Me.ComboBox两音的组合方式6_4.Name = "ComboBox两音的组合方式6_4"
        '
        'Label97
        '
        Me.Label97.AccessibleDescription = Nothing
        Me.Label97.AccessibleName = Nothing
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Font = Nothing
        Me.Label97.Name = "Label97"
        '
        'NumericUpDown6_D
        '
        Me.NumericUpDown6_D.AccessibleDescription = Nothing
        Me.NumericUpDown6_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown6_D, "NumericUpDown6_D")
        Me.NumericUpDown6_D.DecimalPlaces = 1
        Me.NumericUpDown6_D.Font = Nothing
        Me.NumericUpDown6_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown6_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown6_D.Name = "NumericUpDown6_D"
        Me.NumericUpDown6_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown6_C
        '
        Me.NumericUpDown6_C.AccessibleDescription = Nothing
        Me.NumericUpDown6_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown6_C, "NumericUpDown6_C")
        Me.NumericUpDown6_C.DecimalPlaces = 1
        Me.NumericUpDown6_C.Font = Nothing
        Me.NumericUpDown6_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown6_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown6_C.Name = "NumericUpDown6_C"
        Me.NumericUpDown6_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown6_B
        '
        Me.NumericUpDown6_B.AccessibleDescription = Nothing
        Me.NumericUpDown6_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown6_B, "NumericUpDown6_B")
        Me.NumericUpDown6_B.DecimalPlaces = 1
        Me.NumericUpDown6_B.Font = Nothing
        Me.NumericUpDown6_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown6_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown6_B.Name = "NumericUpDown6_B"
        Me.NumericUpDown6_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label98
        '
        Me.Label98.AccessibleDescription = Nothing
        Me.Label98.AccessibleName = Nothing
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.Font = Nothing
        Me.Label98.Name = "Label98"
        '
        'NumericUpDown6_A
        '
        Me.NumericUpDown6_A.AccessibleDescription = Nothing
        Me.NumericUpDown6_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown6_A, "NumericUpDown6_A")
        Me.NumericUpDown6_A.DecimalPlaces = 1
        Me.NumericUpDown6_A.Font = Nothing
        Me.NumericUpDown6_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown6_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown6_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown6_A.Name = "NumericUpDown6_A"
        Me.NumericUpDown6_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label99
        '
        Me.Label99.AccessibleDescription = Nothing
        Me.Label99.AccessibleName = Nothing
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.Font = Nothing
        Me.Label99.Name = "Label99"
        '
        'Label100
        '
        Me.Label100.AccessibleDescription = Nothing
        Me.Label100.AccessibleName = Nothing
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.Font = Nothing
        Me.Label100.Name = "Label100"
        '
        'Label101
        '
        Me.Label101.AccessibleDescription = Nothing
        Me.Label101.AccessibleName = Nothing
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.Font = Nothing
        Me.Label101.Name = "Label101"
        '
        'GroupBox22
        '
        Me.GroupBox22.AccessibleDescription = Nothing
        Me.GroupBox22.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox22, "GroupBox22")
        Me.GroupBox22.BackgroundImage = Nothing
        Me.GroupBox22.Controls.Add(Me.ComboBox提示音6_3)
        Me.GroupBox22.Controls.Add(Me.Label102)
        Me.GroupBox22.Controls.Add(Me.ComboBox解开两音后的响应方式6_3)
        Me.GroupBox22.Controls.Add(Me.Label103)
        Me.GroupBox22.Controls.Add(Me.ComboBox两音的组合方式6_3)
        Me.GroupBox22.Controls.Add(Me.Label104)
        Me.GroupBox22.Font = Nothing
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.TabStop = False
        '
        'ComboBox提示音6_3
        '
        Me.ComboBox提示音6_3.AccessibleDescription = Nothing
        Me.ComboBox提示音6_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音6_3, "ComboBox提示音6_3")
        Me.ComboBox提示音6_3.BackgroundImage = Nothing
        Me.ComboBox提示音6_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音6_3.Font = Nothing
        Me.ComboBox提示音6_3.FormattingEnabled = True
        Me.ComboBox提示音6_3.Name = "ComboBox提示音6_3"
        '
        'Label102
        '
        Me.Label102.AccessibleDescription = Nothing
        Me.Label102.AccessibleName = Nothing
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Font = Nothing
        Me.Label102.Name = "Label102"
        '
        'ComboBox解开两音后的响应方式6_3
        '
        Me.ComboBox解开两音后的响应方式6_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式6_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式6_3, "ComboBox解开两音后的响应方式6_3")
        Me.ComboBox解开两音后的响应方式6_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式6_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式6_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式6_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式6_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式6_3.Items"), resources.GetString("ComboBox解开两音后的响应方式6_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式6_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式6_3.Items3")})
        Me.ComboBox解开两音后的响应方式6_3.Name = "ComboBox解开两音后的响应方式6_3"
        '
        'Label103
        '
        Me.Label103.AccessibleDescription = Nothing
        Me.Label103.AccessibleName = Nothing
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.Font = Nothing
        Me.Label103.Name = "Label103"
        '
        'ComboBox两音的组合方式6_3
        '
        Me.ComboBox两音的组合方式6_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式6_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式6_3, "ComboBox两音的组合方式6_3")
        Me.ComboBox两音的组合方式6_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式6_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式6_3.Font = Nothing
        Me.ComboBox两音的组合方式6_3.FormattingEnabled = True
        Me.ComboBox两音的组合方式6_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式6_3.Items"), resources.GetString("ComboBox两音的组合方式6_3.Items1"), resources.GetString("ComboBox两音的组合方式6_3.Items2"), resources.GetString("ComboBox两音的组合方式6_3.Items3"), resources.GetString("ComboBox两音的组合方式6_3.Items4"), resources.GetString("ComboBox两音的组合方式6_3.Items5"), resources.GetString("ComboBox两音的组合方式6_3.Items6"), resources.GetString("ComboBox两音的组合方式6_3.Items7"), resources.GetString("ComboBox两音的组合方式6_3.Items8"), resources.GetString("ComboBox两音的组合方式6_3.Items9"), resources.GetString("ComboBox两音的组合方式6_3.Items10"), resources.GetString("ComboBox两音的组合方式6_3.Items11"), resources.GetString("ComboBox两音的组合方式6_3.Items12"), resources.GetString("ComboBox两音的组合方式6_3.Items13"), resources.GetString("ComboBox两音的组合方式6_3.Items14"), resources.GetString("ComboBox两音的组合方式6_3.Items15")})
        Me.ComboBox两音的组合方式6_3.Name = "ComboBox两音的组合方式6_3"
        '
        'Label104
        '
        Me.Label104.AccessibleDescription = Nothing
        Me.Label104.AccessibleName = Nothing
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Font = Nothing
        Me.Label104.Name = "Label104"
        '
        'GroupBox23
        '
        Me.GroupBox23.AccessibleDescription = Nothing
        Me.GroupBox23.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox23, "GroupBox23")
        Me.GroupBox23.BackgroundImage = Nothing
        Me.GroupBox23.Controls.Add(Me.ComboBox提示音6_2)
        Me.GroupBox23.Controls.Add(Me.Label105)
        Me.GroupBox23.Controls.Add(Me.ComboBox解开两音后的响应方式6_2)
        Me.GroupBox23.Controls.Add(Me.Label106)
        Me.GroupBox23.Controls.Add(Me.ComboBox两音的组合方式6_2)
        Me.GroupBox23.Controls.Add(Me.Label107)
        Me.GroupBox23.Font = Nothing
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.TabStop = False
        '
        'ComboBox提示音6_2
        '
        Me.ComboBox提示音6_2.AccessibleDescription = Nothing
        Me.ComboBox提示音6_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音6_2, "ComboBox提示音6_2")
        Me.ComboBox提示音6_2.BackgroundImage = Nothing
        Me.ComboBox提示音6_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音6_2.Font = Nothing
        Me.ComboBox提示音6_2.FormattingEnabled = True
        Me.ComboBox提示音6_2.Name = "ComboBox提示音6_2"
        '
        'Label105
        '
        Me.Label105.AccessibleDescription = Nothing
        Me.Label105.AccessibleName = Nothing
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Font = Nothing
        Me.Label105.Name = "Label105"
        '
        'ComboBox解开两音后的响应方式6_2
        '
        Me.ComboBox解开两音后的响应方式6_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式6_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式6_2, "ComboBox解开两音后的响应方式6_2")
        Me.ComboBox解开两音后的响应方式6_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式6_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式6_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式6_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式6_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式6_2.Items"), resources.GetString("ComboBox解开两音后的响应方式6_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式6_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式6_2.Items3")})
        Me.ComboBox解开两音后的响应方式6_2.Name = "ComboBox解开两音后的响应方式6_2"
        '
        'Label106
        '
        Me.Label106.AccessibleDescription = Nothing
        Me.Label106.AccessibleName = Nothing
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Font = Nothing
        Me.Label106.Name = "Label106"
        '
        'ComboBox两音的组合方式6_2
        '
        Me.ComboBox两音的组合方式6_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式6_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式6_2, "ComboBox两音的组合方式6_2")
        Me.ComboBox两音的组合方式6_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式6_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式6_2.Font = Nothing
        Me.ComboBox两音的组合方式6_2.FormattingEnabled = True
        Me.ComboBox两音的组合方式6_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式6_2.Items"), resources.GetString("ComboBox两音的组合方式6_2.Items1"), resources.GetString("ComboBox两音的组合方式6_2.Items2"), resources.GetString("ComboBox两音的组合方式6_2.Items3"), resources.GetString("ComboBox两音的组合方式6_2.Items4"), resources.GetString("ComboBox两音的组合方式6_2.Items5"), resources.GetString("ComboBox两音的组合方式6_2.Items6"), resources.GetString("ComboBox两音的组合方式6_2.Items7"), resources.GetString("ComboBox两音的组合方式6_2.Items8"), resources.GetString("ComboBox两音的组合方式6_2.Items9"), resources.GetString("ComboBox两音的组合方式6_2.Items10"), resources.GetString("ComboBox两音的组合方式6_2.Items11"), resources.GetString("ComboBox两音的组合方式6_2.Items12"), resources.GetString("ComboBox两音的组合方式6_2.Items13"), resources.GetString("ComboBox两音的组合方式6_2.Items14"), resources.GetString("ComboBox两音的组合方式6_2.Items15")})
        Me.ComboBox两音的组合方式6_2.Name = "ComboBox两音的组合方式6_2"
        '
        'Label107
        '
        Me.Label107.AccessibleDescription = Nothing
        Me.Label107.AccessibleName = Nothing
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Font = Nothing
        Me.Label107.Name = "Label107"
        '
        'GroupBox24
        '
        Me.GroupBox24.AccessibleDescription = Nothing
        Me.GroupBox24.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox24, "GroupBox24")
        Me.GroupBox24.BackgroundImage = Nothing
        Me.GroupBox24.Controls.Add(Me.ComboBox提示音6_1)
        Me.GroupBox24.Controls.Add(Me.Label108)
        Me.GroupBox24.Controls.Add(Me.ComboBox解开两音后的响应方式6_1)
        Me.GroupBox24.Controls.Add(Me.Label109)
        Me.GroupBox24.Controls.Add(Me.ComboBox两音的组合方式6_1)
        Me.GroupBox24.Controls.Add(Me.Label110)
        Me.GroupBox24.Font = Nothing
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.TabStop = False
        '
        'ComboBox提示音6_1
        '
        Me.ComboBox提示音6_1.AccessibleDescription = Nothing
        Me.ComboBox提示音6_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音6_1, "ComboBox提示音6_1")
        Me.ComboBox提示音6_1.BackgroundImage = Nothing
        Me.ComboBox提示音6_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音6_1.Font = Nothing
        Me.ComboBox提示音6_1.FormattingEnabled = True
        Me.ComboBox提示音6_1.Name = "ComboBox提示音6_1"
        '
        'Label108
        '
        Me.Label108.AccessibleDescription = Nothing
        Me.Label108.AccessibleName = Nothing
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.Font = Nothing
        Me.Label108.Name = "Label108"
        '
        'ComboBox解开两音后的响应方式6_1
        '
        Me.ComboBox解开两音后的响应方式6_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式6_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式6_1, "ComboBox解开两音后的响应方式6_1")
        Me.ComboBox解开两音后的响应方式6_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式6_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式6_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式6_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式6_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式6_1.Items"), resources.GetString("ComboBox解开两音后的响应方式6_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式6_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式6_1.Items3")})
        Me.ComboBox解开两音后的响应方式6_1.Name = "ComboBox解开两音后的响应方式6_1"
        '
        'Label109
        '
        Me.Label109.AccessibleDescription = Nothing
        Me.Label109.AccessibleName = Nothing
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.Font = Nothing
        Me.Label109.Name = "Label109"
        '
        'ComboBox两音的组合方式6_1
        '
        Me.ComboBox两音的组合方式6_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式6_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式6_1, "ComboBox两音的组合方式6_1")
        Me.ComboBox两音的组合方式6_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式6_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式6_1.Font = Nothing
        Me.ComboBox两音的组合方式6_1.FormattingEnabled = True
        Me.ComboBox两音的组合方式6_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式6_1.Items"), resources.GetString("ComboBox两音的组合方式6_1.Items1"), resources.GetString("ComboBox两音的组合方式6_1.Items2"), resources.GetString("ComboBox两音的组合方式6_1.Items3"), resources.GetString("ComboBox两音的组合方式6_1.Items4"), resources.GetString("ComboBox两音的组合方式6_1.Items5"), resources.GetString("ComboBox两音的组合方式6_1.Items6"), resources.GetString("ComboBox两音的组合方式6_1.Items7"), resources.GetString("ComboBox两音的组合方式6_1.Items8"), resources.GetString("ComboBox两音的组合方式6_1.Items9"), resources.GetString("ComboBox两音的组合方式6_1.Items10"), resources.GetString("ComboBox两音的组合方式6_1.Items11"), resources.GetString("ComboBox两音的组合方式6_1.Items12"), resources.GetString("ComboBox两音的组合方式6_1.Items13"), resources.GetString("ComboBox两音的组合方式6_1.Items14"), resources.GetString("ComboBox两音的组合方式6_1.Items15")})
        Me.ComboBox两音的组合方式6_1.Name = "ComboBox两音的组合方式6_1"
        '
        'Label110
        '
        Me.Label110.AccessibleDescription = Nothing
        Me.Label110.AccessibleName = Nothing
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.Font = Nothing
        Me.Label110.Name = "Label110"
        '
        'TabPage9
        '
        Me.TabPage9.AccessibleDescription = Nothing
        Me.TabPage9.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage9, "TabPage9")
        Me.TabPage9.BackgroundImage = Nothing
        Me.TabPage9.Controls.Add(Me.GroupBox25)
        Me.TabPage9.Controls.Add(Me.NumericUpDown7_D)
        Me.TabPage9.Controls.Add(Me.NumericUpDown7_C)
        Me.TabPage9.Controls.Add(Me.NumericUpDown7_B)
        Me.TabPage9.Controls.Add(Me.Label114)
        Me.TabPage9.Controls.Add(Me.NumericUpDown7_A)
        Me.TabPage9.Controls.Add(Me.Label115)
        Me.TabPage9.Controls.Add(Me.Label116)
        Me.TabPage9.Controls.Add(Me.Label117)
        Me.TabPage9.Controls.Add(Me.GroupBox26)
        Me.TabPage9.Controls.Add(Me.GroupBox27)
        Me.TabPage9.Controls.Add(Me.GroupBox28)
        Me.TabPage9.Font = Nothing
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        Me.GroupBox25.AccessibleDescription = Nothing
        Me.GroupBox25.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox25, "GroupBox25")
        Me.GroupBox25.BackgroundImage = Nothing
        Me.GroupBox25.Controls.Add(Me.ComboBox提示音7_4)
        Me.GroupBox25.Controls.Add(Me.Label111)
        Me.GroupBox25.Controls.Add(Me.ComboBox解开两音后的响应方式7_4)
        Me.GroupBox25.Controls.Add(Me.Label112)
        Me.GroupBox25.Controls.Add(Me.ComboBox两音的组合方式7_4)
        Me.GroupBox25.Controls.Add(Me.Label113)
        Me.GroupBox25.Font = Nothing
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.TabStop = False
        '
        'ComboBox提示音7_4
        '
        Me.ComboBox提示音7_4.AccessibleDescription = Nothing
        Me.ComboBox提示音7_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音7_4, "ComboBox提示音7_4")
        Me.ComboBox提示音7_4.BackgroundImage = Nothing
        Me.ComboBox提示音7_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音7_4.Font = Nothing
        Me.ComboBox提示音7_4.FormattingEnabled = True
        Me.ComboBox提示音7_4.Name = "ComboBox提示音7_4"
        '
        'Label111
        '
        Me.Label111.AccessibleDescription = Nothing
        Me.Label111.AccessibleName = Nothing
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.Font = Nothing
        Me.Label111.Name = "Label111"
        '
        'ComboBox解开两音后的响应方式7_4
        '
        Me.ComboBox解开两音后的响应方式7_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式7_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式7_4, "ComboBox解开两音后的响应方式7_4")
        Me.ComboBox解开两音后的响应方式7_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式7_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式7_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式7_4.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式7_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式7_4.Items"), resources.GetString("ComboBox解开两音后的响应方式7_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式7_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式7_4.Items3")})
        Me.ComboBox解开两音后的响应方式7_4.Name = "ComboBox解开两音后的响应方式7_4"
        '
        'Label112
        '
        Me.Label112.AccessibleDescription = Nothing
        Me.Label112.AccessibleName = Nothing
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.Font = Nothing
        Me.Label112.Name = "Label112"
        '
        'ComboBox两音的组合方式7_4
        '
        Me.ComboBox两音的组合方式7_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式7_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式7_4, "ComboBox两音的组合方式7_4")
        Me.ComboBox两音的组合方式7_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式7_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式7_4.Font = Nothing
        Me.ComboBox两音的组合方式7_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式7_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式7_4.Items"), resources.GetString("ComboBox两音的组合方式7_4.Items1"), resources.GetString("ComboBox两音的组合方式7_4.Items2"), resources.GetString("ComboBox两音的组合方式7_4.Items3"), resources.GetString("ComboBox两音的组合方式7_4.Items4"), resources.GetString("ComboBox两音的组合方式7_4.Items5"), resources.GetString("ComboBox两音的组合方式7_4.Items6"), resources.GetString("ComboBox两音的组合方式7_4.Items7"), resources.GetString("ComboBox两音的组合方式7_4.Items8"), resources.GetString("ComboBox两音的组合方式7_4.Items9"), resources.GetString("ComboBox两音的组合方式7_4.Items10"), resources.GetString("ComboBox两音的组合方式7_4.Items11"), resources.GetString("ComboBox两音的组合方式7_4.Items12"), resources.GetString("ComboBox两音的组合方式7_4.Items13"), resources.GetString("ComboBox两音的组合方式7_4.Items14"), resources.GetString("ComboBox两音的组合方式7_4.Items15")})
        Me.ComboBox两音的组合方式7_4.Name = "ComboBox两音的组合方式7_4"
        '
        'Label113
        '
        Me.Label113.AccessibleDescription = Nothing
        Me.Label113.AccessibleName = Nothing
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.Font = Nothing
        Me.Label113.Name = "Label113"
        '
        'NumericUpDown7_D
        '
        Me.NumericUpDown7_D.AccessibleDescription = Nothing
        Me.NumericUpDown7_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown7_D, "NumericUpDown7_D")
        Me.NumericUpDown7_D.DecimalPlaces = 1
        Me.NumericUpDown7_D.Font = Nothing
        Me.NumericUpDown7_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown7_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown7_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown7_D.Name = "NumericUpDown7_D"
        Me.NumericUpDown7_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown7_C
        '
        Me.NumericUpDown7_C.AccessibleDescription = Nothing
        Me.NumericUpDown7_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown7_C, "NumericUpDown7_C")
        Me.NumericUpDown7_C.DecimalPlaces = 1
        Me.NumericUpDown7_C.Font = Nothing
        Me.NumericUpDown7_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown7_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown7_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown7_C.Name = "NumericUpDown7_C"
        Me.NumericUpDown7_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown7_B
        '
        Me.NumericUpDown7_B.AccessibleDescription = Nothing
        Me.NumericUpDown7_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown7_B, "NumericUpDown7_B")
        Me.NumericUpDown7_B.DecimalPlaces = 1
        Me.NumericUpDown7_B.Font = Nothing
        Me.NumericUpDown7_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown7_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown7_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown7_B.Name = "NumericUpDown7_B"
        Me.NumericUpDown7_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label114
        '
        Me.Label114.AccessibleDescription = Nothing
        Me.Label114.AccessibleName = Nothing
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.Font = Nothing
        Me.Label114.Name = "Label114"
        '
        'NumericUpDown7_A
        '
        Me.NumericUpDown7_A.AccessibleDescription = Nothing
        Me.NumericUpDown7_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown7_A, "NumericUpDown7_A")
        Me.NumericUpDown7_A.DecimalPlaces = 1
        Me.NumericUpDown7_A.Font = Nothing
        Me.NumericUpDown7_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown7_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown7_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown7_A.Name = "NumericUpDown7_A"
        Me.NumericUpDown7_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label115
        '
        Me.Label115.AccessibleDescription = Nothing
        Me.Label115.AccessibleName = Nothing
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.Font = Nothing
        Me.Label115.Name = "Label115"
        '
        'Label116
        '
        Me.Label116.AccessibleDescription = Nothing
        Me.Label116.AccessibleName = Nothing
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.Font = Nothing
        Me.Label116.Name = "Label116"
        '
        'Label117
        '
        Me.Label117.AccessibleDescription = Nothing
        Me.Label117.AccessibleName = Nothing
        resources.ApplyResources(Me.Label117, "Label117")
        Me.Label117.Font = Nothing
        Me.Label117.Name = "Label117"
        '
        'GroupBox26
        '
        Me.GroupBox26.AccessibleDescription = Nothing
        Me.GroupBox26.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox26, "GroupBox26")
        Me.GroupBox26.BackgroundImage = Nothing
        Me.GroupBox26.Controls.Add(Me.ComboBox提示音7_3)
        Me.GroupBox26.Controls.Add(Me.Label118)
        Me.GroupBox26.Controls.Add(Me.ComboBox解开两音后的响应方式7_3)
        Me.GroupBox26.Controls.Add(Me.Label119)
        Me.GroupBox26.Controls.Add(Me.ComboBox两音的组合方式7_3)
        Me.GroupBox26.Controls.Add(Me.Label120)
        Me.GroupBox26.Font = Nothing
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.TabStop = False
        '
        'ComboBox提示音7_3
        '
        Me.ComboBox提示音7_3.AccessibleDescription = Nothing
        Me.ComboBox提示音7_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音7_3, "ComboBox提示音7_3")
        Me.ComboBox提示音7_3.BackgroundImage = Nothing
        Me.ComboBox提示音7_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音7_3.Font = Nothing
        Me.ComboBox提示音7_3.FormattingEnabled = True
        Me.ComboBox提示音7_3.Name = "ComboBox提示音7_3"
        '
        'Label118
        '
        Me.Label118.AccessibleDescription = Nothing
        Me.Label118.AccessibleName = Nothing
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label118.Font = Nothing
        Me.Label118.Name = "Label118"
        '
        'ComboBox解开两音后的响应方式7_3
        '
        Me.ComboBox解开两音后的响应方式7_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式7_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式7_3, "ComboBox解开两音后的响应方式7_3")
        Me.ComboBox解开两音后的响应方式7_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式7_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式7_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式7_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式7_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式7_3.Items"), resources.GetString("ComboBox解开两音后的响应方式7_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式7_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式7_3.Items3")})
        Me.ComboBox解开两音后的响应方式7_3.Name = "ComboBox解开两音后的响应方式7_3"
        '
        'Label119
        '
        Me.Label119.AccessibleDescription = Nothing
        Me.Label119.AccessibleName = Nothing
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Font = Nothing
        Me.Label119.Name = "Label119"
        '
        'ComboBox两音的组合方式7_3
        '
        Me.ComboBox两音的组合方式7_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式7_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式7_3, "ComboBox两音的组合方式7_3")
        Me.ComboBox两音的组合方式7_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式7_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式7_3.Font = Nothing
        Me.ComboBox两音的组合方式7_3.FormattingEnabled = True
        Me.ComboBox两音的组合方式7_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式7_3.Items"), resources.GetString("ComboBox两音的组合方式7_3.Items1"), resources.GetString("ComboBox两音的组合方式7_3.Items2"), resources.GetString("ComboBox两音的组合方式7_3.Items3"), resources.GetString("ComboBox两音的组合方式7_3.Items4"), resources.GetString("ComboBox两音的组合方式7_3.Items5"), resources.GetString("ComboBox两音的组合方式7_3.Items6"), resources.GetString("ComboBox两音的组合方式7_3.Items7"), resources.GetString("ComboBox两音的组合方式7_3.Items8"), resources.GetString("ComboBox两音的组合方式7_3.Items9"), resources.GetString("ComboBox两音的组合方式7_3.Items10"), resources.GetString("ComboBox两音的组合方式7_3.Items11"), resources.GetString("ComboBox两音的组合方式7_3.Items12"), resources.GetString("ComboBox两音的组合方式7_3.Items13"), resources.GetString("ComboBox两音的组合方式7_3.Items14"), resources.GetString("ComboBox两音的组合方式7_3.Items15")})
        Me.ComboBox两音的组合方式7_3.Name = "ComboBox两音的组合方式7_3"
        '
        'Label120
        '
        Me.Label120.AccessibleDescription = Nothing
        Me.Label120.AccessibleName = Nothing
        resources.ApplyResources(Me.Label120, "Label120")
        Me.Label120.Font = Nothing
        Me.Label120.Name = "Label120"
        '
        'GroupBox27
        '
        Me.GroupBox27.AccessibleDescription = Nothing
        Me.GroupBox27.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox27, "GroupBox27")
        Me.GroupBox27.BackgroundImage = Nothing
        Me.GroupBox27.Controls.Add(Me.ComboBox提示音7_2)
        Me.GroupBox27.Controls.Add(Me.Label121)
        Me.GroupBox27.Controls.Add(Me.ComboBox解开两音后的响应方式7_2)
        Me.GroupBox27.Controls.Add(Me.Label122)
        Me.GroupBox27.Controls.Add(Me.ComboBox两音的组合方式7_2)
        Me.GroupBox27.Controls.Add(Me.Label123)
        Me.GroupBox27.Font = Nothing
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.TabStop = False
        '
        'ComboBox提示音7_2
        '
        Me.ComboBox提示音7_2.AccessibleDescription = Nothing
        Me.ComboBox提示音7_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音7_2, "ComboBox提示音7_2")
        Me.ComboBox提示音7_2.BackgroundImage = Nothing
        Me.ComboBox提示音7_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音7_2.Font = Nothing
        Me.ComboBox提示音7_2.FormattingEnabled = True
        Me.ComboBox提示音7_2.Name = "ComboBox提示音7_2"
        '
        'Label121
        '
        Me.Label121.AccessibleDescription = Nothing
        Me.Label121.AccessibleName = Nothing
        resources.ApplyResources(Me.Label121, "Label121")
        Me.Label121.Font = Nothing
        Me.Label121.Name = "Label121"
        '
        'ComboBox解开两音后的响应方式7_2
        '
        Me.ComboBox解开两音后的响应方式7_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式7_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式7_2, "ComboBox解开两音后的响应方式7_2")
        Me.ComboBox解开两音后的响应方式7_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式7_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式7_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式7_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式7_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式7_2.Items"), resources.GetString("ComboBox解开两音后的响应方式7_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式7_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式7_2.Items3")})
        Me.ComboBox解开两音后的响应方式7_2.Name = "ComboBox解开两音后的响应方式7_2"
        '
        'Label122
        '
        Me.Label122.AccessibleDescription = Nothing
        Me.Label122.AccessibleName = Nothing
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.Font = Nothing
        Me.Label122.Name = "Label122"
        '
        'ComboBox两音的组合方式7_2
        '
        Me.ComboBox两音的组合方式7_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式7_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式7_2, "ComboBox两音的组合方式7_2")
        Me.ComboBox两音的组合方式7_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式7_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式7_2.Font = Nothing
        Me.ComboBox两音的组合方式7_2.FormattingEnabled = True
        Me.ComboBox两音的组合方式7_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式7_2.Items"), resources.GetString("ComboBox两音的组合方式7_2.Items1"), resources.GetString("ComboBox两音的组合方式7_2.Items2"), resources.GetString("ComboBox两音的组合方式7_2.Items3"), resources.GetString("ComboBox两音的组合方式7_2.Items4"), resources.GetString("ComboBox两音的组合方式7_2.Items5"), resources.GetString("ComboBox两音的组合方式7_2.Items6"), resources.GetString("ComboBox两音的组合方式7_2.Items7"), resources.GetString("ComboBox两音的组合方式7_2.Items8"), resources.GetString("ComboBox两音的组合方式7_2.Items9"), resources.GetString("ComboBox两音的组合方式7_2.Items10"), resources.GetString("ComboBox两音的组合方式7_2.Items11"), resources.GetString("ComboBox两音的组合方式7_2.Items12"), resources.GetString("ComboBox两音的组合方式7_2.Items13"), resources.GetString("ComboBox两音的组合方式7_2.Items14"), resources.GetString("ComboBox两音的组合方式7_2.Items15")})
        Me.ComboBox两音的组合方式7_2.Name = "ComboBox两音的组合方式7_2"
        '
        'Label123
        '
        Me.Label123.AccessibleDescription = Nothing
        Me.Label123.AccessibleName = Nothing
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label123.Font = Nothing
        Me.Label123.Name = "Label123"
        '
        'GroupBox28
        '
        Me.GroupBox28.AccessibleDescription = Nothing
        Me.GroupBox28.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox28, "GroupBox28")
        Me.GroupBox28.BackgroundImage = Nothing
        Me.GroupBox28.Controls.Add(Me.ComboBox提示音7_1)
        Me.GroupBox28.Controls.Add(Me.Label124)
        Me.GroupBox28.Controls.Add(Me.ComboBox解开两音后的响应方式7_1)
        Me.GroupBox28.Controls.Add(Me.Label125)
        Me.GroupBox28.Controls.Add(Me.ComboBox两音的组合方式7_1)
        Me.GroupBox28.Controls.Add(Me.Label126)
        Me.GroupBox28.Font = Nothing
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.TabStop = False
        '
        'ComboBox提示音7_1
        '
        Me.ComboBox提示音7_1.AccessibleDescription = Nothing
        Me.ComboBox提示音7_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音7_1, "ComboBox提示音7_1")
        Me.ComboBox提示音7_1.BackgroundImage = Nothing
        Me.ComboBox提示音7_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音7_1.Font = Nothing
        Me.ComboBox提示音7_1.FormattingEnabled = True
        Me.ComboBox提示音7_1.Name = "ComboBox提示音7_1"
        '
        'Label124
        '
        Me.Label124.AccessibleDescription = Nothing
        Me.Label124.AccessibleName = Nothing
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.Font = Nothing
        Me.Label124.Name = "Label124"
        '
        'ComboBox解开两音后的响应方式7_1
        '
        Me.ComboBox解开两音后的响应方式7_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式7_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式7_1, "ComboBox解开两音后的响应方式7_1")
        Me.ComboBox解开两音后的响应方式7_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式7_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式7_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式7_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式7_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式7_1.Items"), resources.GetString("ComboBox解开两音后的响应方式7_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式7_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式7_1.Items3")})
        Me.ComboBox解开两音后的响应方式7_1.Name = "ComboBox解开两音后的响应方式7_1"
        '
        'Label125
        '
        Me.Label125.AccessibleDescription = Nothing
        Me.Label125.AccessibleName = Nothing
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.Font = Nothing
        Me.Label125.Name = "Label125"
        '
        'ComboBox两音的组合方式7_1
        '
        Me.ComboBox两音的组合方式7_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式7_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式7_1, "ComboBox两音的组合方式7_1")
        Me.ComboBox两音的组合方式7_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式7_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式7_1.Font = Nothing
        Me.ComboBox两音的组合方式7_1.FormattingEnabled = True
        Me.ComboBox两音的组合方式7_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式7_1.Items"), resources.GetString("ComboBox两音的组合方式7_1.Items1"), resources.GetString("ComboBox两音的组合方式7_1.Items2"), resources.GetString("ComboBox两音的组合方式7_1.Items3"), resources.GetString("ComboBox两音的组合方式7_1.Items4"), resources.GetString("ComboBox两音的组合方式7_1.Items5"), resources.GetString("ComboBox两音的组合方式7_1.Items6"), resources.GetString("ComboBox两音的组合方式7_1.Items7"), resources.GetString("ComboBox两音的组合方式7_1.Items8"), resources.GetString("ComboBox两音的组合方式7_1.Items9"), resources.GetString("ComboBox两音的组合方式7_1.Items10"), resources.GetString("ComboBox两音的组合方式7_1.Items11"), resources.GetString("ComboBox两音的组合方式7_1.Items12"), resources.GetString("ComboBox两音的组合方式7_1.Items13"), resources.GetString("ComboBox两音的组合方式7_1.Items14"), resources.GetString("ComboBox两音的组合方式7_1.Items15")})
        Me.ComboBox两音的组合方式7_1.Name = "ComboBox两音的组合方式7_1"
        '
        'Label126
        '
        Me.Label126.AccessibleDescription = Nothing
        Me.Label126.AccessibleName = Nothing
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.Font = Nothing
        Me.Label126.Name = "Label126"
        '
        'TabPage10
        '
        Me.TabPage10.AccessibleDescription = Nothing
        Me.TabPage10.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage10, "TabPage10")
        Me.TabPage10.BackgroundImage = Nothing
        Me.TabPage10.Controls.Add(Me.GroupBox29)
        Me.TabPage10.Controls.Add(Me.NumericUpDown8_D)
        Me.TabPage10.Controls.Add(Me.NumericUpDown8_C)
        Me.TabPage10.Controls.Add(Me.NumericUpDown8_B)
        Me.TabPage10.Controls.Add(Me.Label130)
        Me.TabPage10.Controls.Add(Me.NumericUpDown8_A)
        Me.TabPage10.Controls.Add(Me.Label131)
        Me.TabPage10.Controls.Add(Me.Label132)
        Me.TabPage10.Controls.Add(Me.Label133)
        Me.TabPage10.Controls.Add(Me.GroupBox30)
        Me.TabPage10.Controls.Add(Me.GroupBox31)
        Me.TabPage10.Controls.Add(Me.GroupBox32)
        Me.TabPage10.Font = Nothing
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'GroupBox29
        '
        Me.GroupBox29.AccessibleDescription = Nothing
        Me.GroupBox29.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox29, "GroupBox29")
        Me.GroupBox29.BackgroundImage = Nothing
        Me.GroupBox29.Controls.Add(Me.ComboBox提示音8_4)
        Me.GroupBox29.Controls.Add(Me.Label127)
        Me.GroupBox29.Controls.Add(Me.ComboBox解开两音后的响应方式8_4)
        Me.GroupBox29.Controls.Add(Me.Label128)
        Me.GroupBox29.Controls.Add(Me.ComboBox两音的组合方式8_4)
        Me.GroupBox29.Controls.Add(Me.Label129)
        Me.GroupBox29.Font = Nothing
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.TabStop = False
        '
        'ComboBox提示音8_4
        '
        Me.ComboBox提示音8_4.AccessibleDescription = Nothing
        Me.ComboBox提示音8_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音8_4, "ComboBox提示音8_4")
        Me.ComboBox提示音8_4.BackgroundImage = Nothing
        Me.ComboBox提示音8_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音8_4.Font = Nothing
        Me.ComboBox提示音8_4.FormattingEnabled = True
        Me.ComboBox提示音8_4.Name = "ComboBox提示音8_4"
        '
        'Label127
        '
        Me.Label127.AccessibleDescription = Nothing
        Me.Label127.AccessibleName = Nothing
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.Font = Nothing
        Me.Label127.Name = "Label127"
        '
        'ComboBox解开两音后的响应方式8_4
        '
        Me.ComboBox解开两音后的响应方式8_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式8_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式8_4, "ComboBox解开两音后的响应方式8_4")
        Me.ComboBox解开两音后的响应方式8_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式8_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式8_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式8_4.FormattingEnabled = True
    End Sub
End Class
