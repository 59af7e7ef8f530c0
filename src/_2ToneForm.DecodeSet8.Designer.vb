Imports System.ComponentModel
Partial Public Class _2ToneForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDecodeSet8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_2ToneForm))
        Me.ComboBox解开两音后的响应方式8_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式8_4.Items"), resources.GetString("ComboBox解开两音后的响应方式8_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式8_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式8_4.Items3")})
        Me.ComboBox解开两音后的响应方式8_4.Name = "ComboBox解开两音后的响应方式8_4"
        Me.Label128.AccessibleDescription = Nothing
        Me.Label128.AccessibleName = Nothing
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.Font = Nothing
        Me.Label128.Name = "Label128"
        Me.ComboBox两音的组合方式8_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式8_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式8_4, "ComboBox两音的组合方式8_4")
        Me.ComboBox两音的组合方式8_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式8_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式8_4.Font = Nothing
        Me.ComboBox两音的组合方式8_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式8_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式8_4.Items"), resources.GetString("ComboBox两音的组合方式8_4.Items1"), resources.GetString("ComboBox两音的组合方式8_4.Items2"), resources.GetString("ComboBox两音的组合方式8_4.Items3"), resources.GetString("ComboBox两音的组合方式8_4.Items4"), resources.GetString("ComboBox两音的组合方式8_4.Items5"), resources.GetString("ComboBox两音的组合方式8_4.Items6"), resources.GetString("ComboBox两音的组合方式8_4.Items7"), resources.GetString("ComboBox两音的组合方式8_4.Items8"), resources.GetString("ComboBox两音的组合方式8_4.Items9"), resources.GetString("ComboBox两音的组合方式8_4.Items10"), resources.GetString("ComboBox两音的组合方式8_4.Items11"), resources.GetString("ComboBox两音的组合方式8_4.Items12"), resources.GetString("ComboBox两音的组合方式8_4.Items13"), resources.GetString("ComboBox两音的组合方式8_4.Items14"), resources.GetString("ComboBox两音的组合方式8_4.Items15")})
        Me.ComboBox两音的组合方式8_4.Name = "ComboBox两音的组合方式8_4"
        Me.Label129.AccessibleDescription = Nothing
        Me.Label129.AccessibleName = Nothing
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Font = Nothing
        Me.Label129.Name = "Label129"
        Me.NumericUpDown8_D.AccessibleDescription = Nothing
        Me.NumericUpDown8_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown8_D, "NumericUpDown8_D")
        Me.NumericUpDown8_D.DecimalPlaces = 1
        Me.NumericUpDown8_D.Font = Nothing
        Me.NumericUpDown8_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown8_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown8_D.Name = "NumericUpDown8_D"
        Me.NumericUpDown8_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown8_C.AccessibleDescription = Nothing
        Me.NumericUpDown8_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown8_C, "NumericUpDown8_C")
        Me.NumericUpDown8_C.DecimalPlaces = 1
        Me.NumericUpDown8_C.Font = Nothing
        Me.NumericUpDown8_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown8_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown8_C.Name = "NumericUpDown8_C"
        Me.NumericUpDown8_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown8_B.AccessibleDescription = Nothing
        Me.NumericUpDown8_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown8_B, "NumericUpDown8_B")
        Me.NumericUpDown8_B.DecimalPlaces = 1
        Me.NumericUpDown8_B.Font = Nothing
        Me.NumericUpDown8_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown8_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown8_B.Name = "NumericUpDown8_B"
        Me.NumericUpDown8_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.Label130.AccessibleDescription = Nothing
        Me.Label130.AccessibleName = Nothing
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.Font = Nothing
        Me.Label130.Name = "Label130"
        Me.NumericUpDown8_A.AccessibleDescription = Nothing
        Me.NumericUpDown8_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown8_A, "NumericUpDown8_A")
        Me.NumericUpDown8_A.DecimalPlaces = 1
        Me.NumericUpDown8_A.Font = Nothing
        Me.NumericUpDown8_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown8_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown8_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown8_A.Name = "NumericUpDown8_A"
        Me.NumericUpDown8_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.Label131.AccessibleDescription = Nothing
        Me.Label131.AccessibleName = Nothing
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.Font = Nothing
        Me.Label131.Name = "Label131"
        Me.Label132.AccessibleDescription = Nothing
        Me.Label132.AccessibleName = Nothing
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.Font = Nothing
        Me.Label132.Name = "Label132"
        Me.Label133.AccessibleDescription = Nothing
        Me.Label133.AccessibleName = Nothing
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.Font = Nothing
        Me.Label133.Name = "Label133"
        Me.GroupBox30.AccessibleDescription = Nothing
        Me.GroupBox30.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox30, "GroupBox30")
        Me.GroupBox30.BackgroundImage = Nothing
        Me.GroupBox30.Controls.Add(Me.ComboBox提示音8_3)
        Me.GroupBox30.Controls.Add(Me.Label134)
        Me.GroupBox30.Controls.Add(Me.ComboBox解开两音后的响应方式8_3)
        Me.GroupBox30.Controls.Add(Me.Label135)
        Me.GroupBox30.Controls.Add(Me.ComboBox两音的组合方式8_3)
        Me.GroupBox30.Controls.Add(Me.Label136)
        Me.GroupBox30.Font = Nothing
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.TabStop = False
        Me.ComboBox提示音8_3.AccessibleDescription = Nothing
        Me.ComboBox提示音8_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音8_3, "ComboBox提示音8_3")
        Me.ComboBox提示音8_3.BackgroundImage = Nothing
        Me.ComboBox提示音8_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音8_3.Font = Nothing
        Me.ComboBox提示音8_3.FormattingEnabled = True
        Me.ComboBox提示音8_3.Name = "ComboBox提示音8_3"
        Me.Label134.AccessibleDescription = Nothing
        Me.Label134.AccessibleName = Nothing
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.Font = Nothing
        Me.Label134.Name = "Label134"
        Me.ComboBox解开两音后的响应方式8_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式8_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式8_3, "ComboBox解开两音后的响应方式8_3")
        Me.ComboBox解开两音后的响应方式8_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式8_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式8_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式8_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式8_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式8_3.Items"), resources.GetString("ComboBox解开两音后的响应方式8_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式8_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式8_3.Items3")})
        Me.ComboBox解开两音后的响应方式8_3.Name = "ComboBox解开两音后的响应方式8_3"
        Me.Label135.AccessibleDescription = Nothing
        Me.Label135.AccessibleName = Nothing
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.Font = Nothing
        Me.Label135.Name = "Label135"
        Me.ComboBox两音的组合方式8_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式8_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式8_3, "ComboBox两音的组合方式8_3")
        Me.ComboBox两音的组合方式8_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式8_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式8_3.Font = Nothing
        Me.ComboBox两音的组合方式8_3.FormattingEnabled = True
        Me.ComboBox两音的组合方式8_3.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式8_3.Items"), resources.GetString("ComboBox两音的组合方式8_3.Items1"), resources.GetString("ComboBox两音的组合方式8_3.Items2"), resources.GetString("ComboBox两音的组合方式8_3.Items3"), resources.GetString("ComboBox两音的组合方式8_3.Items4"), resources.GetString("ComboBox两音的组合方式8_3.Items5"), resources.GetString("ComboBox两音的组合方式8_3.Items6"), resources.GetString("ComboBox两音的组合方式8_3.Items7"), resources.GetString("ComboBox两音的组合方式8_3.Items8"), resources.GetString("ComboBox两音的组合方式8_3.Items9"), resources.GetString("ComboBox两音的组合方式8_3.Items10"), resources.GetString("ComboBox两音的组合方式8_3.Items11"), resources.GetString("ComboBox两音的组合方式8_3.Items12"), resources.GetString("ComboBox两音的组合方式8_3.Items13"), resources.GetString("ComboBox两音的组合方式8_3.Items14"), resources.GetString("ComboBox两音的组合方式8_3.Items15")})
        Me.ComboBox两音的组合方式8_3.Name = "ComboBox两音的组合方式8_3"
        Me.Label136.AccessibleDescription = Nothing
        Me.Label136.AccessibleName = Nothing
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.Font = Nothing
        Me.Label136.Name = "Label136"
        Me.GroupBox31.AccessibleDescription = Nothing
        Me.GroupBox31.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox31, "GroupBox31")
        Me.GroupBox31.BackgroundImage = Nothing
        Me.GroupBox31.Controls.Add(Me.ComboBox提示音8_2)
        Me.GroupBox31.Controls.Add(Me.Label137)
        Me.GroupBox31.Controls.Add(Me.ComboBox解开两音后的响应方式8_2)
        Me.GroupBox31.Controls.Add(Me.Label138)
        Me.GroupBox31.Controls.Add(Me.ComboBox两音的组合方式8_2)
        Me.GroupBox31.Controls.Add(Me.Label139)
        Me.GroupBox31.Font = Nothing
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.TabStop = False
        Me.ComboBox提示音8_2.AccessibleDescription = Nothing
        Me.ComboBox提示音8_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音8_2, "ComboBox提示音8_2")
        Me.ComboBox提示音8_2.BackgroundImage = Nothing
        Me.ComboBox提示音8_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音8_2.Font = Nothing
        Me.ComboBox提示音8_2.FormattingEnabled = True
        Me.ComboBox提示音8_2.Name = "ComboBox提示音8_2"
        Me.Label137.AccessibleDescription = Nothing
        Me.Label137.AccessibleName = Nothing
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.Font = Nothing
        Me.Label137.Name = "Label137"
        Me.ComboBox解开两音后的响应方式8_2.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式8_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式8_2, "ComboBox解开两音后的响应方式8_2")
        Me.ComboBox解开两音后的响应方式8_2.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式8_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式8_2.Font = Nothing
        Me.ComboBox解开两音后的响应方式8_2.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式8_2.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式8_2.Items"), resources.GetString("ComboBox解开两音后的响应方式8_2.Items1"), resources.GetString("ComboBox解开两音后的响应方式8_2.Items2"), resources.GetString("ComboBox解开两音后的响应方式8_2.Items3")})
        Me.ComboBox解开两音后的响应方式8_2.Name = "ComboBox解开两音后的响应方式8_2"
        Me.Label138.AccessibleDescription = Nothing
        Me.Label138.AccessibleName = Nothing
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.Font = Nothing
        Me.Label138.Name = "Label138"
        Me.ComboBox两音的组合方式8_2.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式8_2.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式8_2, "ComboBox两音的组合方式8_2")
        Me.ComboBox两音的组合方式8_2.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式8_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式8_2.Font = Nothing
        Me.ComboBox两音的组合方式8_2.FormattingEnabled = True
        Me.ComboBox两音的组合方式8_2.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式8_2.Items"), resources.GetString("ComboBox两音的组合方式8_2.Items1"), resources.GetString("ComboBox两音的组合方式8_2.Items2"), resources.GetString("ComboBox两音的组合方式8_2.Items3"), resources.GetString("ComboBox两音的组合方式8_2.Items4"), resources.GetString("ComboBox两音的组合方式8_2.Items5"), resources.GetString("ComboBox两音的组合方式8_2.Items6"), resources.GetString("ComboBox两音的组合方式8_2.Items7"), resources.GetString("ComboBox两音的组合方式8_2.Items8"), resources.GetString("ComboBox两音的组合方式8_2.Items9"), resources.GetString("ComboBox两音的组合方式8_2.Items10"), resources.GetString("ComboBox两音的组合方式8_2.Items11"), resources.GetString("ComboBox两音的组合方式8_2.Items12"), resources.GetString("ComboBox两音的组合方式8_2.Items13"), resources.GetString("ComboBox两音的组合方式8_2.Items14"), resources.GetString("ComboBox两音的组合方式8_2.Items15")})
        Me.ComboBox两音的组合方式8_2.Name = "ComboBox两音的组合方式8_2"
        Me.Label139.AccessibleDescription = Nothing
        Me.Label139.AccessibleName = Nothing
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.Font = Nothing
        Me.Label139.Name = "Label139"
        Me.GroupBox32.AccessibleDescription = Nothing
        Me.GroupBox32.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox32, "GroupBox32")
        Me.GroupBox32.BackgroundImage = Nothing
        Me.GroupBox32.Controls.Add(Me.ComboBox提示音8_1)
        Me.GroupBox32.Controls.Add(Me.Label140)
        Me.GroupBox32.Controls.Add(Me.ComboBox解开两音后的响应方式8_1)
        Me.GroupBox32.Controls.Add(Me.Label141)
        Me.GroupBox32.Controls.Add(Me.ComboBox两音的组合方式8_1)
        Me.GroupBox32.Controls.Add(Me.Label142)
        Me.GroupBox32.Font = Nothing
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.TabStop = False
        Me.ComboBox提示音8_1.AccessibleDescription = Nothing
        Me.ComboBox提示音8_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音8_1, "ComboBox提示音8_1")
        Me.ComboBox提示音8_1.BackgroundImage = Nothing
        Me.ComboBox提示音8_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音8_1.Font = Nothing
        Me.ComboBox提示音8_1.FormattingEnabled = True
        Me.ComboBox提示音8_1.Name = "ComboBox提示音8_1"
        Me.Label140.AccessibleDescription = Nothing
        Me.Label140.AccessibleName = Nothing
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Font = Nothing
        Me.Label140.Name = "Label140"
        Me.ComboBox解开两音后的响应方式8_1.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式8_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式8_1, "ComboBox解开两音后的响应方式8_1")
        Me.ComboBox解开两音后的响应方式8_1.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式8_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式8_1.Font = Nothing
        Me.ComboBox解开两音后的响应方式8_1.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式8_1.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式8_1.Items"), resources.GetString("ComboBox解开两音后的响应方式8_1.Items1"), resources.GetString("ComboBox解开两音后的响应方式8_1.Items2"), resources.GetString("ComboBox解开两音后的响应方式8_1.Items3")})
        Me.ComboBox解开两音后的响应方式8_1.Name = "ComboBox解开两音后的响应方式8_1"
        Me.Label141.AccessibleDescription = Nothing
        Me.Label141.AccessibleName = Nothing
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Font = Nothing
        Me.Label141.Name = "Label141"
        Me.ComboBox两音的组合方式8_1.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式8_1.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式8_1, "ComboBox两音的组合方式8_1")
        Me.ComboBox两音的组合方式8_1.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式8_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式8_1.Font = Nothing
        Me.ComboBox两音的组合方式8_1.FormattingEnabled = True
        Me.ComboBox两音的组合方式8_1.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式8_1.Items"), resources.GetString("ComboBox两音的组合方式8_1.Items1"), resources.GetString("ComboBox两音的组合方式8_1.Items2"), resources.GetString("ComboBox两音的组合方式8_1.Items3"), resources.GetString("ComboBox两音的组合方式8_1.Items4"), resources.GetString("ComboBox两音的组合方式8_1.Items5"), resources.GetString("ComboBox两音的组合方式8_1.Items6"), resources.GetString("ComboBox两音的组合方式8_1.Items7"), resources.GetString("ComboBox两音的组合方式8_1.Items8"), resources.GetString("ComboBox两音的组合方式8_1.Items9"), resources.GetString("ComboBox两音的组合方式8_1.Items10"), resources.GetString("ComboBox两音的组合方式8_1.Items11"), resources.GetString("ComboBox两音的组合方式8_1.Items12"), resources.GetString("ComboBox两音的组合方式8_1.Items13"), resources.GetString("ComboBox两音的组合方式8_1.Items14"), resources.GetString("ComboBox两音的组合方式8_1.Items15")})
        Me.ComboBox两音的组合方式8_1.Name = "ComboBox两音的组合方式8_1"
        Me.Label142.AccessibleDescription = Nothing
        Me.Label142.AccessibleName = Nothing
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Font = Nothing
        Me.Label142.Name = "Label142"
        Me.TabPage11.AccessibleDescription = Nothing
        Me.TabPage11.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage11, "TabPage11")
        Me.TabPage11.BackgroundImage = Nothing
        Me.TabPage11.Controls.Add(Me.ComboBox自动复位时间)
        Me.TabPage11.Controls.Add(Me.ComboBox预载波时间)
        Me.TabPage11.Controls.Add(Me.CheckBox空闲自动应答)
        Me.TabPage11.Controls.Add(Me.Label14)
        Me.TabPage11.Controls.Add(Me.CheckBox短哔音)
        Me.TabPage11.Controls.Add(Me.CheckBox侧音)
        Me.TabPage11.Controls.Add(Me.Label1)
        Me.TabPage11.Font = Nothing
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        Me.ComboBox自动复位时间.AccessibleDescription = Nothing
        Me.ComboBox自动复位时间.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox自动复位时间, "ComboBox自动复位时间")
        Me.ComboBox自动复位时间.BackgroundImage = Nothing
        Me.ComboBox自动复位时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动复位时间.Font = Nothing
        Me.ComboBox自动复位时间.FormattingEnabled = True
        Me.ComboBox自动复位时间.Items.AddRange(New Object() {resources.GetString("ComboBox自动复位时间.Items"), resources.GetString("ComboBox自动复位时间.Items1"), resources.GetString("ComboBox自动复位时间.Items2"), resources.GetString("ComboBox自动复位时间.Items3"), resources.GetString("ComboBox自动复位时间.Items4"), resources.GetString("ComboBox自动复位时间.Items5"), resources.GetString("ComboBox自动复位时间.Items6"), resources.GetString("ComboBox自动复位时间.Items7"), resources.GetString("ComboBox自动复位时间.Items8"), resources.GetString("ComboBox自动复位时间.Items9"), resources.GetString("ComboBox自动复位时间.Items10"), resources.GetString("ComboBox自动复位时间.Items11"), resources.GetString("ComboBox自动复位时间.Items12"), resources.GetString("ComboBox自动复位时间.Items13"), resources.GetString("ComboBox自动复位时间.Items14"), resources.GetString("ComboBox自动复位时间.Items15"), resources.GetString("ComboBox自动复位时间.Items16"), resources.GetString("ComboBox自动复位时间.Items17"), resources.GetString("ComboBox自动复位时间.Items18"), resources.GetString("ComboBox自动复位时间.Items19"), resources.GetString("ComboBox自动复位时间.Items20"), resources.GetString("ComboBox自动复位时间.Items21"), resources.GetString("ComboBox自动复位时间.Items22"), resources.GetString("ComboBox自动复位时间.Items23"), resources.GetString("ComboBox自动复位时间.Items24"), resources.GetString("ComboBox自动复位时间.Items25"), resources.GetString("ComboBox自动复位时间.Items26"), resources.GetString("ComboBox自动复位时间.Items27"), resources.GetString("ComboBox自动复位时间.Items28"), resources.GetString("ComboBox自动复位时间.Items29"), resources.GetString("ComboBox自动复位时间.Items30"), resources.GetString("ComboBox自动复位时间.Items31"), resources.GetString("ComboBox自动复位时间.Items32"), resources.GetString("ComboBox自动复位时间.Items33"), resources.GetString("ComboBox自动复位时间.Items34"), resources.GetString("ComboBox自动复位时间.Items35"), resources.GetString("ComboBox自动复位时间.Items36"), resources.GetString("ComboBox自动复位时间.Items37"), resources.GetString("ComboBox自动复位时间.Items38"), resources.GetString("ComboBox自动复位时间.Items39"), resources.GetString("ComboBox自动复位时间.Items40"), resources.GetString("ComboBox自动复位时间.Items41"), resources.GetString("ComboBox自动复位时间.Items42"), resources.GetString("ComboBox自动复位时间.Items43"), resources.GetString("ComboBox自动复位时间.Items44"), resources.GetString("ComboBox自动复位时间.Items45"), resources.GetString("ComboBox自动复位时间.Items46"), resources.GetString("ComboBox自动复位时间.Items47"), resources.GetString("ComboBox自动复位时间.Items48"), resources.GetString("ComboBox自动复位时间.Items49"), resources.GetString("ComboBox自动复位时间.Items50"), resources.GetString("ComboBox自动复位时间.Items51"), resources.GetString("ComboBox自动复位时间.Items52"), resources.GetString("ComboBox自动复位时间.Items53"), resources.GetString("ComboBox自动复位时间.Items54"), resources.GetString("ComboBox自动复位时间.Items55"), resources.GetString("ComboBox自动复位时间.Items56"), resources.GetString("ComboBox自动复位时间.Items57"), resources.GetString("ComboBox自动复位时间.Items58"), resources.GetString("ComboBox自动复位时间.Items59"), resources.GetString("ComboBox自动复位时间.Items60"), resources.GetString("ComboBox自动复位时间.Items61"), resources.GetString("ComboBox自动复位时间.Items62"), resources.GetString("ComboBox自动复位时间.Items63"), resources.GetString("ComboBox自动复位时间.Items64"), resources.GetString("ComboBox自动复位时间.Items65"), resources.GetString("ComboBox自动复位时间.Items66"), resources.GetString("ComboBox自动复位时间.Items67"), resources.GetString("ComboBox自动复位时间.Items68"), resources.GetString("ComboBox自动复位时间.Items69"), resources.GetString("ComboBox自动复位时间.Items70"), resources.GetString("ComboBox自动复位时间.Items71"), resources.GetString("ComboBox自动复位时间.Items72"), resources.GetString("ComboBox自动复位时间.Items73"), resources.GetString("ComboBox自动复位时间.Items74"), resources.GetString("ComboBox自动复位时间.Items75"), resources.GetString("ComboBox自动复位时间.Items76"), resources.GetString("ComboBox自动复位时间.Items77"), resources.GetString("ComboBox自动复位时间.Items78"), resources.GetString("ComboBox自动复位时间.Items79"), resources.GetString("ComboBox自动复位时间.Items80"), resources.GetString("ComboBox自动复位时间.Items81"), resources.GetString("ComboBox自动复位时间.Items82"), resources.GetString("ComboBox自动复位时间.Items83"), resources.GetString("ComboBox自动复位时间.Items84"), resources.GetString("ComboBox自动复位时间.Items85"), resources.GetString("ComboBox自动复位时间.Items86"), resources.GetString("ComboBox自动复位时间.Items87"), resources.GetString("ComboBox自动复位时间.Items88"), resources.GetString("ComboBox自动复位时间.Items89"), resources.GetString("ComboBox自动复位时间.Items90"), resources.GetString("ComboBox自动复位时间.Items91"), resources.GetString("ComboBox自动复位时间.Items92"), resources.GetString("ComboBox自动复位时间.Items93"), resources.GetString("ComboBox自动复位时间.Items94"), resources.GetString("ComboBox自动复位时间.Items95"), resources.GetString("ComboBox自动复位时间.Items96"), resources.GetString("ComboBox自动复位时间.Items97"), resources.GetString("ComboBox自动复位时间.Items98"), resources.GetString("ComboBox自动复位时间.Items99"), resources.GetString("ComboBox自动复位时间.Items100")})
        Me.ComboBox自动复位时间.Name = "ComboBox自动复位时间"
        Me.ComboBox预载波时间.AccessibleDescription = Nothing
        Me.ComboBox预载波时间.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox预载波时间, "ComboBox预载波时间")
        Me.ComboBox预载波时间.BackgroundImage = Nothing
        Me.ComboBox预载波时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox预载波时间.Font = Nothing
        Me.ComboBox预载波时间.FormattingEnabled = True
        Me.ComboBox预载波时间.Items.AddRange(New Object() {resources.GetString("ComboBox预载波时间.Items"), resources.GetString("ComboBox预载波时间.Items1"), resources.GetString("ComboBox预载波时间.Items2"), resources.GetString("ComboBox预载波时间.Items3"), resources.GetString("ComboBox预载波时间.Items4"), resources.GetString("ComboBox预载波时间.Items5"), resources.GetString("ComboBox预载波时间.Items6"), resources.GetString("ComboBox预载波时间.Items7"), resources.GetString("ComboBox预载波时间.Items8"), resources.GetString("ComboBox预载波时间.Items9"), resources.GetString("ComboBox预载波时间.Items10"), resources.GetString("ComboBox预载波时间.Items11"), resources.GetString("ComboBox预载波时间.Items12"), resources.GetString("ComboBox预载波时间.Items13"), resources.GetString("ComboBox预载波时间.Items14"), resources.GetString("ComboBox预载波时间.Items15"), resources.GetString("ComboBox预载波时间.Items16"), resources.GetString("ComboBox预载波时间.Items17"), resources.GetString("ComboBox预载波时间.Items18"), resources.GetString("ComboBox预载波时间.Items19"), resources.GetString("ComboBox预载波时间.Items20"), resources.GetString("ComboBox预载波时间.Items21"), resources.GetString("ComboBox预载波时间.Items22"), resources.GetString("ComboBox预载波时间.Items23"), resources.GetString("ComboBox预载波时间.Items24"), resources.GetString("ComboBox预载波时间.Items25"), resources.GetString("ComboBox预载波时间.Items26"), resources.GetString("ComboBox预载波时间.Items27"), resources.GetString("ComboBox预载波时间.Items28"), resources.GetString("ComboBox预载波时间.Items29"), resources.GetString("ComboBox预载波时间.Items30"), resources.GetString("ComboBox预载波时间.Items31"), resources.GetString("ComboBox预载波时间.Items32"), resources.GetString("ComboBox预载波时间.Items33"), resources.GetString("ComboBox预载波时间.Items34"), resources.GetString("ComboBox预载波时间.Items35"), resources.GetString("ComboBox预载波时间.Items36"), resources.GetString("ComboBox预载波时间.Items37"), resources.GetString("ComboBox预载波时间.Items38"), resources.GetString("ComboBox预载波时间.Items39"), resources.GetString("ComboBox预载波时间.Items40"), resources.GetString("ComboBox预载波时间.Items41"), resources.GetString("ComboBox预载波时间.Items42"), resources.GetString("ComboBox预载波时间.Items43"), resources.GetString("ComboBox预载波时间.Items44"), resources.GetString("ComboBox预载波时间.Items45"), resources.GetString("ComboBox预载波时间.Items46"), resources.GetString("ComboBox预载波时间.Items47"), resources.GetString("ComboBox预载波时间.Items48"), resources.GetString("ComboBox预载波时间.Items49"), resources.GetString("ComboBox预载波时间.Items50")})
        Me.ComboBox预载波时间.Name = "ComboBox预载波时间"
        Me.CheckBox空闲自动应答.AccessibleDescription = Nothing
        Me.CheckBox空闲自动应答.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox空闲自动应答, "CheckBox空闲自动应答")
        Me.CheckBox空闲自动应答.BackgroundImage = Nothing
        Me.CheckBox空闲自动应答.Font = Nothing
        Me.CheckBox空闲自动应答.Name = "CheckBox空闲自动应答"
        Me.CheckBox空闲自动应答.UseVisualStyleBackColor = True
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Font = Nothing
        Me.Label14.Name = "Label14"
        Me.CheckBox短哔音.AccessibleDescription = Nothing
        Me.CheckBox短哔音.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox短哔音, "CheckBox短哔音")
        Me.CheckBox短哔音.BackgroundImage = Nothing
        Me.CheckBox短哔音.Font = Nothing
        Me.CheckBox短哔音.Name = "CheckBox短哔音"
        Me.CheckBox短哔音.UseVisualStyleBackColor = True
        Me.CheckBox侧音.AccessibleDescription = Nothing
        Me.CheckBox侧音.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox侧音.BackgroundImage = Nothing
        Me.CheckBox侧音.Font = Nothing
        Me.CheckBox侧音.Name = "CheckBox侧音"
        Me.CheckBox侧音.UseVisualStyleBackColor = True
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.ComboBox37.AccessibleDescription = Nothing
        Me.ComboBox37.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox37, "ComboBox37")
        Me.ComboBox37.BackgroundImage = Nothing
        Me.ComboBox37.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox37.Font = Nothing
        Me.ComboBox37.FormattingEnabled = True
        Me.ComboBox37.Name = "ComboBox37"
        Me.Label67.AccessibleDescription = Nothing
        Me.Label67.AccessibleName = Nothing
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Font = Nothing
        Me.Label67.Name = "Label67"
        Me.ComboBox38.AccessibleDescription = Nothing
        Me.ComboBox38.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox38, "ComboBox38")
        Me.ComboBox38.BackgroundImage = Nothing
        Me.ComboBox38.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox38.Font = Nothing
        Me.ComboBox38.FormattingEnabled = True
        Me.ComboBox38.Items.AddRange(New Object() {resources.GetString("ComboBox38.Items"), resources.GetString("ComboBox38.Items1"), resources.GetString("ComboBox38.Items2"), resources.GetString("ComboBox38.Items3")})
        Me.ComboBox38.Name = "ComboBox38"
        Me.Label68.AccessibleDescription = Nothing
        Me.Label68.AccessibleName = Nothing
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Font = Nothing
        Me.Label68.Name = "Label68"
        Me.ComboBox39.AccessibleDescription = Nothing
        Me.ComboBox39.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox39, "ComboBox39")
        Me.ComboBox39.BackgroundImage = Nothing
        Me.ComboBox39.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox39.Font = Nothing
        Me.ComboBox39.FormattingEnabled = True
        Me.ComboBox39.Items.AddRange(New Object() {resources.GetString("ComboBox39.Items"), resources.GetString("ComboBox39.Items1"), resources.GetString("ComboBox39.Items2"), resources.GetString("ComboBox39.Items3"), resources.GetString("ComboBox39.Items4"), resources.GetString("ComboBox39.Items5"), resources.GetString("ComboBox39.Items6"), resources.GetString("ComboBox39.Items7"), resources.GetString("ComboBox39.Items8"), resources.GetString("ComboBox39.Items9"), resources.GetString("ComboBox39.Items10"), resources.GetString("ComboBox39.Items11"), resources.GetString("ComboBox39.Items12"), resources.GetString("ComboBox39.Items13"), resources.GetString("ComboBox39.Items14"), resources.GetString("ComboBox39.Items15")})
        Me.ComboBox39.Name = "ComboBox39"
        Me.Label69.AccessibleDescription = Nothing
        Me.Label69.AccessibleName = Nothing
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Font = Nothing
        Me.Label69.Name = "Label69"
        Me.ComboBox40.AccessibleDescription = Nothing
        Me.ComboBox40.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox40, "ComboBox40")
        Me.ComboBox40.BackgroundImage = Nothing
        Me.ComboBox40.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox40.Font = Nothing
        Me.ComboBox40.FormattingEnabled = True
        Me.ComboBox40.Name = "ComboBox40"
        Me.Label74.AccessibleDescription = Nothing
        Me.Label74.AccessibleName = Nothing
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Font = Nothing
        Me.Label74.Name = "Label74"
        Me.ComboBox41.AccessibleDescription = Nothing
        Me.ComboBox41.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox41, "ComboBox41")
        Me.ComboBox41.BackgroundImage = Nothing
        Me.ComboBox41.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox41.Font = Nothing
        Me.ComboBox41.FormattingEnabled = True
        Me.ComboBox41.Items.AddRange(New Object() {resources.GetString("ComboBox41.Items"), resources.GetString("ComboBox41.Items1"), resources.GetString("ComboBox41.Items2"), resources.GetString("ComboBox41.Items3")})
        Me.ComboBox41.Name = "ComboBox41"
        Me.Label75.AccessibleDescription = Nothing
        Me.Label75.AccessibleName = Nothing
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Font = Nothing
        Me.Label75.Name = "Label75"
        Me.ComboBox42.AccessibleDescription = Nothing
        Me.ComboBox42.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox42, "ComboBox42")
        Me.ComboBox42.BackgroundImage = Nothing
        Me.ComboBox42.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox42.Font = Nothing
        Me.ComboBox42.FormattingEnabled = True
        Me.ComboBox42.Items.AddRange(New Object() {resources.GetString("ComboBox42.Items"), resources.GetString("ComboBox42.Items1"), resources.GetString("ComboBox42.Items2"), resources.GetString("ComboBox42.Items3"), resources.GetString("ComboBox42.Items4"), resources.GetString("ComboBox42.Items5"), resources.GetString("ComboBox42.Items6"), resources.GetString("ComboBox42.Items7"), resources.GetString("ComboBox42.Items8"), resources.GetString("ComboBox42.Items9"), resources.GetString("ComboBox42.Items10"), resources.GetString("ComboBox42.Items11"), resources.GetString("ComboBox42.Items12"), resources.GetString("ComboBox42.Items13"), resources.GetString("ComboBox42.Items14"), resources.GetString("ComboBox42.Items15")})
        Me.ComboBox42.Name = "ComboBox42"
        Me.Label76.AccessibleDescription = Nothing
        Me.Label76.AccessibleName = Nothing
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Font = Nothing
        Me.Label76.Name = "Label76"
        Me.ComboBox43.AccessibleDescription = Nothing
        Me.ComboBox43.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox43, "ComboBox43")
        Me.ComboBox43.BackgroundImage = Nothing
        Me.ComboBox43.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox43.Font = Nothing
        Me.ComboBox43.FormattingEnabled = True
        Me.ComboBox43.Name = "ComboBox43"
        Me.Label77.AccessibleDescription = Nothing
        Me.Label77.AccessibleName = Nothing
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Font = Nothing
        Me.Label77.Name = "Label77"
        Me.ComboBox44.AccessibleDescription = Nothing
        Me.ComboBox44.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox44, "ComboBox44")
        Me.ComboBox44.BackgroundImage = Nothing
        Me.ComboBox44.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox44.Font = Nothing
        Me.ComboBox44.FormattingEnabled = True
        Me.ComboBox44.Items.AddRange(New Object() {resources.GetString("ComboBox44.Items"), resources.GetString("ComboBox44.Items1"), resources.GetString("ComboBox44.Items2"), resources.GetString("ComboBox44.Items3")})
        Me.ComboBox44.Name = "ComboBox44"
        Me.Label78.AccessibleDescription = Nothing
        Me.Label78.AccessibleName = Nothing
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Font = Nothing
        Me.Label78.Name = "Label78"
        Me.ComboBox45.AccessibleDescription = Nothing
        Me.ComboBox45.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox45, "ComboBox45")
        Me.ComboBox45.BackgroundImage = Nothing
        Me.ComboBox45.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox45.Font = Nothing
        Me.ComboBox45.FormattingEnabled = True
        Me.ComboBox45.Items.AddRange(New Object() {resources.GetString("ComboBox45.Items"), resources.GetString("ComboBox45.Items1"), resources.GetString("ComboBox45.Items2"), resources.GetString("ComboBox45.Items3"), resources.GetString("ComboBox45.Items4"), resources.GetString("ComboBox45.Items5"), resources.GetString("ComboBox45.Items6"), resources.GetString("ComboBox45.Items7"), resources.GetString("ComboBox45.Items8"), resources.GetString("ComboBox45.Items9"), resources.GetString("ComboBox45.Items10"), resources.GetString("ComboBox45.Items11"), resources.GetString("ComboBox45.Items12"), resources.GetString("ComboBox45.Items13"), resources.GetString("ComboBox45.Items14"), resources.GetString("ComboBox45.Items15")})
        Me.ComboBox45.Name = "ComboBox45"
        Me.Label79.AccessibleDescription = Nothing
        Me.Label79.AccessibleName = Nothing
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Font = Nothing
        Me.Label79.Name = "Label79"
        Me.ComboBox46.AccessibleDescription = Nothing
        Me.ComboBox46.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox46, "ComboBox46")
        Me.ComboBox46.BackgroundImage = Nothing
        Me.ComboBox46.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox46.Font = Nothing
        Me.ComboBox46.FormattingEnabled = True
        Me.ComboBox46.Name = "ComboBox46"
        Me.Label80.AccessibleDescription = Nothing
        Me.Label80.AccessibleName = Nothing
        resources.ApplyResources(Me.Label80, "Label80")
        Me.Label80.Font = Nothing
        Me.Label80.Name = "Label80"
        Me.ComboBox47.AccessibleDescription = Nothing
        Me.ComboBox47.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox47, "ComboBox47")
        Me.ComboBox47.BackgroundImage = Nothing
        Me.ComboBox47.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox47.Font = Nothing
        Me.ComboBox47.FormattingEnabled = True
        Me.ComboBox47.Items.AddRange(New Object() {resources.GetString("ComboBox47.Items"), resources.GetString("ComboBox47.Items1"), resources.GetString("ComboBox47.Items2"), resources.GetString("ComboBox47.Items3")})
        Me.ComboBox47.Name = "ComboBox47"
        Me.Label81.AccessibleDescription = Nothing
        Me.Label81.AccessibleName = Nothing
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Font = Nothing
        Me.Label81.Name = "Label81"
        Me.ComboBox48.AccessibleDescription = Nothing
        Me.ComboBox48.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox48, "ComboBox48")
        Me.ComboBox48.BackgroundImage = Nothing
        Me.ComboBox48.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox48.Font = Nothing
        Me.ComboBox48.FormattingEnabled = True
        Me.ComboBox48.Items.AddRange(New Object() {resources.GetString("ComboBox48.Items"), resources.GetString("ComboBox48.Items1"), resources.GetString("ComboBox48.Items2"), resources.GetString("ComboBox48.Items3"), resources.GetString("ComboBox48.Items4"), resources.GetString("ComboBox48.Items5"), resources.GetString("ComboBox48.Items6"), resources.GetString("ComboBox48.Items7"), resources.GetString("ComboBox48.Items8"), resources.GetString("ComboBox48.Items9"), resources.GetString("ComboBox48.Items10"), resources.GetString("ComboBox48.Items11"), resources.GetString("ComboBox48.Items12"), resources.GetString("ComboBox48.Items13"), resources.GetString("ComboBox48.Items14"), resources.GetString("ComboBox48.Items15")})
        Me.ComboBox48.Name = "ComboBox48"
        Me.Label82.AccessibleDescription = Nothing
        Me.Label82.AccessibleName = Nothing
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.Font = Nothing
        Me.Label82.Name = "Label82"
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = Nothing
        Me.Name = "_2ToneForm"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NumericUpDown1_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.NumericUpDown2_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.NumericUpDown3_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.NumericUpDown4_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown4_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.NumericUpDown5_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown5_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        CType(Me.NumericUpDown6_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.NumericUpDown7_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown7_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.NumericUpDown8_D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8_B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8_A, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.TabPage11.ResumeLayout(False)
        Me.TabPage11.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
