Partial Class TypeFuncMsgForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TypeFuncMsgForm))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox静噪等级_A = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBoxTOT复位时间 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBoxTOT再键时间 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBoxTOT预警时间 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox超时定时器TOT = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox单频段模式 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox风扇控制 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox噪声消除设置 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox尾音消除方式 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CheckBox气象告警 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ComboBox静噪等级_B = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CheckBox副频繁忙提示 = New System.Windows.Forms.CheckBox
        Me.CheckBox副频静音 = New System.Windows.Forms.CheckBox
        Me.CheckBox提示音开关 = New System.Windows.Forms.CheckBox
        Me.CheckBoxUHF频段AIP = New System.Windows.Forms.CheckBox
        Me.CheckBoxPTT锁定 = New System.Windows.Forms.CheckBox
        Me.CheckBoxVHF频段AIP = New System.Windows.Forms.CheckBox
        Me.CheckBox调谐旋钮启用 = New System.Windows.Forms.CheckBox
        Me.ComboBoxAM步进 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox提示音音量 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox前面板键盘锁 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox开机显示LOGO = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox对讲机工作模式_A = New System.Windows.Forms.ComboBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ComboBox自动关机时间 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.ComboBox主频段模式 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBox航空频段频率步进 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.CheckBoxFM发射使能 = New System.Windows.Forms.CheckBox
        Me.CheckBox信道功能自动保存 = New System.Windows.Forms.CheckBox
        Me.ComboBox静音保持时间 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ComboBoxPTT_ID暂停时间 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox中继功能 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ComboBox喇叭选择 = New System.Windows.Forms.ComboBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.ComboBox导频频率设置 = New System.Windows.Forms.ComboBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.ComboBox对讲机工作模式_B = New System.Windows.Forms.ComboBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.CheckBoxVFO频率联动功能 = New System.Windows.Forms.CheckBox
        Me.CheckBox麦克风键锁 = New System.Windows.Forms.CheckBox
        Me.ComboBox气象告警信道号_A = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.ComboBox波段模式_A = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox对讲机信道号_A = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.ComboBox对讲机信道号_B = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.ComboBox气象告警信道号_B = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ComboBox波段模式_B = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.ComboBox蓝色屏幕 = New System.Windows.Forms.ComboBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.ComboBox红色屏幕 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.ComboBoxLCD亮度 = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox屏幕亮度 = New System.Windows.Forms.ComboBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.ComboBox背光灯开关 = New System.Windows.Forms.ComboBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.ComboBox绿色屏幕 = New System.Windows.Forms.ComboBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.ComboBox静噪悬迟时间 = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.CheckBox拍频偏移 = New System.Windows.Forms.CheckBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.CheckBox收音机开启 = New System.Windows.Forms.CheckBox
        Me.NumericUpDownFM发射频率 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox自动中继差频 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.NumericUpDownFM发射频率, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.GroupBox8)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox静噪等级_A)
        Me.GroupBox1.Name = "GroupBox1"
        '
        'ComboBox静噪等级_A
        '
        resources.ApplyResources(Me.ComboBox静噪等级_A, "ComboBox静噪等级_A")
        Me.ComboBox静噪等级_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静噪等级_A.Items.AddRange(New Object() {resources.GetString("ComboBox静噪等级_A.Items"), resources.GetString("ComboBox静噪等级_A.Items1"), resources.GetString("ComboBox静噪等级_A.Items2"), resources.GetString("ComboBox静噪等级_A.Items3"), resources.GetString("ComboBox静噪等级_A.Items4"), resources.GetString("ComboBox静噪等级_A.Items5"), resources.GetString("ComboBox静噪等级_A.Items6"), resources.GetString("ComboBox静噪等级_A.Items7"), resources.GetString("ComboBox静噪等级_A.Items8"), resources.GetString("ComboBox静噪等级_A.Items9")})
        Me.ComboBox静噪等级_A.Name = "ComboBox静噪等级_A"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ComboBox超时定时器TOT)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ComboBoxTOT预警时间)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ComboBoxTOT再键时间)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ComboBoxTOT复位时间)
        Me.GroupBox2.Name = "GroupBox2"
        '
        'ComboBoxTOT复位时间
        '
        resources.ApplyResources(Me.ComboBoxTOT复位时间, "ComboBoxTOT复位时间")
        Me.ComboBoxTOT复位时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTOT复位时间.Items.AddRange(New Object() {resources.GetString("ComboBoxTOT复位时间.Items"), resources.GetString("ComboBoxTOT复位时间.Items1"), resources.GetString("ComboBoxTOT复位时间.Items2"), resources.GetString("ComboBoxTOT复位时间.Items3"), resources.GetString("ComboBoxTOT复位时间.Items4"), resources.GetString("ComboBoxTOT复位时间.Items5"), resources.GetString("ComboBoxTOT复位时间.Items6"), resources.GetString("ComboBoxTOT复位时间.Items7"), resources.GetString("ComboBoxTOT复位时间.Items8"), resources.GetString("ComboBoxTOT复位时间.Items9"), resources.GetString("ComboBoxTOT复位时间.Items10"), resources.GetString("ComboBoxTOT复位时间.Items11"), resources.GetString("ComboBoxTOT复位时间.Items12"), resources.GetString("ComboBoxTOT复位时间.Items13"), resources.GetString("ComboBoxTOT复位时间.Items14"), resources.GetString("ComboBoxTOT复位时间.Items15"), resources.GetString("ComboBoxTOT复位时间.Items16"), resources.GetString("ComboBoxTOT复位时间.Items17"), resources.GetString("ComboBoxTOT复位时间.Items18"), resources.GetString("ComboBoxTOT复位时间.Items19"), resources.GetString("ComboBoxTOT复位时间.Items20"), resources.GetString("ComboBoxTOT复位时间.Items21"), resources.GetString("ComboBoxTOT复位时间.Items22"), resources.GetString("ComboBoxTOT复位时间.Items23"), resources.GetString("ComboBoxTOT复位时间.Items24"), resources.GetString("ComboBoxTOT复位时间.Items25"), resources.GetString("ComboBoxTOT复位时间.Items26"), resources.GetString("ComboBoxTOT复位时间.Items27"), resources.GetString("ComboBoxTOT复位时间.Items28"), resources.GetString("ComboBoxTOT复位时间.Items29"), resources.GetString("ComboBoxTOT复位时间.Items30"), resources.GetString("ComboBoxTOT复位时间.Items31"), resources.GetString("ComboBoxTOT复位时间.Items32"), resources.GetString("ComboBoxTOT复位时间.Items33"), resources.GetString("ComboBoxTOT复位时间.Items34"), resources.GetString("ComboBoxTOT复位时间.Items35"), resources.GetString("ComboBoxTOT复位时间.Items36"), resources.GetString("ComboBoxTOT复位时间.Items37"), resources.GetString("ComboBoxTOT复位时间.Items38"), resources.GetString("ComboBoxTOT复位时间.Items39"), resources.GetString("ComboBoxTOT复位时间.Items40"), resources.GetString("ComboBoxTOT复位时间.Items41"), resources.GetString("ComboBoxTOT复位时间.Items42"), resources.GetString("ComboBoxTOT复位时间.Items43"), resources.GetString("ComboBoxTOT复位时间.Items44"), resources.GetString("ComboBoxTOT复位时间.Items45"), resources.GetString("ComboBoxTOT复位时间.Items46"), resources.GetString("ComboBoxTOT复位时间.Items47"), resources.GetString("ComboBoxTOT复位时间.Items48"), resources.GetString("ComboBoxTOT复位时间.Items49"), resources.GetString("ComboBoxTOT复位时间.Items50"), resources.GetString("ComboBoxTOT复位时间.Items51"), resources.GetString("ComboBoxTOT复位时间.Items52"), resources.GetString("ComboBoxTOT复位时间.Items53"), resources.GetString("ComboBoxTOT复位时间.Items54"), resources.GetString("ComboBoxTOT复位时间.Items55"), resources.GetString("ComboBoxTOT复位时间.Items56"), resources.GetString("ComboBoxTOT复位时间.Items57"), resources.GetString("ComboBoxTOT复位时间.Items58"), resources.GetString("ComboBoxTOT复位时间.Items59"), resources.GetString("ComboBoxTOT复位时间.Items60")})
        Me.ComboBoxTOT复位时间.Name = "ComboBoxTOT复位时间"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ComboBoxTOT再键时间
        '
        resources.ApplyResources(Me.ComboBoxTOT再键时间, "ComboBoxTOT再键时间")
        Me.ComboBoxTOT再键时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTOT再键时间.Items.AddRange(New Object() {resources.GetString("ComboBoxTOT再键时间.Items"), resources.GetString("ComboBoxTOT再键时间.Items1"), resources.GetString("ComboBoxTOT再键时间.Items2"), resources.GetString("ComboBoxTOT再键时间.Items3"), resources.GetString("ComboBoxTOT再键时间.Items4"), resources.GetString("ComboBoxTOT再键时间.Items5"), resources.GetString("ComboBoxTOT再键时间.Items6"), resources.GetString("ComboBoxTOT再键时间.Items7"), resources.GetString("ComboBoxTOT再键时间.Items8"), resources.GetString("ComboBoxTOT再键时间.Items9"), resources.GetString("ComboBoxTOT再键时间.Items10"), resources.GetString("ComboBoxTOT再键时间.Items11"), resources.GetString("ComboBoxTOT再键时间.Items12"), resources.GetString("ComboBoxTOT再键时间.Items13"), resources.GetString("ComboBoxTOT再键时间.Items14"), resources.GetString("ComboBoxTOT再键时间.Items15"), resources.GetString("ComboBoxTOT再键时间.Items16"), resources.GetString("ComboBoxTOT再键时间.Items17"), resources.GetString("ComboBoxTOT再键时间.Items18"), resources.GetString("ComboBoxTOT再键时间.Items19"), resources.GetString("ComboBoxTOT再键时间.Items20"), resources.GetString("ComboBoxTOT再键时间.Items21"), resources.GetString("ComboBoxTOT再键时间.Items22"), resources.GetString("ComboBoxTOT再键时间.Items23"), resources.GetString("ComboBoxTOT再键时间.Items24"), resources.GetString("ComboBoxTOT再键时间.Items25"), resources.GetString("ComboBoxTOT再键时间.Items26"), resources.GetString("ComboBoxTOT再键时间.Items27"), resources.GetString("ComboBoxTOT再键时间.Items28"), resources.GetString("ComboBoxTOT再键时间.Items29"), resources.GetString("ComboBoxTOT再键时间.Items30"), resources.GetString("ComboBoxTOT再键时间.Items31"), resources.GetString("ComboBoxTOT再键时间.Items32"), resources.GetString("ComboBoxTOT再键时间.Items33"), resources.GetString("ComboBoxTOT再键时间.Items34"), resources.GetString("ComboBoxTOT再键时间.Items35"), resources.GetString("ComboBoxTOT再键时间.Items36"), resources.GetString("ComboBoxTOT再键时间.Items37"), resources.GetString("ComboBoxTOT再键时间.Items38"), resources.GetString("ComboBoxTOT再键时间.Items39"), resources.GetString("ComboBoxTOT再键时间.Items40"), resources.GetString("ComboBoxTOT再键时间.Items41"), resources.GetString("ComboBoxTOT再键时间.Items42"), resources.GetString("ComboBoxTOT再键时间.Items43"), resources.GetString("ComboBoxTOT再键时间.Items44"), resources.GetString("ComboBoxTOT再键时间.Items45"), resources.GetString("ComboBoxTOT再键时间.Items46"), resources.GetString("ComboBoxTOT再键时间.Items47"), resources.GetString("ComboBoxTOT再键时间.Items48"), resources.GetString("ComboBoxTOT再键时间.Items49"), resources.GetString("ComboBoxTOT再键时间.Items50"), resources.GetString("ComboBoxTOT再键时间.Items51"), resources.GetString("ComboBoxTOT再键时间.Items52"), resources.GetString("ComboBoxTOT再键时间.Items53"), resources.GetString("ComboBoxTOT再键时间.Items54"), resources.GetString("ComboBoxTOT再键时间.Items55"), resources.GetString("ComboBoxTOT再键时间.Items56"), resources.GetString("ComboBoxTOT再键时间.Items57"), resources.GetString("ComboBoxTOT再键时间.Items58"), resources.GetString("ComboBoxTOT再键时间.Items59"), resources.GetString("ComboBoxTOT再键时间.Items60")})
        Me.ComboBoxTOT再键时间.Name = "ComboBoxTOT再键时间"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ComboBoxTOT预警时间
        '
        resources.ApplyResources(Me.ComboBoxTOT预警时间, "ComboBoxTOT预警时间")
        Me.ComboBoxTOT预警时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTOT预警时间.Items.AddRange(New Object() {resources.GetString("ComboBoxTOT预警时间.Items"), resources.GetString("ComboBoxTOT预警时间.Items1"), resources.GetString("ComboBoxTOT预警时间.Items2"), resources.GetString("ComboBoxTOT预警时间.Items3"), resources.GetString("ComboBoxTOT预警时间.Items4"), resources.GetString("ComboBoxTOT预警时间.Items5"), resources.GetString("ComboBoxTOT预警时间.Items6"), resources.GetString("ComboBoxTOT预警时间.Items7"), resources.GetString("ComboBoxTOT预警时间.Items8"), resources.GetString("ComboBoxTOT预警时间.Items9"), resources.GetString("ComboBoxTOT预警时间.Items10")})
        Me.ComboBoxTOT预警时间.Name = "ComboBoxTOT预警时间"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'ComboBox超时定时器TOT
        '
        resources.ApplyResources(Me.ComboBox超时定时器TOT, "ComboBox超时定时器TOT")
        Me.ComboBox超时定时器TOT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox超时定时器TOT.Items.AddRange(New Object() {resources.GetString("ComboBox超时定时器TOT.Items"), resources.GetString("ComboBox超时定时器TOT.Items1"), resources.GetString("ComboBox超时定时器TOT.Items2"), resources.GetString("ComboBox超时定时器TOT.Items3"), resources.GetString("ComboBox超时定时器TOT.Items4"), resources.GetString("ComboBox超时定时器TOT.Items5"), resources.GetString("ComboBox超时定时器TOT.Items6"), resources.GetString("ComboBox超时定时器TOT.Items7"), resources.GetString("ComboBox超时定时器TOT.Items8"), resources.GetString("ComboBox超时定时器TOT.Items9"), resources.GetString("ComboBox超时定时器TOT.Items10"), resources.GetString("ComboBox超时定时器TOT.Items11"), resources.GetString("ComboBox超时定时器TOT.Items12"), resources.GetString("ComboBox超时定时器TOT.Items13"), resources.GetString("ComboBox超时定时器TOT.Items14"), resources.GetString("ComboBox超时定时器TOT.Items15"), resources.GetString("ComboBox超时定时器TOT.Items16"), resources.GetString("ComboBox超时定时器TOT.Items17"), resources.GetString("ComboBox超时定时器TOT.Items18"), resources.GetString("ComboBox超时定时器TOT.Items19"), resources.GetString("ComboBox超时定时器TOT.Items20"), resources.GetString("ComboBox超时定时器TOT.Items21"), resources.GetString("ComboBox超时定时器TOT.Items22"), resources.GetString("ComboBox超时定时器TOT.Items23"), resources.GetString("ComboBox超时定时器TOT.Items24"), resources.GetString("ComboBox超时定时器TOT.Items25"), resources.GetString("ComboBox超时定时器TOT.Items26"), resources.GetString("ComboBox超时定时器TOT.Items27"), resources.GetString("ComboBox超时定时器TOT.Items28"), resources.GetString("ComboBox超时定时器TOT.Items29"), resources.GetString("ComboBox超时定时器TOT.Items30"), resources.GetString("ComboBox超时定时器TOT.Items31"), resources.GetString("ComboBox超时定时器TOT.Items32"), resources.GetString("ComboBox超时定时器TOT.Items33"), resources.GetString("ComboBox超时定时器TOT.Items34"), resources.GetString("ComboBox超时定时器TOT.Items35"), resources.GetString("ComboBox超时定时器TOT.Items36"), resources.GetString("ComboBox超时定时器TOT.Items37"), resources.GetString("ComboBox超时定时器TOT.Items38"), resources.GetString("ComboBox超时定时器TOT.Items39"), resources.GetString("ComboBox超时定时器TOT.Items40")})
        Me.ComboBox超时定时器TOT.Name = "ComboBox超时定时器TOT"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.ComboBox尾音消除方式)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.ComboBox噪声消除设置)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.ComboBox风扇控制)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.ComboBox单频段模式)
        Me.GroupBox3.Name = "GroupBox3"
        '
        'ComboBox单频段模式
        '
        resources.ApplyResources(Me.ComboBox单频段模式, "ComboBox单频段模式")
        Me.ComboBox单频段模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox单频段模式.Items.AddRange(New Object() {resources.GetString("ComboBox单频段模式.Items"), resources.GetString("ComboBox单频段模式.Items1")})
        Me.ComboBox单频段模式.Name = "ComboBox单频段模式"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'ComboBox风扇控制
        '
        resources.ApplyResources(Me.ComboBox风扇控制, "ComboBox风扇控制")
        Me.ComboBox风扇控制.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox风扇控制.Items.AddRange(New Object() {resources.GetString("ComboBox风扇控制.Items"), resources.GetString("ComboBox风扇控制.Items1"), resources.GetString("ComboBox风扇控制.Items2")})
        Me.ComboBox风扇控制.Name = "ComboBox风扇控制"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'ComboBox噪声消除设置
        '
        resources.ApplyResources(Me.ComboBox噪声消除设置, "ComboBox噪声消除设置")
        Me.ComboBox噪声消除设置.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox噪声消除设置.Items.AddRange(New Object() {resources.GetString("ComboBox噪声消除设置.Items"), resources.GetString("ComboBox噪声消除设置.Items1"), resources.GetString("ComboBox噪声消除设置.Items2"), resources.GetString("ComboBox噪声消除设置.Items3"), resources.GetString("ComboBox噪声消除设置.Items4")})
        Me.ComboBox噪声消除设置.Name = "ComboBox噪声消除设置"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'ComboBox尾音消除方式
        '
        resources.ApplyResources(Me.ComboBox尾音消除方式, "ComboBox尾音消除方式")
        Me.ComboBox尾音消除方式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox尾音消除方式.Items.AddRange(New Object() {resources.GetString("ComboBox尾音消除方式.Items"), resources.GetString("ComboBox尾音消除方式.Items1"), resources.GetString("ComboBox尾音消除方式.Items2"), resources.GetString("ComboBox尾音消除方式.Items3")})
        Me.ComboBox尾音消除方式.Name = "ComboBox尾音消除方式"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.CheckBox气象告警)
        Me.GroupBox5.Name = "GroupBox5"
        '
        'CheckBox气象告警
        '
        resources.ApplyResources(Me.CheckBox气象告警, "CheckBox气象告警")
        Me.CheckBox气象告警.Name = "CheckBox气象告警"
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.ComboBox静噪等级_B)
        Me.GroupBox6.Name = "GroupBox6"
        '
        'ComboBox静噪等级_B
        '
        resources.ApplyResources(Me.ComboBox静噪等级_B, "ComboBox静噪等级_B")
        Me.ComboBox静噪等级_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静噪等级_B.Items.AddRange(New Object() {resources.GetString("ComboBox静噪等级_B.Items"), resources.GetString("ComboBox静噪等级_B.Items1"), resources.GetString("ComboBox静噪等级_B.Items2"), resources.GetString("ComboBox静噪等级_B.Items3"), resources.GetString("ComboBox静噪等级_B.Items4"), resources.GetString("ComboBox静噪等级_B.Items5"), resources.GetString("ComboBox静噪等级_B.Items6"), resources.GetString("ComboBox静噪等级_B.Items7"), resources.GetString("ComboBox静噪等级_B.Items8"), resources.GetString("ComboBox静噪等级_B.Items9")})
        Me.ComboBox静噪等级_B.Name = "ComboBox静噪等级_B"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'GroupBox7
        '
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.ComboBox前面板键盘锁)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.ComboBox提示音音量)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.ComboBoxAM步进)
        Me.GroupBox7.Controls.Add(Me.CheckBox调谐旋钮启用)
        Me.GroupBox7.Controls.Add(Me.CheckBoxVHF频段AIP)
        Me.GroupBox7.Controls.Add(Me.CheckBoxPTT锁定)
        Me.GroupBox7.Controls.Add(Me.CheckBoxUHF频段AIP)
        Me.GroupBox7.Controls.Add(Me.CheckBox提示音开关)
        Me.GroupBox7.Controls.Add(Me.CheckBox副频静音)
        Me.GroupBox7.Controls.Add(Me.CheckBox副频繁忙提示)
        Me.GroupBox7.Name = "GroupBox7"
        '
        'CheckBox副频繁忙提示
        '
        resources.ApplyResources(Me.CheckBox副频繁忙提示, "CheckBox副频繁忙提示")
        Me.CheckBox副频繁忙提示.Name = "CheckBox副频繁忙提示"
        '
        'CheckBox副频静音
        '
        resources.ApplyResources(Me.CheckBox副频静音, "CheckBox副频静音")
        Me.CheckBox副频静音.Name = "CheckBox副频静音"
        '
        'CheckBox提示音开关
        '
        resources.ApplyResources(Me.CheckBox提示音开关, "CheckBox提示音开关")
        Me.CheckBox提示音开关.Name = "CheckBox提示音开关"
        '
        'CheckBoxUHF频段AIP
        '
        resources.ApplyResources(Me.CheckBoxUHF频段AIP, "CheckBoxUHF频段AIP")
        Me.CheckBoxUHF频段AIP.Name = "CheckBoxUHF频段AIP"
        '
        'CheckBoxPTT锁定
        '
        resources.ApplyResources(Me.CheckBoxPTT锁定, "CheckBoxPTT锁定")
        Me.CheckBoxPTT锁定.Name = "CheckBoxPTT锁定"
        '
        'CheckBoxVHF频段AIP
        '
        resources.ApplyResources(Me.CheckBoxVHF频段AIP, "CheckBoxVHF频段AIP")
        Me.CheckBoxVHF频段AIP.Name = "CheckBoxVHF频段AIP"
        '
        'CheckBox调谐旋钮启用
        '
        resources.ApplyResources(Me.CheckBox调谐旋钮启用, "CheckBox调谐旋钮启用")
        Me.CheckBox调谐旋钮启用.Name = "CheckBox调谐旋钮启用"
        '
        'ComboBoxAM步进
        '
        resources.ApplyResources(Me.ComboBoxAM步进, "ComboBoxAM步进")
        Me.ComboBoxAM步进.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxAM步进.Items.AddRange(New Object() {resources.GetString("ComboBoxAM步进.Items"), resources.GetString("ComboBoxAM步进.Items1"), resources.GetString("ComboBoxAM步进.Items2"), resources.GetString("ComboBoxAM步进.Items3")})
        Me.ComboBoxAM步进.Name = "ComboBoxAM步进"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'ComboBox提示音音量
        '
        resources.ApplyResources(Me.ComboBox提示音音量, "ComboBox提示音音量")
        Me.ComboBox提示音音量.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音音量.Items.AddRange(New Object() {resources.GetString("ComboBox提示音音量.Items"), resources.GetString("ComboBox提示音音量.Items1"), resources.GetString("ComboBox提示音音量.Items2"), resources.GetString("ComboBox提示音音量.Items3"), resources.GetString("ComboBox提示音音量.Items4"), resources.GetString("ComboBox提示音音量.Items5"), resources.GetString("ComboBox提示音音量.Items6"), resources.GetString("ComboBox提示音音量.Items7"), resources.GetString("ComboBox提示音音量.Items8"), resources.GetString("ComboBox提示音音量.Items9")})
        Me.ComboBox提示音音量.Name = "ComboBox提示音音量"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'ComboBox前面板键盘锁
        '
        resources.ApplyResources(Me.ComboBox前面板键盘锁, "ComboBox前面板键盘锁")
        Me.ComboBox前面板键盘锁.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox前面板键盘锁.Items.AddRange(New Object() {resources.GetString("ComboBox前面板键盘锁.Items"), resources.GetString("ComboBox前面板键盘锁.Items1")})
        Me.ComboBox前面板键盘锁.Name = "ComboBox前面板键盘锁"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.ComboBox自动中继差频)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownFM发射频率)
        Me.GroupBox8.Controls.Add(Me.CheckBox收音机开启)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.CheckBox拍频偏移)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.ComboBox静噪悬迟时间)
        Me.GroupBox8.Controls.Add(Me.Label39)
        Me.GroupBox8.Controls.Add(Me.ComboBox绿色屏幕)
        Me.GroupBox8.Controls.Add(Me.Label40)
        Me.GroupBox8.Controls.Add(Me.ComboBox背光灯开关)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.ComboBox屏幕亮度)
        Me.GroupBox8.Controls.Add(Me.Label42)
        Me.GroupBox8.Controls.Add(Me.ComboBoxLCD亮度)
        Me.GroupBox8.Controls.Add(Me.Label37)
        Me.GroupBox8.Controls.Add(Me.ComboBox红色屏幕)
        Me.GroupBox8.Controls.Add(Me.Label38)
        Me.GroupBox8.Controls.Add(Me.ComboBox蓝色屏幕)
        Me.GroupBox8.Controls.Add(Me.Label35)
        Me.GroupBox8.Controls.Add(Me.ComboBox波段模式_B)
        Me.GroupBox8.Controls.Add(Me.Label36)
        Me.GroupBox8.Controls.Add(Me.ComboBox气象告警信道号_B)
        Me.GroupBox8.Controls.Add(Me.Label32)
        Me.GroupBox8.Controls.Add(Me.ComboBox对讲机信道号_B)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.ComboBox对讲机信道号_A)
        Me.GroupBox8.Controls.Add(Me.Label33)
        Me.GroupBox8.Controls.Add(Me.ComboBox波段模式_A)
        Me.GroupBox8.Controls.Add(Me.Label34)
        Me.GroupBox8.Controls.Add(Me.ComboBox气象告警信道号_A)
        Me.GroupBox8.Controls.Add(Me.CheckBox麦克风键锁)
        Me.GroupBox8.Controls.Add(Me.CheckBoxVFO频率联动功能)
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.ComboBox对讲机工作模式_B)
        Me.GroupBox8.Controls.Add(Me.Label24)
        Me.GroupBox8.Controls.Add(Me.ComboBox导频频率设置)
        Me.GroupBox8.Controls.Add(Me.Label25)
        Me.GroupBox8.Controls.Add(Me.ComboBox喇叭选择)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.ComboBox中继功能)
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.ComboBoxPTT_ID暂停时间)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Controls.Add(Me.ComboBox静音保持时间)
        Me.GroupBox8.Controls.Add(Me.CheckBox信道功能自动保存)
        Me.GroupBox8.Controls.Add(Me.CheckBoxFM发射使能)
        Me.GroupBox8.Controls.Add(Me.Label20)
        Me.GroupBox8.Controls.Add(Me.ComboBox航空频段频率步进)
        Me.GroupBox8.Controls.Add(Me.Label19)
        Me.GroupBox8.Controls.Add(Me.ComboBox主频段模式)
        Me.GroupBox8.Controls.Add(Me.Label21)
        Me.GroupBox8.Controls.Add(Me.ComboBox自动关机时间)
        Me.GroupBox8.Controls.Add(Me.Label22)
        Me.GroupBox8.Controls.Add(Me.ComboBox对讲机工作模式_A)
        Me.GroupBox8.Controls.Add(Me.Label17)
        Me.GroupBox8.Controls.Add(Me.ComboBox开机显示LOGO)
        Me.GroupBox8.Name = "GroupBox8"
        '
        'ComboBox开机显示LOGO
        '
        resources.ApplyResources(Me.ComboBox开机显示LOGO, "ComboBox开机显示LOGO")
        Me.ComboBox开机显示LOGO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox开机显示LOGO.Items.AddRange(New Object() {resources.GetString("ComboBox开机显示LOGO.Items"), resources.GetString("ComboBox开机显示LOGO.Items1")})
        Me.ComboBox开机显示LOGO.Name = "ComboBox开机显示LOGO"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'ComboBox对讲机工作模式_A
        '
        resources.ApplyResources(Me.ComboBox对讲机工作模式_A, "ComboBox对讲机工作模式_A")
        Me.ComboBox对讲机工作模式_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox对讲机工作模式_A.Items.AddRange(New Object() {resources.GetString("ComboBox对讲机工作模式_A.Items"), resources.GetString("ComboBox对讲机工作模式_A.Items1"), resources.GetString("ComboBox对讲机工作模式_A.Items2")})
        Me.ComboBox对讲机工作模式_A.Name = "ComboBox对讲机工作模式_A"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'ComboBox自动关机时间
        '
        resources.ApplyResources(Me.ComboBox自动关机时间, "ComboBox自动关机时间")
        Me.ComboBox自动关机时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动关机时间.Items.AddRange(New Object() {resources.GetString("ComboBox自动关机时间.Items"), resources.GetString("ComboBox自动关机时间.Items1"), resources.GetString("ComboBox自动关机时间.Items2"), resources.GetString("ComboBox自动关机时间.Items3"), resources.GetString("ComboBox自动关机时间.Items4")})
        Me.ComboBox自动关机时间.Name = "ComboBox自动关机时间"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'ComboBox主频段模式
        '
        resources.ApplyResources(Me.ComboBox主频段模式, "ComboBox主频段模式")
        Me.ComboBox主频段模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox主频段模式.Items.AddRange(New Object() {resources.GetString("ComboBox主频段模式.Items"), resources.GetString("ComboBox主频段模式.Items1")})
        Me.ComboBox主频段模式.Name = "ComboBox主频段模式"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'ComboBox航空频段频率步进
        '
        resources.ApplyResources(Me.ComboBox航空频段频率步进, "ComboBox航空频段频率步进")
        Me.ComboBox航空频段频率步进.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox航空频段频率步进.Items.AddRange(New Object() {resources.GetString("ComboBox航空频段频率步进.Items"), resources.GetString("ComboBox航空频段频率步进.Items1")})
        Me.ComboBox航空频段频率步进.Name = "ComboBox航空频段频率步进"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'CheckBoxFM发射使能
        '
        resources.ApplyResources(Me.CheckBoxFM发射使能, "CheckBoxFM发射使能")
        Me.CheckBoxFM发射使能.Name = "CheckBoxFM发射使能"
        '
        'CheckBox信道功能自动保存
        '
        resources.ApplyResources(Me.CheckBox信道功能自动保存, "CheckBox信道功能自动保存")
        Me.CheckBox信道功能自动保存.Name = "CheckBox信道功能自动保存"
        '
        'ComboBox静音保持时间
        '
        resources.ApplyResources(Me.ComboBox静音保持时间, "ComboBox静音保持时间")
        Me.ComboBox静音保持时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静音保持时间.Items.AddRange(New Object() {resources.GetString("ComboBox静音保持时间.Items"), resources.GetString("ComboBox静音保持时间.Items1"), resources.GetString("ComboBox静音保持时间.Items2"), resources.GetString("ComboBox静音保持时间.Items3"), resources.GetString("ComboBox静音保持时间.Items4"), resources.GetString("ComboBox静音保持时间.Items5"), resources.GetString("ComboBox静音保持时间.Items6"), resources.GetString("ComboBox静音保持时间.Items7"), resources.GetString("ComboBox静音保持时间.Items8"), resources.GetString("ComboBox静音保持时间.Items9"), resources.GetString("ComboBox静音保持时间.Items10"), resources.GetString("ComboBox静音保持时间.Items11"), resources.GetString("ComboBox静音保持时间.Items12"), resources.GetString("ComboBox静音保持时间.Items13"), resources.GetString("ComboBox静音保持时间.Items14"), resources.GetString("ComboBox静音保持时间.Items15"), resources.GetString("ComboBox静音保持时间.Items16"), resources.GetString("ComboBox静音保持时间.Items17"), resources.GetString("ComboBox静音保持时间.Items18"), resources.GetString("ComboBox静音保持时间.Items19"), resources.GetString("ComboBox静音保持时间.Items20"), resources.GetString("ComboBox静音保持时间.Items21"), resources.GetString("ComboBox静音保持时间.Items22"), resources.GetString("ComboBox静音保持时间.Items23"), resources.GetString("ComboBox静音保持时间.Items24"), resources.GetString("ComboBox静音保持时间.Items25"), resources.GetString("ComboBox静音保持时间.Items26"), resources.GetString("ComboBox静音保持时间.Items27"), resources.GetString("ComboBox静音保持时间.Items28"), resources.GetString("ComboBox静音保持时间.Items29"), resources.GetString("ComboBox静音保持时间.Items30")})
        Me.ComboBox静音保持时间.Name = "ComboBox静音保持时间"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'ComboBoxPTT_ID暂停时间
        '
        resources.ApplyResources(Me.ComboBoxPTT_ID暂停时间, "ComboBoxPTT_ID暂停时间")
        Me.ComboBoxPTT_ID暂停时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTT_ID暂停时间.Items.AddRange(New Object() {resources.GetString("ComboBoxPTT_ID暂停时间.Items"), resources.GetString("ComboBoxPTT_ID暂停时间.Items1"), resources.GetString("ComboBoxPTT_ID暂停时间.Items2"), resources.GetString("ComboBoxPTT_ID暂停时间.Items3"), resources.GetString("ComboBoxPTT_ID暂停时间.Items4"), resources.GetString("ComboBoxPTT_ID暂停时间.Items5"), resources.GetString("ComboBoxPTT_ID暂停时间.Items6"), resources.GetString("ComboBoxPTT_ID暂停时间.Items7"), resources.GetString("ComboBoxPTT_ID暂停时间.Items8"), resources.GetString("ComboBoxPTT_ID暂停时间.Items9"), resources.GetString("ComboBoxPTT_ID暂停时间.Items10"), resources.GetString("ComboBoxPTT_ID暂停时间.Items11"), resources.GetString("ComboBoxPTT_ID暂停时间.Items12"), resources.GetString("ComboBoxPTT_ID暂停时间.Items13"), resources.GetString("ComboBoxPTT_ID暂停时间.Items14"), resources.GetString("ComboBoxPTT_ID暂停时间.Items15"), resources.GetString("ComboBoxPTT_ID暂停时间.Items16"), resources.GetString("ComboBoxPTT_ID暂停时间.Items17"), resources.GetString("ComboBoxPTT_ID暂停时间.Items18"), resources.GetString("ComboBoxPTT_ID暂停时间.Items19"), resources.GetString("ComboBoxPTT_ID暂停时间.Items20"), resources.GetString("ComboBoxPTT_ID暂停时间.Items21"), resources.GetString("ComboBoxPTT_ID暂停时间.Items22"), resources.GetString("ComboBoxPTT_ID暂停时间.Items23"), resources.GetString("ComboBoxPTT_ID暂停时间.Items24"), resources.GetString("ComboBoxPTT_ID暂停时间.Items25"), resources.GetString("ComboBoxPTT_ID暂停时间.Items26"), resources.GetString("ComboBoxPTT_ID暂停时间.Items27"), resources.GetString("ComboBoxPTT_ID暂停时间.Items28"), resources.GetString("ComboBoxPTT_ID暂停时间.Items29"), resources.GetString("ComboBoxPTT_ID暂停时间.Items30")})
        Me.ComboBoxPTT_ID暂停时间.Name = "ComboBoxPTT_ID暂停时间"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'ComboBox中继功能
        '
        resources.ApplyResources(Me.ComboBox中继功能, "ComboBox中继功能")
        Me.ComboBox中继功能.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox中继功能.Items.AddRange(New Object() {resources.GetString("ComboBox中继功能.Items"), resources.GetString("ComboBox中继功能.Items1"), resources.GetString("ComboBox中继功能.Items2")})
        Me.ComboBox中继功能.Name = "ComboBox中继功能"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'ComboBox喇叭选择
        '
        resources.ApplyResources(Me.ComboBox喇叭选择, "ComboBox喇叭选择")
        Me.ComboBox喇叭选择.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox喇叭选择.Items.AddRange(New Object() {resources.GetString("ComboBox喇叭选择.Items"), resources.GetString("ComboBox喇叭选择.Items1"), resources.GetString("ComboBox喇叭选择.Items2")})
        Me.ComboBox喇叭选择.Name = "ComboBox喇叭选择"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'ComboBox导频频率设置
        '
        resources.ApplyResources(Me.ComboBox导频频率设置, "ComboBox导频频率设置")
        Me.ComboBox导频频率设置.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox导频频率设置.Items.AddRange(New Object() {resources.GetString("ComboBox导频频率设置.Items"), resources.GetString("ComboBox导频频率设置.Items1"), resources.GetString("ComboBox导频频率设置.Items2"), resources.GetString("ComboBox导频频率设置.Items3")})
        Me.ComboBox导频频率设置.Name = "ComboBox导频频率设置"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'ComboBox对讲机工作模式_B
        '
        resources.ApplyResources(Me.ComboBox对讲机工作模式_B, "ComboBox对讲机工作模式_B")
        Me.ComboBox对讲机工作模式_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox对讲机工作模式_B.Items.AddRange(New Object() {resources.GetString("ComboBox对讲机工作模式_B.Items"), resources.GetString("ComboBox对讲机工作模式_B.Items1"), resources.GetString("ComboBox对讲机工作模式_B.Items2")})
        Me.ComboBox对讲机工作模式_B.Name = "ComboBox对讲机工作模式_B"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'CheckBoxVFO频率联动功能
        '
        resources.ApplyResources(Me.CheckBoxVFO频率联动功能, "CheckBoxVFO频率联动功能")
        Me.CheckBoxVFO频率联动功能.Name = "CheckBoxVFO频率联动功能"
        '
        'CheckBox麦克风键锁
        '
        resources.ApplyResources(Me.CheckBox麦克风键锁, "CheckBox麦克风键锁")
        Me.CheckBox麦克风键锁.Name = "CheckBox麦克风键锁"
        '
        'ComboBox气象告警信道号_A
        '
        resources.ApplyResources(Me.ComboBox气象告警信道号_A, "ComboBox气象告警信道号_A")
        Me.ComboBox气象告警信道号_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox气象告警信道号_A.Items.AddRange(New Object() {resources.GetString("ComboBox气象告警信道号_A.Items"), resources.GetString("ComboBox气象告警信道号_A.Items1"), resources.GetString("ComboBox气象告警信道号_A.Items2"), resources.GetString("ComboBox气象告警信道号_A.Items3"), resources.GetString("ComboBox气象告警信道号_A.Items4"), resources.GetString("ComboBox气象告警信道号_A.Items5"), resources.GetString("ComboBox气象告警信道号_A.Items6"), resources.GetString("ComboBox气象告警信道号_A.Items7"), resources.GetString("ComboBox气象告警信道号_A.Items8"), resources.GetString("ComboBox气象告警信道号_A.Items9")})
        Me.ComboBox气象告警信道号_A.Name = "ComboBox气象告警信道号_A"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'ComboBox波段模式_A
        '
        resources.ApplyResources(Me.ComboBox波段模式_A, "ComboBox波段模式_A")
        Me.ComboBox波段模式_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox波段模式_A.Items.AddRange(New Object() {resources.GetString("ComboBox波段模式_A.Items"), resources.GetString("ComboBox波段模式_A.Items1")})
        Me.ComboBox波段模式_A.Name = "ComboBox波段模式_A"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'ComboBox对讲机信道号_A
        '
        resources.ApplyResources(Me.ComboBox对讲机信道号_A, "ComboBox对讲机信道号_A")
        Me.ComboBox对讲机信道号_A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox对讲机信道号_A.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255", "256", "257", "258", "259", "260", "261", "262", "263", "264", "265", "266", "267", "268", "269", "270", "271", "272", "273", "274", "275", "276", "277", "278", "279", "280", "281", "282", "283", "284", "285", "286", "287", "288", "289", "290", "291", "292", "293", "294", "295", "296", "297", "298", "299", "300", "301", "302", "303", "304", "305", "306", "307", "308", "309", "310", "311", "312", "313", "314", "315", "316", "317", "318", "319", "320", "321", "322", "323", "324", "325", "326", "327", "328", "329", "330", "331", "332", "333", "334", "335", "336", "337", "338", "339", "340", "341", "342", "343", "344", "345", "346", "347", "348", "349", "350", "351", "352", "353", "354", "355", "356", "357", "358", "359", "360", "361", "362", "363", "364", "365", "366", "367", "368", "369", "370", "371", "372", "373", "374", "375", "376", "377", "378", "379", "380", "381", "382", "383", "384", "385", "386", "387", "388", "389", "390", "391", "392", "393", "394", "395", "396", "397", "398", "399", "400", "401", "402", "403", "404", "405", "406", "407", "408", "409", "410", "411", "412", "413", "414", "415", "416", "417", "418", "419", "420", "421", "422", "423", "424", "425", "426", "427", "428", "429", "430", "431", "432", "433", "434", "435", "436", "437", "438", "439", "440", "441", "442", "443", "444", "445", "446", "447", "448", "449", "450", "451", "452", "453", "454", "455", "456", "457", "458", "459", "460", "461", "462", "463", "464", "465", "466", "467", "468", "469", "470", "471", "472", "473", "474", "475", "476", "477", "478", "479", "480", "481", "482", "483", "484", "485", "486", "487", "488", "489", "490", "491", "492", "493", "494", "495", "496", "497", "498", "499", "500", "501", "502", "503", "504", "505", "506", "507", "508", "509", "510", "511"})
        Me.ComboBox对讲机信道号_A.Name = "ComboBox对讲机信道号_A"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'ComboBox对讲机信道号_B
        '
        resources.ApplyResources(Me.ComboBox对讲机信道号_B, "ComboBox对讲机信道号_B")
        Me.ComboBox对讲机信道号_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox对讲机信道号_B.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255", "256", "257", "258", "259", "260", "261", "262", "263", "264", "265", "266", "267", "268", "269", "270", "271", "272", "273", "274", "275", "276", "277", "278", "279", "280", "281", "282", "283", "284", "285", "286", "287", "288", "289", "290", "291", "292", "293", "294", "295", "296", "297", "298", "299", "300", "301", "302", "303", "304", "305", "306", "307", "308", "309", "310", "311", "312", "313", "314", "315", "316", "317", "318", "319", "320", "321", "322", "323", "324", "325", "326", "327", "328", "329", "330", "331", "332", "333", "334", "335", "336", "337", "338", "339", "340", "341", "342", "343", "344", "345", "346", "347", "348", "349", "350", "351", "352", "353", "354", "355", "356", "357", "358", "359", "360", "361", "362", "363", "364", "365", "366", "367", "368", "369", "370", "371", "372", "373", "374", "375", "376", "377", "378", "379", "380", "381", "382", "383", "384", "385", "386", "387", "388", "389", "390", "391", "392", "393", "394", "395", "396", "397", "398", "399", "400", "401", "402", "403", "404", "405", "406", "407", "408", "409", "410", "411", "412", "413", "414", "415", "416", "417", "418", "419", "420", "421", "422", "423", "424", "425", "426", "427", "428", "429", "430", "431", "432", "433", "434", "435", "436", "437", "438", "439", "440", "441", "442", "443", "444", "445", "446", "447", "448", "449", "450", "451", "452", "453", "454", "455", "456", "457", "458", "459", "460", "461", "462", "463", "464", "465", "466", "467", "468", "469", "470", "471", "472", "473", "474", "475", "476", "477", "478", "479", "480", "481", "482", "483", "484", "485", "486", "487", "488", "489", "490", "491", "492", "493", "494", "495", "496", "497", "498", "499", "500", "501", "502", "503", "504", "505", "506", "507", "508", "509", "510", "511"})
        Me.ComboBox对讲机信道号_B.Name = "ComboBox对讲机信道号_B"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'ComboBox气象告警信道号_B
        '
        resources.ApplyResources(Me.ComboBox气象告警信道号_B, "ComboBox气象告警信道号_B")
        Me.ComboBox气象告警信道号_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox气象告警信道号_B.Items.AddRange(New Object() {resources.GetString("ComboBox气象告警信道号_B.Items"), resources.GetString("ComboBox气象告警信道号_B.Items1"), resources.GetString("ComboBox气象告警信道号_B.Items2"), resources.GetString("ComboBox气象告警信道号_B.Items3"), resources.GetString("ComboBox气象告警信道号_B.Items4"), resources.GetString("ComboBox气象告警信道号_B.Items5"), resources.GetString("ComboBox气象告警信道号_B.Items6"), resources.GetString("ComboBox气象告警信道号_B.Items7"), resources.GetString("ComboBox气象告警信道号_B.Items8"), resources.GetString("ComboBox气象告警信道号_B.Items9")})
        Me.ComboBox气象告警信道号_B.Name = "ComboBox气象告警信道号_B"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'ComboBox波段模式_B
        '
        resources.ApplyResources(Me.ComboBox波段模式_B, "ComboBox波段模式_B")
        Me.ComboBox波段模式_B.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox波段模式_B.Items.AddRange(New Object() {resources.GetString("ComboBox波段模式_B.Items"), resources.GetString("ComboBox波段模式_B.Items1")})
        Me.ComboBox波段模式_B.Name = "ComboBox波段模式_B"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'ComboBox蓝色屏幕
        '
        resources.ApplyResources(Me.ComboBox蓝色屏幕, "ComboBox蓝色屏幕")
        Me.ComboBox蓝色屏幕.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox蓝色屏幕.Items.AddRange(New Object() {resources.GetString("ComboBox蓝色屏幕.Items"), resources.GetString("ComboBox蓝色屏幕.Items1"), resources.GetString("ComboBox蓝色屏幕.Items2"), resources.GetString("ComboBox蓝色屏幕.Items3"), resources.GetString("ComboBox蓝色屏幕.Items4"), resources.GetString("ComboBox蓝色屏幕.Items5"), resources.GetString("ComboBox蓝色屏幕.Items6"), resources.GetString("ComboBox蓝色屏幕.Items7"), resources.GetString("ComboBox蓝色屏幕.Items8"), resources.GetString("ComboBox蓝色屏幕.Items9")})
        Me.ComboBox蓝色屏幕.Name = "ComboBox蓝色屏幕"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'ComboBox红色屏幕
        '
        resources.ApplyResources(Me.ComboBox红色屏幕, "ComboBox红色屏幕")
        Me.ComboBox红色屏幕.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox红色屏幕.Items.AddRange(New Object() {resources.GetString("ComboBox红色屏幕.Items"), resources.GetString("ComboBox红色屏幕.Items1"), resources.GetString("ComboBox红色屏幕.Items2"), resources.GetString("ComboBox红色屏幕.Items3"), resources.GetString("ComboBox红色屏幕.Items4"), resources.GetString("ComboBox红色屏幕.Items5"), resources.GetString("ComboBox红色屏幕.Items6"), resources.GetString("ComboBox红色屏幕.Items7"), resources.GetString("ComboBox红色屏幕.Items8"), resources.GetString("ComboBox红色屏幕.Items9")})
        Me.ComboBox红色屏幕.Name = "ComboBox红色屏幕"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'ComboBoxLCD亮度
        '
        resources.ApplyResources(Me.ComboBoxLCD亮度, "ComboBoxLCD亮度")
        Me.ComboBoxLCD亮度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxLCD亮度.Items.AddRange(New Object() {resources.GetString("ComboBoxLCD亮度.Items"), resources.GetString("ComboBoxLCD亮度.Items1"), resources.GetString("ComboBoxLCD亮度.Items2"), resources.GetString("ComboBoxLCD亮度.Items3"), resources.GetString("ComboBoxLCD亮度.Items4"), resources.GetString("ComboBoxLCD亮度.Items5"), resources.GetString("ComboBoxLCD亮度.Items6"), resources.GetString("ComboBoxLCD亮度.Items7"), resources.GetString("ComboBoxLCD亮度.Items8"), resources.GetString("ComboBoxLCD亮度.Items9")})
        Me.ComboBoxLCD亮度.Name = "ComboBoxLCD亮度"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'ComboBox屏幕亮度
        '
        resources.ApplyResources(Me.ComboBox屏幕亮度, "ComboBox屏幕亮度")
        Me.ComboBox屏幕亮度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox屏幕亮度.Items.AddRange(New Object() {resources.GetString("ComboBox屏幕亮度.Items"), resources.GetString("ComboBox屏幕亮度.Items1"), resources.GetString("ComboBox屏幕亮度.Items2"), resources.GetString("ComboBox屏幕亮度.Items3"), resources.GetString("ComboBox屏幕亮度.Items4"), resources.GetString("ComboBox屏幕亮度.Items5"), resources.GetString("ComboBox屏幕亮度.Items6"), resources.GetString("ComboBox屏幕亮度.Items7"), resources.GetString("ComboBox屏幕亮度.Items8"), resources.GetString("ComboBox屏幕亮度.Items9")})
        Me.ComboBox屏幕亮度.Name = "ComboBox屏幕亮度"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'ComboBox背光灯开关
        '
        resources.ApplyResources(Me.ComboBox背光灯开关, "ComboBox背光灯开关")
        Me.ComboBox背光灯开关.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox背光灯开关.Items.AddRange(New Object() {resources.GetString("ComboBox背光灯开关.Items"), resources.GetString("ComboBox背光灯开关.Items1"), resources.GetString("ComboBox背光灯开关.Items2")})
        Me.ComboBox背光灯开关.Name = "ComboBox背光灯开关"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'ComboBox绿色屏幕
        '
        resources.ApplyResources(Me.ComboBox绿色屏幕, "ComboBox绿色屏幕")
        Me.ComboBox绿色屏幕.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox绿色屏幕.Items.AddRange(New Object() {resources.GetString("ComboBox绿色屏幕.Items"), resources.GetString("ComboBox绿色屏幕.Items1"), resources.GetString("ComboBox绿色屏幕.Items2"), resources.GetString("ComboBox绿色屏幕.Items3"), resources.GetString("ComboBox绿色屏幕.Items4"), resources.GetString("ComboBox绿色屏幕.Items5"), resources.GetString("ComboBox绿色屏幕.Items6"), resources.GetString("ComboBox绿色屏幕.Items7"), resources.GetString("ComboBox绿色屏幕.Items8"), resources.GetString("ComboBox绿色屏幕.Items9")})
        Me.ComboBox绿色屏幕.Name = "ComboBox绿色屏幕"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'ComboBox静噪悬迟时间
        '
        resources.ApplyResources(Me.ComboBox静噪悬迟时间, "ComboBox静噪悬迟时间")
        Me.ComboBox静噪悬迟时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静噪悬迟时间.Items.AddRange(New Object() {resources.GetString("ComboBox静噪悬迟时间.Items"), resources.GetString("ComboBox静噪悬迟时间.Items1")})
        Me.ComboBox静噪悬迟时间.Name = "ComboBox静噪悬迟时间"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'CheckBox拍频偏移
        '
        resources.ApplyResources(Me.CheckBox拍频偏移, "CheckBox拍频偏移")
        Me.CheckBox拍频偏移.Name = "CheckBox拍频偏移"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'CheckBox收音机开启
        '
        resources.ApplyResources(Me.CheckBox收音机开启, "CheckBox收音机开启")
        Me.CheckBox收音机开启.Name = "CheckBox收音机开启"
        '
        'NumericUpDownFM发射频率
        '
        resources.ApplyResources(Me.NumericUpDownFM发射频率, "NumericUpDownFM发射频率")
        Me.NumericUpDownFM发射频率.DecimalPlaces = 1
        Me.NumericUpDownFM发射频率.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDownFM发射频率.Minimum = New Decimal(New Integer() {76, 0, 0, 0})
        Me.NumericUpDownFM发射频率.Maximum = New Decimal(New Integer() {108, 0, 0, 0})
        Me.NumericUpDownFM发射频率.Value = New Decimal(New Integer() {88, 0, 0, 0})
        Me.NumericUpDownFM发射频率.Name = "NumericUpDownFM发射频率"
        '
        'ComboBox自动中继差频
        '
        resources.ApplyResources(Me.ComboBox自动中继差频, "ComboBox自动中继差频")
        Me.ComboBox自动中继差频.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动中继差频.Items.AddRange(New Object() {resources.GetString("ComboBox自动中继差频.Items"), resources.GetString("ComboBox自动中继差频.Items1"), resources.GetString("ComboBox自动中继差频.Items2")})
        Me.ComboBox自动中继差频.Name = "ComboBox自动中继差频"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        '
        'TypeFuncMsgForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "TypeFuncMsgForm"
        CType(Me.NumericUpDownFM发射频率, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
