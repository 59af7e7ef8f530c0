Partial Class _2ToneForm
     Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_2ToneForm))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column第一个音频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column第二个音频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column第一个音持续时间 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column第二个音持续时间 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column音频间隔时间 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column长音持续时间 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column别名 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音1_4 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式1_4 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式1_4 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.NumericUpDown1_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown1_B = New System.Windows.Forms.NumericUpDown
        Me.Label18 = New System.Windows.Forms.Label
        Me.NumericUpDown1_A = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音1_3 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式1_3 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式1_3 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音1_2 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式1_2 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式1_2 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音1_1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式1_1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式1_1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音2_4 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式2_4 = New System.Windows.Forms.ComboBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式2_4 = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.NumericUpDown2_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown2_B = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.NumericUpDown2_A = New System.Windows.Forms.NumericUpDown
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音2_3 = New System.Windows.Forms.ComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式2_3 = New System.Windows.Forms.ComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式2_3 = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音2_2 = New System.Windows.Forms.ComboBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式2_2 = New System.Windows.Forms.ComboBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式2_2 = New System.Windows.Forms.ComboBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音2_1 = New System.Windows.Forms.ComboBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式2_1 = New System.Windows.Forms.ComboBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式2_1 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音3_4 = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式3_4 = New System.Windows.Forms.ComboBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式3_4 = New System.Windows.Forms.ComboBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.NumericUpDown3_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown3_B = New System.Windows.Forms.NumericUpDown
        Me.Label38 = New System.Windows.Forms.Label
        Me.NumericUpDown3_A = New System.Windows.Forms.NumericUpDown
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音3_3 = New System.Windows.Forms.ComboBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式3_3 = New System.Windows.Forms.ComboBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式3_3 = New System.Windows.Forms.ComboBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音3_2 = New System.Windows.Forms.ComboBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式3_2 = New System.Windows.Forms.ComboBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式3_2 = New System.Windows.Forms.ComboBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音3_1 = New System.Windows.Forms.ComboBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式3_1 = New System.Windows.Forms.ComboBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式3_1 = New System.Windows.Forms.ComboBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音4_4 = New System.Windows.Forms.ComboBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式4_4 = New System.Windows.Forms.ComboBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式4_4 = New System.Windows.Forms.ComboBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.NumericUpDown4_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown4_B = New System.Windows.Forms.NumericUpDown
        Me.Label54 = New System.Windows.Forms.Label
        Me.NumericUpDown4_A = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音4_3 = New System.Windows.Forms.ComboBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式4_3 = New System.Windows.Forms.ComboBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式4_3 = New System.Windows.Forms.ComboBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音4_2 = New System.Windows.Forms.ComboBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式4_2 = New System.Windows.Forms.ComboBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式4_2 = New System.Windows.Forms.ComboBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音4_1 = New System.Windows.Forms.ComboBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式4_1 = New System.Windows.Forms.ComboBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式4_1 = New System.Windows.Forms.ComboBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音5_4 = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式5_4 = New System.Windows.Forms.ComboBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式5_4 = New System.Windows.Forms.ComboBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.NumericUpDown5_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown5_B = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.NumericUpDown5_A = New System.Windows.Forms.NumericUpDown
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音5_3 = New System.Windows.Forms.ComboBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式5_3 = New System.Windows.Forms.ComboBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式5_3 = New System.Windows.Forms.ComboBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音5_2 = New System.Windows.Forms.ComboBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式5_2 = New System.Windows.Forms.ComboBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式5_2 = New System.Windows.Forms.ComboBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音5_1 = New System.Windows.Forms.ComboBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式5_1 = New System.Windows.Forms.ComboBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式5_1 = New System.Windows.Forms.ComboBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音6_4 = New System.Windows.Forms.ComboBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式6_4 = New System.Windows.Forms.ComboBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式6_4 = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.NumericUpDown6_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown6_B = New System.Windows.Forms.NumericUpDown
        Me.Label98 = New System.Windows.Forms.Label
        Me.NumericUpDown6_A = New System.Windows.Forms.NumericUpDown
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音6_3 = New System.Windows.Forms.ComboBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式6_3 = New System.Windows.Forms.ComboBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式6_3 = New System.Windows.Forms.ComboBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音6_2 = New System.Windows.Forms.ComboBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式6_2 = New System.Windows.Forms.ComboBox
        Me.Label106 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式6_2 = New System.Windows.Forms.ComboBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音6_1 = New System.Windows.Forms.ComboBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式6_1 = New System.Windows.Forms.ComboBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式6_1 = New System.Windows.Forms.ComboBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音7_4 = New System.Windows.Forms.ComboBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式7_4 = New System.Windows.Forms.ComboBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式7_4 = New System.Windows.Forms.ComboBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.NumericUpDown7_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown7_B = New System.Windows.Forms.NumericUpDown
        Me.Label114 = New System.Windows.Forms.Label
        Me.NumericUpDown7_A = New System.Windows.Forms.NumericUpDown
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音7_3 = New System.Windows.Forms.ComboBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式7_3 = New System.Windows.Forms.ComboBox
        Me.Label119 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式7_3 = New System.Windows.Forms.ComboBox
        Me.Label120 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音7_2 = New System.Windows.Forms.ComboBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式7_2 = New System.Windows.Forms.ComboBox
        Me.Label122 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式7_2 = New System.Windows.Forms.ComboBox
        Me.Label123 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音7_1 = New System.Windows.Forms.ComboBox
        Me.Label124 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式7_1 = New System.Windows.Forms.ComboBox
        Me.Label125 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式7_1 = New System.Windows.Forms.ComboBox
        Me.Label126 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音8_4 = New System.Windows.Forms.ComboBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式8_4 = New System.Windows.Forms.ComboBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式8_4 = New System.Windows.Forms.ComboBox
        Me.Label129 = New System.Windows.Forms.Label
        Me.NumericUpDown8_D = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8_C = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDown8_B = New System.Windows.Forms.NumericUpDown
        Me.Label130 = New System.Windows.Forms.Label
        Me.NumericUpDown8_A = New System.Windows.Forms.NumericUpDown
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音8_3 = New System.Windows.Forms.ComboBox
        Me.Label134 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式8_3 = New System.Windows.Forms.ComboBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式8_3 = New System.Windows.Forms.ComboBox
        Me.Label136 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音8_2 = New System.Windows.Forms.ComboBox
        Me.Label137 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式8_2 = New System.Windows.Forms.ComboBox
        Me.Label138 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式8_2 = New System.Windows.Forms.ComboBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.ComboBox提示音8_1 = New System.Windows.Forms.ComboBox
        Me.Label140 = New System.Windows.Forms.Label
        Me.ComboBox解开两音后的响应方式8_1 = New System.Windows.Forms.ComboBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.ComboBox两音的组合方式8_1 = New System.Windows.Forms.ComboBox
        Me.Label142 = New System.Windows.Forms.Label
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.ComboBox自动复位时间 = New System.Windows.Forms.ComboBox
        Me.ComboBox预载波时间 = New System.Windows.Forms.ComboBox
        Me.CheckBox空闲自动应答 = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CheckBox短哔音 = New System.Windows.Forms.CheckBox
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.ComboBox37 = New System.Windows.Forms.ComboBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.ComboBox38 = New System.Windows.Forms.ComboBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.ComboBox39 = New System.Windows.Forms.ComboBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.ComboBox40 = New System.Windows.Forms.ComboBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.ComboBox41 = New System.Windows.Forms.ComboBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.ComboBox42 = New System.Windows.Forms.ComboBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.ComboBox43 = New System.Windows.Forms.ComboBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.ComboBox44 = New System.Windows.Forms.ComboBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.ComboBox45 = New System.Windows.Forms.ComboBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.ComboBox46 = New System.Windows.Forms.ComboBox
        Me.Label80 = New System.Windows.Forms.Label
        Me.ComboBox47 = New System.Windows.Forms.ComboBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.ComboBox48 = New System.Windows.Forms.ComboBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NumericUpDown1_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.NumericUpDown2_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.NumericUpDown3_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDown4_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown4_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        CType(Me.NumericUpDown5_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown5_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        CType(Me.NumericUpDown6_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        CType(Me.NumericUpDown7_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown7_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        CType(Me.NumericUpDown8_D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8_B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8_A, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.TabPage11.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Font = Nothing
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = Nothing
        Me.TabPage1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.BackgroundImage = Nothing
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AccessibleDescription = Nothing
        Me.DataGridView1.AccessibleName = Nothing
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.BackgroundImage = Nothing
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column第一个音频率, Me.Column第二个音频率, Me.Column第一个音持续时间, Me.Column第二个音持续时间, Me.Column音频间隔时间, Me.Column长音持续时间, Me.Column别名})
        Me.DataGridView1.Font = Nothing
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'Column第一个音频率
        '
        Me.Column第一个音频率.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column第一个音频率, "Column第一个音频率")
        Me.Column第一个音频率.MaxInputLength = 6
        Me.Column第一个音频率.Name = "Column第一个音频率"
        Me.Column第一个音频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column第二个音频率
        '
        resources.ApplyResources(Me.Column第二个音频率, "Column第二个音频率")
        Me.Column第二个音频率.MaxInputLength = 6
        Me.Column第二个音频率.Name = "Column第二个音频率"
        Me.Column第二个音频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column第一个音持续时间
        '
        Me.Column第一个音持续时间.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column第一个音持续时间, "Column第一个音持续时间")
        Me.Column第一个音持续时间.Items.AddRange(New Object() {"0.5 ", "0.6 ", "0.7 ", "0.8 ", "0.9 ", "1.0 ", "1.1 ", "1.2 ", "1.3 ", "1.4 ", "1.5 ", "1.6 ", "1.7 ", "1.8 ", "1.9 ", "2.0 ", "2.1 ", "2.2 ", "2.3 ", "2.4 ", "2.5 ", "2.6 ", "2.7 ", "2.8 ", "2.9 ", "3.0 ", "3.1 ", "3.2 ", "3.3 ", "3.4 ", "3.5 ", "3.6 ", "3.7 ", "3.8 ", "3.9 ", "4.0 ", "4.1 ", "4.2 ", "4.3 ", "4.4 ", "4.5 ", "4.6 ", "4.7 ", "4.8 ", "4.9 ", "5.0 ", "5.1 ", "5.2 ", "5.3 ", "5.4 ", "5.5 ", "5.6 ", "5.7 ", "5.8 ", "5.9 ", "6.0 ", "6.1 ", "6.2 ", "6.3 ", "6.4 ", "6.5 ", "6.6 ", "6.7 ", "6.8 ", "6.9 ", "7.0 ", "7.1 ", "7.2 ", "7.3 ", "7.4 ", "7.5 ", "7.6 ", "7.7 ", "7.8 ", "7.9 ", "8.0 ", "8.1 ", "8.2 ", "8.3 ", "8.4 ", "8.5 ", "8.6 ", "8.7 ", "8.8 ", "8.9 ", "9.0 ", "9.1 ", "9.2 ", "9.3 ", "9.4 ", "9.5 ", "9.6 ", "9.7 ", "9.8 ", "9.9 ", "10.0 "})
        Me.Column第一个音持续时间.Name = "Column第一个音持续时间"
        '
        'Column第二个音持续时间
        '
        Me.Column第二个音持续时间.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column第二个音持续时间, "Column第二个音持续时间")
        Me.Column第二个音持续时间.Items.AddRange(New Object() {"0.5 ", "0.6 ", "0.7 ", "0.8 ", "0.9 ", "1.0 ", "1.1 ", "1.2 ", "1.3 ", "1.4 ", "1.5 ", "1.6 ", "1.7 ", "1.8 ", "1.9 ", "2.0 ", "2.1 ", "2.2 ", "2.3 ", "2.4 ", "2.5 ", "2.6 ", "2.7 ", "2.8 ", "2.9 ", "3.0 ", "3.1 ", "3.2 ", "3.3 ", "3.4 ", "3.5 ", "3.6 ", "3.7 ", "3.8 ", "3.9 ", "4.0 ", "4.1 ", "4.2 ", "4.3 ", "4.4 ", "4.5 ", "4.6 ", "4.7 ", "4.8 ", "4.9 ", "5.0 ", "5.1 ", "5.2 ", "5.3 ", "5.4 ", "5.5 ", "5.6 ", "5.7 ", "5.8 ", "5.9 ", "6.0 ", "6.1 ", "6.2 ", "6.3 ", "6.4 ", "6.5 ", "6.6 ", "6.7 ", "6.8 ", "6.9 ", "7.0 ", "7.1 ", "7.2 ", "7.3 ", "7.4 ", "7.5 ", "7.6 ", "7.7 ", "7.8 ", "7.9 ", "8.0 ", "8.1 ", "8.2 ", "8.3 ", "8.4 ", "8.5 ", "8.6 ", "8.7 ", "8.8 ", "8.9 ", "9.0 ", "9.1 ", "9.2 ", "9.3 ", "9.4 ", "9.5 ", "9.6 ", "9.7 ", "9.8 ", "9.9 ", "10.0 "})
        Me.Column第二个音持续时间.Name = "Column第二个音持续时间"
        '
        'Column音频间隔时间
        '
        Me.Column音频间隔时间.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column音频间隔时间, "Column音频间隔时间")
        Me.Column音频间隔时间.Items.AddRange(New Object() {"0.0 ", "0.1 ", "0.2 ", "0.3 ", "0.4 ", "0.5 ", "0.6 ", "0.7 ", "0.8 ", "0.9 ", "1.0 ", "1.1 ", "1.2 ", "1.3 ", "1.4 ", "1.5 ", "1.6 ", "1.7 ", "1.8 ", "1.9 ", "2.0"})
        Me.Column音频间隔时间.Name = "Column音频间隔时间"
        '
        'Column长音持续时间
        '
        Me.Column长音持续时间.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column长音持续时间, "Column长音持续时间")
        Me.Column长音持续时间.Items.AddRange(New Object() {"OFF", "0.5 ", "0.6 ", "0.7 ", "0.8 ", "0.9 ", "1.0 ", "1.1 ", "1.2 ", "1.3 ", "1.4 ", "1.5 ", "1.6 ", "1.7 ", "1.8 ", "1.9 ", "2.0 ", "2.1 ", "2.2 ", "2.3 ", "2.4 ", "2.5 ", "2.6 ", "2.7 ", "2.8 ", "2.9 ", "3.0 ", "3.1 ", "3.2 ", "3.3 ", "3.4 ", "3.5 ", "3.6 ", "3.7 ", "3.8 ", "3.9 ", "4.0 ", "4.1 ", "4.2 ", "4.3 ", "4.4 ", "4.5 ", "4.6 ", "4.7 ", "4.8 ", "4.9 ", "5.0 ", "5.1 ", "5.2 ", "5.3 ", "5.4 ", "5.5 ", "5.6 ", "5.7 ", "5.8 ", "5.9 ", "6.0 ", "6.1 ", "6.2 ", "6.3 ", "6.4 ", "6.5 ", "6.6 ", "6.7 ", "6.8 ", "6.9 ", "7.0 ", "7.1 ", "7.2 ", "7.3 ", "7.4 ", "7.5 ", "7.6 ", "7.7 ", "7.8 ", "7.9 ", "8.0 ", "8.1 ", "8.2 ", "8.3 ", "8.4 ", "8.5 ", "8.6 ", "8.7 ", "8.8 ", "8.9 ", "9.0 ", "9.1 ", "9.2 ", "9.3 ", "9.4 ", "9.5 ", "9.6 ", "9.7 ", "9.8 ", "9.9 ", "10.0 "})
        Me.Column长音持续时间.Name = "Column长音持续时间"
        Me.Column长音持续时间.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        '
        'Column别名
        '
        resources.ApplyResources(Me.Column别名, "Column别名")
        Me.Column别名.MaxInputLength = 8
        Me.Column别名.Name = "Column别名"
        Me.Column别名.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column别名.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.AccessibleDescription = Nothing
        Me.TabControl2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.BackgroundImage = Nothing
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage9)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        Me.TabControl2.Font = Nothing
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackgroundImage = Nothing
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.NumericUpDown1_D)
        Me.TabPage3.Controls.Add(Me.NumericUpDown1_C)
        Me.TabPage3.Controls.Add(Me.NumericUpDown1_B)
        Me.TabPage3.Controls.Add(Me.Label18)
        Me.TabPage3.Controls.Add(Me.NumericUpDown1_A)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label16)
        Me.TabPage3.Controls.Add(Me.Label15)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = Nothing
        Me.GroupBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.BackgroundImage = Nothing
        Me.GroupBox4.Controls.Add(Me.ComboBox提示音1_4)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.ComboBox解开两音后的响应方式1_4)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.ComboBox两音的组合方式1_4)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Font = Nothing
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'ComboBox提示音1_4
        '
        Me.ComboBox提示音1_4.AccessibleDescription = Nothing
        Me.ComboBox提示音1_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音1_4, "ComboBox提示音1_4")
        Me.ComboBox提示音1_4.BackgroundImage = Nothing
        Me.ComboBox提示音1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音1_4.Font = Nothing
        Me.ComboBox提示音1_4.FormattingEnabled = True
        Me.ComboBox提示音1_4.Name = "ComboBox提示音1_4"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Font = Nothing
        Me.Label11.Name = "Label11"
        '
        'ComboBox解开两音后的响应方式1_4
        '
        Me.ComboBox解开两音后的响应方式1_4.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式1_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式1_4, "ComboBox解开两音后的响应方式1_4")
        Me.ComboBox解开两音后的响应方式1_4.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式1_4.Font = Nothing
        Me.ComboBox解开两音后的响应方式1_4.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式1_4.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式1_4.Items"), resources.GetString("ComboBox解开两音后的响应方式1_4.Items1"), resources.GetString("ComboBox解开两音后的响应方式1_4.Items2"), resources.GetString("ComboBox解开两音后的响应方式1_4.Items3")})
        Me.ComboBox解开两音后的响应方式1_4.Name = "ComboBox解开两音后的响应方式1_4"
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Font = Nothing
        Me.Label12.Name = "Label12"
        '
        'ComboBox两音的组合方式1_4
        '
        Me.ComboBox两音的组合方式1_4.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式1_4.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式1_4, "ComboBox两音的组合方式1_4")
        Me.ComboBox两音的组合方式1_4.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式1_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式1_4.Font = Nothing
        Me.ComboBox两音的组合方式1_4.FormattingEnabled = True
        Me.ComboBox两音的组合方式1_4.Items.AddRange(New Object() {resources.GetString("ComboBox两音的组合方式1_4.Items"), resources.GetString("ComboBox两音的组合方式1_4.Items1"), resources.GetString("ComboBox两音的组合方式1_4.Items2"), resources.GetString("ComboBox两音的组合方式1_4.Items3"), resources.GetString("ComboBox两音的组合方式1_4.Items4"), resources.GetString("ComboBox两音的组合方式1_4.Items5"), resources.GetString("ComboBox两音的组合方式1_4.Items6"), resources.GetString("ComboBox两音的组合方式1_4.Items7"), resources.GetString("ComboBox两音的组合方式1_4.Items8"), resources.GetString("ComboBox两音的组合方式1_4.Items9"), resources.GetString("ComboBox两音的组合方式1_4.Items10"), resources.GetString("ComboBox两音的组合方式1_4.Items11"), resources.GetString("ComboBox两音的组合方式1_4.Items12"), resources.GetString("ComboBox两音的组合方式1_4.Items13"), resources.GetString("ComboBox两音的组合方式1_4.Items14"), resources.GetString("ComboBox两音的组合方式1_4.Items15")})
        Me.ComboBox两音的组合方式1_4.Name = "ComboBox两音的组合方式1_4"
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Font = Nothing
        Me.Label13.Name = "Label13"
        '
        'NumericUpDown1_D
        '
        Me.NumericUpDown1_D.AccessibleDescription = Nothing
        Me.NumericUpDown1_D.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown1_D, "NumericUpDown1_D")
        Me.NumericUpDown1_D.DecimalPlaces = 1
        Me.NumericUpDown1_D.Font = Nothing
        Me.NumericUpDown1_D.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1_D.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown1_D.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown1_D.Name = "NumericUpDown1_D"
        Me.NumericUpDown1_D.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown1_C
        '
        Me.NumericUpDown1_C.AccessibleDescription = Nothing
        Me.NumericUpDown1_C.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown1_C, "NumericUpDown1_C")
        Me.NumericUpDown1_C.DecimalPlaces = 1
        Me.NumericUpDown1_C.Font = Nothing
        Me.NumericUpDown1_C.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1_C.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown1_C.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown1_C.Name = "NumericUpDown1_C"
        Me.NumericUpDown1_C.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'NumericUpDown1_B
        '
        Me.NumericUpDown1_B.AccessibleDescription = Nothing
        Me.NumericUpDown1_B.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown1_B, "NumericUpDown1_B")
        Me.NumericUpDown1_B.DecimalPlaces = 1
        Me.NumericUpDown1_B.Font = Nothing
        Me.NumericUpDown1_B.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1_B.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown1_B.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown1_B.Name = "NumericUpDown1_B"
        Me.NumericUpDown1_B.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = Nothing
        Me.Label18.AccessibleName = Nothing
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Font = Nothing
        Me.Label18.Name = "Label18"
        '
        'NumericUpDown1_A
        '
        Me.NumericUpDown1_A.AccessibleDescription = Nothing
        Me.NumericUpDown1_A.AccessibleName = Nothing
        resources.ApplyResources(Me.NumericUpDown1_A, "NumericUpDown1_A")
        Me.NumericUpDown1_A.DecimalPlaces = 1
        Me.NumericUpDown1_A.Font = Nothing
        Me.NumericUpDown1_A.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown1_A.Maximum = New Decimal(New Integer() {3200, 0, 0, 0})
        Me.NumericUpDown1_A.Minimum = New Decimal(New Integer() {2885, 0, 0, 65536})
        Me.NumericUpDown1_A.Name = "NumericUpDown1_A"
        Me.NumericUpDown1_A.Value = New Decimal(New Integer() {2885, 0, 0, 65536})
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = Nothing
        Me.Label17.AccessibleName = Nothing
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Font = Nothing
        Me.Label17.Name = "Label17"
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = Nothing
        Me.Label16.AccessibleName = Nothing
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Font = Nothing
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = Nothing
        Me.Label15.AccessibleName = Nothing
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Font = Nothing
        Me.Label15.Name = "Label15"
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = Nothing
        Me.GroupBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.BackgroundImage = Nothing
        Me.GroupBox3.Controls.Add(Me.ComboBox提示音1_3)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.ComboBox解开两音后的响应方式1_3)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.ComboBox两音的组合方式1_3)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Font = Nothing
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'ComboBox提示音1_3
        '
        Me.ComboBox提示音1_3.AccessibleDescription = Nothing
        Me.ComboBox提示音1_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox提示音1_3, "ComboBox提示音1_3")
        Me.ComboBox提示音1_3.BackgroundImage = Nothing
        Me.ComboBox提示音1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox提示音1_3.Font = Nothing
        Me.ComboBox提示音1_3.FormattingEnabled = True
        Me.ComboBox提示音1_3.Name = "ComboBox提示音1_3"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Font = Nothing
        Me.Label8.Name = "Label8"
        '
        'ComboBox解开两音后的响应方式1_3
        '
        Me.ComboBox解开两音后的响应方式1_3.AccessibleDescription = Nothing
        Me.ComboBox解开两音后的响应方式1_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox解开两音后的响应方式1_3, "ComboBox解开两音后的响应方式1_3")
        Me.ComboBox解开两音后的响应方式1_3.BackgroundImage = Nothing
        Me.ComboBox解开两音后的响应方式1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox解开两音后的响应方式1_3.Font = Nothing
        Me.ComboBox解开两音后的响应方式1_3.FormattingEnabled = True
        Me.ComboBox解开两音后的响应方式1_3.Items.AddRange(New Object() {resources.GetString("ComboBox解开两音后的响应方式1_3.Items"), resources.GetString("ComboBox解开两音后的响应方式1_3.Items1"), resources.GetString("ComboBox解开两音后的响应方式1_3.Items2"), resources.GetString("ComboBox解开两音后的响应方式1_3.Items3")})
        Me.ComboBox解开两音后的响应方式1_3.Name = "ComboBox解开两音后的响应方式1_3"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Font = Nothing
        Me.Label9.Name = "Label9"
        '
        'ComboBox两音的组合方式1_3
        '
        Me.ComboBox两音的组合方式1_3.AccessibleDescription = Nothing
        Me.ComboBox两音的组合方式1_3.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox两音的组合方式1_3, "ComboBox两音的组合方式1_3")
        Me.ComboBox两音的组合方式1_3.BackgroundImage = Nothing
        Me.ComboBox两音的组合方式1_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音的组合方式1_3.Font = Nothing
        Me.ComboBox两音的组合方式1_3.FormattingEnabled = True
        Call InitializeDecodeSets1To3()
        Call InitializeDecodeSets3To5()
        Call InitializeDecodeSets5To8()
        Call InitializeDecodeSet8()
    End Sub
End Class
