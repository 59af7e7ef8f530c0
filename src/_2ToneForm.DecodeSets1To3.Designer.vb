Partial Public Class _2ToneForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDecodeSets1To3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_2ToneForm))
        Me.ComboBox两音的组合方式1_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式1_3.Items"), resources.GetString("ComboBox两音的组合方式1_3.Items1"), resources.GetString("ComboBox两音的组合方式1_3.Items2"), resources.GetString("ComboBox两音的组合方式1_3.Items3"), resources.GetString("ComboBox两音的组合方式1_3.Items4"), resources.GetString("ComboBox两音的组合方式1_3.Items5"), resources.GetString("ComboBox两音的组合方式1_3.Items6"), resources.GetString("ComboBox两音的组合方式1_3.Items7"), resources.GetString("ComboBox两音的组合方式1_3.Items8"), resources.GetString("ComboBox两音的组合方式1_3.Items9"), resources.GetString("ComboBox两音的组合方式1_3.Items10"), resources.GetString("ComboBox两音的组合方式1_3.Items11"), resources.GetString("ComboBox两音的组合方式1_3.Items12"), resources.GetString("ComboBox两音的组合方式1_3.Items13"), resources.GetString("ComboBox两音的组合方式1_3.Items14"), resources.GetString("ComboBox两音的组合方式1_3.Items15")})
        Me.ComboBox两音的组合方式1_3.Name = "ComboBox两音的组合方式1_3"
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Font = Nothing
        Me.Label10.Name = "Label10"
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.ComboBox提示音1_2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ComboBox解开两音后的响应方式1_2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ComboBox两音的组合方式1_2)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        Me.ComboBox提示音1_2.AccessibleDescription = Nothing
        Me.ComboBox提示音1_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音1_2, "ComboBox提示音1_2")
        Me.ComboBox提示音1_2.BackgroundImage = Nothing
        Me.ComboBox提示音1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音1_2.Font = Nothing
        Me.ComboBox提示音1_2.FormattingEnabled = True
        Me.ComboBox提示音1_2.Name = "ComboBox提示音1_2"
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        Me.ComboBox解开两音后的响应方式1_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式1_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式1_2, "ComboBox解开两音后的响应方式1_2")
        Me.ComboBox解开两音后的响应方式1_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式1_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式1_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式1_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式1_2.Items"), resources.GetString("ComboBox解开两音后的响应方式1_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式1_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式1_2.Items3")})
        Me.ComboBox解开两音后的响应方式1_2.Name = "ComboBox解开两音后的响应方式1_2"
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        Me.ComboBox两音的组合方式1_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式1_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式1_2, "ComboBox两音的组合方式1_2")
        Me.ComboBox两音的组合方式1_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式1_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式1_2.Font = Nothing
        Me.ComboBox两音的组合方式1_2.FormattingEnabled = True
        Me.ComboBox两音的组合方式1_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式1_2.Items"), resources.GetString("ComboBox两音的组合方式1_2.Items1"), resources.GetString("ComboBox两音的组合方式1_2.Items2"), resources.GetString("ComboBox两音的组合方式1_2.Items3"), resources.GetString("ComboBox两音的组合方式1_2.Items4"), resources.GetString("ComboBox两音的组合方式1_2.Items5"), resources.GetString("ComboBox两音的组合方式1_2.Items6"), resources.GetString("ComboBox两音的组合方式1_2.Items7"), resources.GetString("ComboBox两音的组合方式1_2.Items8"), resources.GetString("ComboBox两音的组合方式1_2.Items9"), resources.GetString("ComboBox两音的组合方式1_2.Items10"), resources.GetString("ComboBox两音的组合方式1_2.Items11"), resources.GetString("ComboBox两音的组合方式1_2.Items12"), resources.GetString("ComboBox两音的组合方式1_2.Items13"), resources.GetString("ComboBox两音的组合方式1_2.Items14"), resources.GetString("ComboBox两音的组合方式1_2.Items15")})
        Me.ComboBox两音的组合方式1_2.Name = "ComboBox两音的组合方式1_2"
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.ComboBox提示音1_1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox解开两音后的响应方式1_1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox两音的组合方式1_1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        Me.ComboBox提示音1_1.AccessibleDescription = Nothing
        Me.ComboBox提示音1_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音1_1, "ComboBox提示音1_1")
        Me.ComboBox提示音1_1.BackgroundImage = Nothing
        Me.ComboBox提示音1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音1_1.Font = Nothing
        Me.ComboBox提示音1_1.FormattingEnabled = True
        Me.ComboBox提示音1_1.Name = "ComboBox提示音1_1"
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        Me.ComboBox解开两音后的响应方式1_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式1_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式1_1, "ComboBox解开两音后的响应方式1_1")
        Me.ComboBox解开两音后的响应方式1_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式1_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式1_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式1_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式1_1.Items"), resources.GetString("ComboBox解开两音后的响应方式1_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式1_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式1_1.Items3")})
        Me.ComboBox解开两音后的响应方式1_1.Name = "ComboBox解开两音后的响应方式1_1"
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        Me.ComboBox两音的组合方式1_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式1_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式1_1, "ComboBox两音的组合方式1_1")
        Me.ComboBox两音的组合方式1_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式1_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式1_1.Font = Nothing
        Me.ComboBox两音的组合方式1_1.FormattingEnabled = True
        Me.ComboBox两音的组合方式1_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式1_1.Items"), resources.GetString("ComboBox两音的组合方式1_1.Items1"), resources.GetString("ComboBox两音的组合方式1_1.Items2"), resources.GetString("ComboBox两音的组合方式1_1.Items3"), resources.GetString("ComboBox两音的组合方式1_1.Items4"), resources.GetString("ComboBox两音的组合方式1_1.Items5"), resources.GetString("ComboBox两音的组合方式1_1.Items6"), resources.GetString("ComboBox两音的组合方式1_1.Items7"), resources.GetString("ComboBox两音的组合方式1_1.Items8"), resources.GetString("ComboBox两音的组合方式1_1.Items9"), resources.GetString("ComboBox两音的组合方式1_1.Items10"), resources.GetString("ComboBox两音的组合方式1_1.Items11"), resources.GetString("ComboBox两音的组合方式1_1.Items12"), resources.GetString("ComboBox两音的组合方式1_1.Items13"), resources.GetString("ComboBox两音的组合方式1_1.Items14"), resources.GetString("ComboBox两音的组合方式1_1.Items15")})
        Me.ComboBox两音的组合方式1_1.Name = "ComboBox两音的组合方式1_1"
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        Me.TabPage4.AccessibleDescription = Nothing
        Me.TabPage4.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.BackgroundImage = Nothing
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_D)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_C)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_B)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.NumericUpDown2_A)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Font = Nothing
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.GroupBox5.AccessibleDescription = Nothing
        Me.GroupBox5.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.BackgroundImage = Nothing
        Me.GroupBox5.Controls.Add(Me.ComboBox提示音2_4)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.ComboBox解开两音后的响应方式2_4)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.ComboBox两音的组合方式2_4)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Font = Nothing
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        Me.ComboBox提示音2_4.AccessibleDescription = Nothing
        Me.ComboBox提示音2_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音2_4, "ComboBox提示音2_4")
        Me.ComboBox提示音2_4.BackgroundImage = Nothing
        Me.ComboBox提示音2_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音2_4.Font = Nothing
        Me.ComboBox提示音2_4.FormattingEnabled = True
        Me.ComboBox提示音2_4.Name = "ComboBox提示音2_4"
        Me.Label19.AccessibleDescription = Nothing
        Me.Label19.AccessibleName = Nothing
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Font = Nothing
        Me.Label19.Name = "Label19"
        Me.ComboBox解开两音后的响应方式2_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式2_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式2_4, "ComboBox解开两音后的响应方式2_4")
        Me.ComboBox解开两音后的响应方式2_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式2_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式2_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式2_4.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式2_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式2_4.Items"), resources.GetString("ComboBox解开两音后的响应方式2_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式2_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式2_4.Items3")})
        Me.ComboBox解开两音后的响应方式2_4.Name = "ComboBox解开两音后的响应方式2_4"
        Me.Label20.AccessibleDescription = Nothing
        Me.Label20.AccessibleName = Nothing
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Font = Nothing
        Me.Label20.Name = "Label20"
        Me.ComboBox两音的组合方式2_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式2_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式2_4, "ComboBox两音的组合方式2_4")
        Me.ComboBox两音的组合方式2_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式2_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式2_4.Font = Nothing
        Me.ComboBox两音的组合方式2_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式2_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式2_4.Items"), resources.GetString("ComboBox两音的组合方式2_4.Items1"), resources.GetString("ComboBox两音的组合方式2_4.Items2"), resources.GetString("ComboBox两音的组合方式2_4.Items3"), resources.GetString("ComboBox两音的组合方式2_4.Items4"), resources.GetString("ComboBox两音的组合方式2_4.Items5"), resources.GetString("ComboBox两音的组合方式2_4.Items6"), resources.GetString("ComboBox两音的组合方式2_4.Items7"), resources.GetString("ComboBox两音的组合方式2_4.Items8"), resources.GetString("ComboBox两音的组合方式2_4.Items9"), resources.GetString("ComboBox两音的组合方式2_4.Items10"), resources.GetString("ComboBox两音的组合方式2_4.Items11"), resources.GetString("ComboBox两音的组合方式2_4.Items12"), resources.GetString("ComboBox两音的组合方式2_4.Items13"), resources.GetString("ComboBox两音的组合方式2_4.Items14"), resources.GetString("ComboBox两音的组合方式2_4.Items15")})
        Me.ComboBox两音的组合方式2_4.Name = "ComboBox两音的组合方式2_4"
        Me.Label21.AccessibleDescription = Nothing
        Me.Label21.AccessibleName = Nothing
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Font = Nothing
        Me.Label21.Name = "Label21"
        Me.NumericUpDown2_D.AccessibleDescription = Nothing
        Me.NumericUpDown2_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown2_D, "NumericUpDown2_D")
        Me.NumericUpDown2_D.DecimalPlaces = 1
        Me.NumericUpDown2_D.Font = Nothing
        Me.NumericUpDown2_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown2_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown2_D.Name = "NumericUpDown2_D"
        Me.NumericUpDown2_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown2_C.AccessibleDescription = Nothing
        Me.NumericUpDown2_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown2_C, "NumericUpDown2_C")
        Me.NumericUpDown2_C.DecimalPlaces = 1
        Me.NumericUpDown2_C.Font = Nothing
        Me.NumericUpDown2_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown2_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown2_C.Name = "NumericUpDown2_C"
        Me.NumericUpDown2_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown2_B.AccessibleDescription = Nothing
        Me.NumericUpDown2_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown2_B, "NumericUpDown2_B")
        Me.NumericUpDown2_B.DecimalPlaces = 1
        Me.NumericUpDown2_B.Font = Nothing
        Me.NumericUpDown2_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown2_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown2_B.Name = "NumericUpDown2_B"
        Me.NumericUpDown2_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.Label22.AccessibleDescription = Nothing
        Me.Label22.AccessibleName = Nothing
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Font = Nothing
        Me.Label22.Name = "Label22"
        Me.NumericUpDown2_A.AccessibleDescription = Nothing
        Me.NumericUpDown2_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown2_A, "NumericUpDown2_A")
        Me.NumericUpDown2_A.DecimalPlaces = 1
        Me.NumericUpDown2_A.Font = Nothing
        Me.NumericUpDown2_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown2_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown2_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown2_A.Name = "NumericUpDown2_A"
        Me.NumericUpDown2_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.Label23.AccessibleDescription = Nothing
        Me.Label23.AccessibleName = Nothing
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Font = Nothing
        Me.Label23.Name = "Label23"
        Me.Label24.AccessibleDescription = Nothing
        Me.Label24.AccessibleName = Nothing
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Font = Nothing
        Me.Label24.Name = "Label24"
        Me.Label25.AccessibleDescription = Nothing
        Me.Label25.AccessibleName = Nothing
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Font = Nothing
        Me.Label25.Name = "Label25"
        Me.GroupBox6.AccessibleDescription = Nothing
        Me.GroupBox6.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.BackgroundImage = Nothing
        Me.GroupBox6.Controls.Add(Me.ComboBox提示音2_3)
        Me.GroupBox6.Controls.Add(Me.Label26)
        Me.GroupBox6.Controls.Add(Me.ComboBox解开两音后的响应方式2_3)
        Me.GroupBox6.Controls.Add(Me.Label27)
        Me.GroupBox6.Controls.Add(Me.ComboBox两音的组合方式2_3)
        Me.GroupBox6.Controls.Add(Me.Label28)
        Me.GroupBox6.Font = Nothing
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        Me.ComboBox提示音2_3.AccessibleDescription = Nothing
        Me.ComboBox提示音2_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音2_3, "ComboBox提示音2_3")
        Me.ComboBox提示音2_3.BackgroundImage = Nothing
        Me.ComboBox提示音2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音2_3.Font = Nothing
        Me.ComboBox提示音2_3.FormattingEnabled = True
        Me.ComboBox提示音2_3.Name = "ComboBox提示音2_3"
        Me.Label26.AccessibleDescription = Nothing
        Me.Label26.AccessibleName = Nothing
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Font = Nothing
        Me.Label26.Name = "Label26"
        Me.ComboBox解开两音后的响应方式2_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式2_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式2_3, "ComboBox解开两音后的响应方式2_3")
        Me.ComboBox解开两音后的响应方式2_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式2_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式2_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式2_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式2_3.Items"), resources.GetString("ComboBox解开两音后的响应方式2_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式2_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式2_3.Items3")})
        Me.ComboBox解开两音后的响应方式2_3.Name = "ComboBox解开两音后的响应方式2_3"
        Me.Label27.AccessibleDescription = Nothing
        Me.Label27.AccessibleName = Nothing
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Font = Nothing
        Me.Label27.Name = "Label27"
        Me.ComboBox两音的组合方式2_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式2_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式2_3, "ComboBox两音的组合方式2_3")
        Me.ComboBox两音的组合方式2_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式2_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式2_3.Font = Nothing
        Me.ComboBox两音的组合方式2_3.FormattingEnabled = True
        Me.ComboBox两音的组合方式2_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式2_3.Items"), resources.GetString("ComboBox两音的组合方式2_3.Items1"), resources.GetString("ComboBox两音的组合方式2_3.Items2"), resources.GetString("ComboBox两音的组合方式2_3.Items3"), resources.GetString("ComboBox两音的组合方式2_3.Items4"), resources.GetString("ComboBox两音的组合方式2_3.Items5"), resources.GetString("ComboBox两音的组合方式2_3.Items6"), resources.GetString("ComboBox两音的组合方式2_3.Items7"), resources.GetString("ComboBox两音的组合方式2_3.Items8"), resources.GetString("ComboBox两音的组合方式2_3.Items9"), resources.GetString("ComboBox两音的组合方式2_3.Items10"), resources.GetString("ComboBox两音的组合方式2_3.Items11"), resources.GetString("ComboBox两音的组合方式2_3.Items12"), resources.GetString("ComboBox两音的组合方式2_3.Items13"), resources.GetString("ComboBox两音的组合方式2_3.Items14"), resources.GetString("ComboBox两音的组合方式2_3.Items15")})
        Me.ComboBox两音的组合方式2_3.Name = "ComboBox两音的组合方式2_3"
        Me.Label28.AccessibleDescription = Nothing
        Me.Label28.AccessibleName = Nothing
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Font = Nothing
        Me.Label28.Name = "Label28"
        Me.GroupBox7.AccessibleDescription = Nothing
        Me.GroupBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.BackgroundImage = Nothing
        Me.GroupBox7.Controls.Add(Me.ComboBox提示音2_2)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.ComboBox解开两音后的响应方式2_2)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.ComboBox两音的组合方式2_2)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Font = Nothing
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        Me.ComboBox提示音2_2.AccessibleDescription = Nothing
        Me.ComboBox提示音2_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音2_2, "ComboBox提示音2_2")
        Me.ComboBox提示音2_2.BackgroundImage = Nothing
        Me.ComboBox提示音2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音2_2.Font = Nothing
        Me.ComboBox提示音2_2.FormattingEnabled = True
        Me.ComboBox提示音2_2.Name = "ComboBox提示音2_2"
        Me.Label29.AccessibleDescription = Nothing
        Me.Label29.AccessibleName = Nothing
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Font = Nothing
        Me.Label29.Name = "Label29"
        Me.ComboBox解开两音后的响应方式2_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式2_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式2_2, "ComboBox解开两音后的响应方式2_2")
        Me.ComboBox解开两音后的响应方式2_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式2_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式2_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式2_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式2_2.Items"), resources.GetString("ComboBox解开两音后的响应方式2_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式2_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式2_2.Items3")})
        Me.ComboBox解开两音后的响应方式2_2.Name = "ComboBox解开两音后的响应方式2_2"
        Me.Label30.AccessibleDescription = Nothing
        Me.Label30.AccessibleName = Nothing
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Font = Nothing
        Me.Label30.Name = "Label30"
        Me.ComboBox两音的组合方式2_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式2_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式2_2, "ComboBox两音的组合方式2_2")
        Me.ComboBox两音的组合方式2_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式2_2.Font = Nothing
        Me.ComboBox两音的组合方式2_2.FormattingEnabled = True
        Me.ComboBox两音的组合方式2_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式2_2.Items"), resources.GetString("ComboBox两音的组合方式2_2.Items1"), resources.GetString("ComboBox两音的组合方式2_2.Items2"), resources.GetString("ComboBox两音的组合方式2_2.Items3"), resources.GetString("ComboBox两音的组合方式2_2.Items4"), resources.GetString("ComboBox两音的组合方式2_2.Items5"), resources.GetString("ComboBox两音的组合方式2_2.Items6"), resources.GetString("ComboBox两音的组合方式2_2.Items7"), resources.GetString("ComboBox两音的组合方式2_2.Items8"), resources.GetString("ComboBox两音的组合方式2_2.Items9"), resources.GetString("ComboBox两音的组合方式2_2.Items10"), resources.GetString("ComboBox两音的组合方式2_2.Items11"), resources.GetString("ComboBox两音的组合方式2_2.Items12"), resources.GetString("ComboBox两音的组合方式2_2.Items13"), resources.GetString("ComboBox两音的组合方式2_2.Items14"), resources.GetString("ComboBox两音的组合方式2_2.Items15")})
        Me.ComboBox两音的组合方式2_2.Name = "ComboBox两音的组合方式2_2"
        Me.Label31.AccessibleDescription = Nothing
        Me.Label31.AccessibleName = Nothing
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Font = Nothing
        Me.Label31.Name = "Label31"
        Me.GroupBox8.AccessibleDescription = Nothing
        Me.GroupBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.BackgroundImage = Nothing
        Me.GroupBox8.Controls.Add(Me.ComboBox提示音2_1)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.ComboBox解开两音后的响应方式2_1)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.ComboBox两音的组合方式2_1)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Font = Nothing
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.TabStop = False
        Me.ComboBox提示音2_1.AccessibleDescription = Nothing
        Me.ComboBox提示音2_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音2_1, "ComboBox提示音2_1")
        Me.ComboBox提示音2_1.BackgroundImage = Nothing
        Me.ComboBox提示音2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音2_1.Font = Nothing
        Me.ComboBox提示音2_1.FormattingEnabled = True
        Me.ComboBox提示音2_1.Name = "ComboBox提示音2_1"
        Me.Label32.AccessibleDescription = Nothing
        Me.Label32.AccessibleName = Nothing
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Font = Nothing
        Me.Label32.Name = "Label32"
        Me.ComboBox解开两音后的响应方式2_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式2_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式2_1, "ComboBox解开两音后的响应方式2_1")
        Me.ComboBox解开两音后的响应方式2_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式2_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式2_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式2_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式2_1.Items"), resources.GetString("ComboBox解开两音后的响应方式2_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式2_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式2_1.Items3")})
        Me.ComboBox解开两音后的响应方式2_1.Name = "ComboBox解开两音后的响应方式2_1"
        Me.Label33.AccessibleDescription = Nothing
        Me.Label33.AccessibleName = Nothing
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Font = Nothing
        Me.Label33.Name = "Label33"
        Me.ComboBox两音的组合方式2_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式2_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式2_1, "ComboBox两音的组合方式2_1")
        Me.ComboBox两音的组合方式2_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式2_1.Font = Nothing
        Me.ComboBox两音的组合方式2_1.FormattingEnabled = True
        Me.ComboBox两音的组合方式2_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式2_1.Items"), resources.GetString("ComboBox两音的组合方式2_1.Items1"), resources.GetString("ComboBox两音的组合方式2_1.Items2"), resources.GetString("ComboBox两音的组合方式2_1.Items3"), resources.GetString("ComboBox两音的组合方式2_1.Items4"), resources.GetString("ComboBox两音的组合方式2_1.Items5"), resources.GetString("ComboBox两音的组合方式2_1.Items6"), resources.GetString("ComboBox两音的组合方式2_1.Items7"), resources.GetString("ComboBox两音的组合方式2_1.Items8"), resources.GetString("ComboBox两音的组合方式2_1.Items9"), resources.GetString("ComboBox两音的组合方式2_1.Items10"), resources.GetString("ComboBox两音的组合方式2_1.Items11"), resources.GetString("ComboBox两音的组合方式2_1.Items12"), resources.GetString("ComboBox两音的组合方式2_1.Items13"), resources.GetString("ComboBox两音的组合方式2_1.Items14"), resources.GetString("ComboBox两音的组合方式2_1.Items15")})
        Me.ComboBox两音的组合方式2_1.Name = "ComboBox两音的组合方式2_1"
        Me.Label34.AccessibleDescription = Nothing
        Me.Label34.AccessibleName = Nothing
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Font = Nothing
        Me.Label34.Name = "Label34"
        Me.TabPage5.AccessibleDescription = Nothing
        Me.TabPage5.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.BackgroundImage = Nothing
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Controls.Add(Me.NumericUpDown3_D)
        Me.TabPage5.Controls.Add(Me.NumericUpDown3_C)
        Me.TabPage5.Controls.Add(Me.NumericUpDown3_B)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.NumericUpDown3_A)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox11)
        Me.TabPage5.Controls.Add(Me.GroupBox12)
        Me.TabPage5.Font = Nothing
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        Me.GroupBox9.AccessibleDescription = Nothing
        Me.GroupBox9.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.BackgroundImage = Nothing
        Me.GroupBox9.Controls.Add(Me.ComboBox提示音3_4)
        Me.GroupBox9.Controls.Add(Me.Label35)
        Me.GroupBox9.Controls.Add(Me.ComboBox解开两音后的响应方式3_4)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.ComboBox两音的组合方式3_4)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Font = Nothing
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        Me.ComboBox提示音3_4.AccessibleDescription = Nothing
        Me.ComboBox提示音3_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音3_4, "ComboBox提示音3_4")
        Me.ComboBox提示音3_4.BackgroundImage = Nothing
        Me.ComboBox提示音3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音3_4.Font = Nothing
        Me.ComboBox提示音3_4.FormattingEnabled = True
        Me.ComboBox提示音3_4.Name = "ComboBox提示音3_4"
        Me.Label35.AccessibleDescription = Nothing
        Me.Label35.AccessibleName = Nothing
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Font = Nothing
        Me.Label35.Name = "Label35"
        Me.ComboBox解开两音后的响应方式3_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式3_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式3_4, "ComboBox解开两音后的响应方式3_4")
        Me.ComboBox解开两音后的响应方式3_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式3_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式3_4.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式3_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式3_4.Items"), resources.GetString("ComboBox解开两音后的响应方式3_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式3_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式3_4.Items3")})
        Me.ComboBox解开两音后的响应方式3_4.Name = "ComboBox解开两音后的响应方式3_4"
        Me.Label36.AccessibleDescription = Nothing
        Me.Label36.AccessibleName = Nothing
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Font = Nothing
        Me.Label36.Name = "Label36"
        Me.ComboBox两音的组合方式3_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式3_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式3_4, "ComboBox两音的组合方式3_4")
        Me.ComboBox两音的组合方式3_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式3_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式3_4.Font = Nothing
        Me.ComboBox两音的组合方式3_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式3_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式3_4.Items"), resources.GetString("ComboBox两音的组合方式3_4.Items1"), resources.GetString("ComboBox两音的组合方式3_4.Items2"), resources.GetString("ComboBox两音的组合方式3_4.Items3"), resources.GetString("ComboBox两音的组合方式3_4.Items4"), resources.GetString("ComboBox两音的组合方式3_4.Items5"), resources.GetString("ComboBox两音的组合方式3_4.Items6"), resources.GetString("ComboBox两音的组合方式3_4.Items7"), resources.GetString("ComboBox两音的组合方式3_4.Items8"), resources.GetString("ComboBox两音的组合方式3_4.Items9"), resources.GetString("ComboBox两音的组合方式3_4.Items10"), resources.GetString("ComboBox两音的组合方式3_4.Items11"), resources.GetString("ComboBox两音的组合方式3_4.Items12"), resources.GetString("ComboBox两音的组合方式3_4.Items13"), resources.GetString("ComboBox两音的组合方式3_4.Items14"), resources.GetString("ComboBox两音的组合方式3_4.Items15")})
        Me.ComboBox两音的组合方式3_4.Name = "ComboBox两音的组合方式3_4"
        Me.Label37.AccessibleDescription = Nothing
        Me.Label37.AccessibleName = Nothing
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Font = Nothing
        Me.Label37.Name = "Label37"
        Me.NumericUpDown3_D.AccessibleDescription = Nothing
        Me.NumericUpDown3_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown3_D, "NumericUpDown3_D")
        Me.NumericUpDown3_D.DecimalPlaces = 1
        Me.NumericUpDown3_D.Font = Nothing
        Me.NumericUpDown3_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown3_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown3_D.Name = "NumericUpDown3_D"
        Me.NumericUpDown3_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown3_C.AccessibleDescription = Nothing
        Me.NumericUpDown3_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown3_C, "NumericUpDown3_C")
        Me.NumericUpDown3_C.DecimalPlaces = 1
        Me.NumericUpDown3_C.Font = Nothing
        Me.NumericUpDown3_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown3_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown3_C.Name = "NumericUpDown3_C"
        Me.NumericUpDown3_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown3_B.AccessibleDescription = Nothing
        Me.NumericUpDown3_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown3_B, "NumericUpDown3_B")
        Me.NumericUpDown3_B.DecimalPlaces = 1
        Me.NumericUpDown3_B.Font = Nothing
        Me.NumericUpDown3_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown3_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown3_B.Name = "NumericUpDown3_B"
        Me.NumericUpDown3_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.Label38.AccessibleDescription = Nothing
        Me.Label38.AccessibleName = Nothing
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Font = Nothing
        Me.Label38.Name = "Label38"
        Me.NumericUpDown3_A.AccessibleDescription = Nothing
        Me.NumericUpDown3_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown3_A, "NumericUpDown3_A")
        Me.NumericUpDown3_A.DecimalPlaces = 1
        Me.NumericUpDown3_A.Font = Nothing
        Me.NumericUpDown3_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown3_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown3_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown3_A.Name = "NumericUpDown3_A"
        Me.NumericUpDown3_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.Label39.AccessibleDescription = Nothing
        Me.Label39.AccessibleName = Nothing
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Font = Nothing
        Me.Label39.Name = "Label39"
        Me.Label40.AccessibleDescription = Nothing
        Me.Label40.AccessibleName = Nothing
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Font = Nothing
        Me.Label40.Name = "Label40"
        Me.Label41.AccessibleDescription = Nothing
        Me.Label41.AccessibleName = Nothing
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Font = Nothing
        Me.Label41.Name = "Label41"
        Me.GroupBox10.AccessibleDescription = Nothing
        Me.GroupBox10.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.BackgroundImage = Nothing
        Me.GroupBox10.Controls.Add(Me.ComboBox提示音3_3)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.ComboBox解开两音后的响应方式3_3)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.ComboBox两音的组合方式3_3)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Font = Nothing
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        Me.ComboBox提示音3_3.AccessibleDescription = Nothing
        Me.ComboBox提示音3_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音3_3, "ComboBox提示音3_3")
        Me.ComboBox提示音3_3.BackgroundImage = Nothing
        Me.ComboBox提示音3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音3_3.Font = Nothing
        Me.ComboBox提示音3_3.FormattingEnabled = True
        Me.ComboBox提示音3_3.Name = "ComboBox提示音3_3"
        Me.Label42.AccessibleDescription = Nothing
        Me.Label42.AccessibleName = Nothing
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Font = Nothing
        Me.Label42.Name = "Label42"
        Me.ComboBox解开两音后的响应方式3_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式3_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式3_3, "ComboBox解开两音后的响应方式3_3")
        Me.ComboBox解开两音后的响应方式3_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式3_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式3_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式3_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式3_3.Items"), resources.GetString("ComboBox解开两音后的响应方式3_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式3_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式3_3.Items3")})
        Me.ComboBox解开两音后的响应方式3_3.Name = "ComboBox解开两音后的响应方式3_3"
        Me.Label43.AccessibleDescription = Nothing
        Me.Label43.AccessibleName = Nothing
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Font = Nothing
        Me.Label43.Name = "Label43"
        Me.ComboBox两音的组合方式3_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式3_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式3_3, "ComboBox两音的组合方式3_3")
        Me.ComboBox两音的组合方式3_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式3_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式3_3.Font = Nothing
        Me.ComboBox两音的组合方式3_3.FormattingEnabled = True
        Me.ComboBox两音的组合方式3_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式3_3.Items"), resources.GetString("ComboBox两音的组合方式3_3.Items1"), resources.GetString("ComboBox两音的组合方式3_3.Items2"), resources.GetString("ComboBox两音的组合方式3_3.Items3"), resources.GetString("ComboBox两音的组合方式3_3.Items4"), resources.GetString("ComboBox两音的组合方式3_3.Items5"), resources.GetString("ComboBox两音的组合方式3_3.Items6"), resources.GetString("ComboBox两音的组合方式3_3.Items7"), resources.GetString("ComboBox两音的组合方式3_3.Items8"), resources.GetString("ComboBox两音的组合方式3_3.Items9"), resources.GetString("ComboBox两音的组合方式3_3.Items10"), resources.GetString("ComboBox两音的组合方式3_3.Items11"), resources.GetString("ComboBox两音的组合方式3_3.Items12"), resources.GetString("ComboBox两音的组合方式3_3.Items13"), resources.GetString("ComboBox两音的组合方式3_3.Items14"), resources.GetString("ComboBox两音的组合方式3_3.Items15")})
        Me.ComboBox两音的组合方式3_3.Name = "ComboBox两音的组合方式3_3"
        Me.Label44.AccessibleDescription = Nothing
        Me.Label44.AccessibleName = Nothing
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Font = Nothing
        Me.Label44.Name = "Label44"
        Me.GroupBox11.AccessibleDescription = Nothing
        Me.GroupBox11.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.BackgroundImage = Nothing
        Me.GroupBox11.Controls.Add(Me.ComboBox提示音3_2)
        Me.GroupBox11.Controls.Add(Me.Label45)
        Me.GroupBox11.Controls.Add(Me.ComboBox解开两音后的响应方式3_2)
        Me.GroupBox11.Controls.Add(Me.Label46)
        Me.GroupBox11.Controls.Add(Me.ComboBox两音的组合方式3_2)
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Font = Nothing
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.TabStop = False
        Me.ComboBox提示音3_2.AccessibleDescription = Nothing
        Me.ComboBox提示音3_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音3_2, "ComboBox提示音3_2")
        Me.ComboBox提示音3_2.BackgroundImage = Nothing
        Me.ComboBox提示音3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音3_2.Font = Nothing
        Me.ComboBox提示音3_2.FormattingEnabled = True
        Me.ComboBox提示音3_2.Name = "ComboBox提示音3_2"
        Me.Label45.AccessibleDescription = Nothing
        Me.Label45.AccessibleName = Nothing
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Font = Nothing
        Me.Label45.Name = "Label45"
        Me.ComboBox解开两音后的响应方式3_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式3_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式3_2, "ComboBox解开两音后的响应方式3_2")
        Me.ComboBox解开两音后的响应方式3_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式3_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式3_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式3_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式3_2.Items"), resources.GetString("ComboBox解开两音后的响应方式3_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式3_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式3_2.Items3")})
        Me.ComboBox解开两音后的响应方式3_2.Name = "ComboBox解开两音后的响应方式3_2"
        Me.Label46.AccessibleDescription = Nothing
        Me.Label46.AccessibleName = Nothing
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Font = Nothing
        Me.Label46.Name = "Label46"
        Me.ComboBox两音的组合方式3_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式3_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式3_2, "ComboBox两音的组合方式3_2")
        Me.ComboBox两音的组合方式3_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式3_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式3_2.Font = Nothing
        Me.ComboBox两音的组合方式3_2.FormattingEnabled = True
    End Sub

End Class
