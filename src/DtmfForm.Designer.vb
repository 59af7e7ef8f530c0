<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DtmfForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DtmfForm))
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBoxDTMF自动发码 = New System.Windows.Forms.CheckBox()
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox()
        Me.ComboBoxD键设定 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBoxEF音 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox首位数码延迟时间 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox首位数码时间 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox双音多频速率 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBoxDTMF信令 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.CheckBoxDTMF按键锁定 = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AccessibleDescription = Nothing
        Me.DataGridView1.AccessibleName = Nothing
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.BackgroundImage = Nothing
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column0})
        Me.DataGridView1.Font = Nothing
        Me.DataGridView1.Name = "DataGridView1"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.DataGridView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle25
        Me.DataGridView1.RowTemplate.Height = 23
        '
        'Column0
        '
        Me.Column0.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Column0, "Column0")
        Me.Column0.MaxInputLength = 24
        Me.Column0.Name = "Column0"
        Me.Column0.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column0.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.AccessibleDescription = Nothing
        Me.TextBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.TextBox2.BackgroundImage = Nothing
        Me.TextBox2.Font = Nothing
        Me.TextBox2.Name = "TextBox2"
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = Nothing
        Me.Label7.AccessibleName = Nothing
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Font = Nothing
        Me.Label7.Name = "Label7"
        '
        'TextBox1
        '
        Me.TextBox1.AccessibleDescription = Nothing
        Me.TextBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.BackgroundImage = Nothing
        Me.TextBox1.Font = Nothing
        Me.TextBox1.Name = "TextBox1"
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = Nothing
        Me.Label6.AccessibleName = Nothing
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Font = Nothing
        Me.Label6.Name = "Label6"
        '
        'CheckBoxDTMF自动发码
        '
        Me.CheckBoxDTMF自动发码.AccessibleDescription = Nothing
        Me.CheckBoxDTMF自动发码.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDTMF自动发码, "CheckBoxDTMF自动发码")
        Me.CheckBoxDTMF自动发码.BackgroundImage = Nothing
        Me.CheckBoxDTMF自动发码.Font = Nothing
        Me.CheckBoxDTMF自动发码.Name = "CheckBoxDTMF自动发码"
        Me.CheckBoxDTMF自动发码.UseVisualStyleBackColor = True
        '
        'CheckBox侧音
        '
        Me.CheckBox侧音.AccessibleDescription = Nothing
        Me.CheckBox侧音.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox侧音.BackgroundImage = Nothing
        Me.CheckBox侧音.Font = Nothing
        Me.CheckBox侧音.Name = "CheckBox侧音"
        Me.CheckBox侧音.UseVisualStyleBackColor = True
        '
        'ComboBoxD键设定
        '
        Me.ComboBoxD键设定.AccessibleDescription = Nothing
        Me.ComboBoxD键设定.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxD键设定, "ComboBoxD键设定")
        Me.ComboBoxD键设定.BackgroundImage = Nothing
        Me.ComboBoxD键设定.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxD键设定.Font = Nothing
        Me.ComboBoxD键设定.FormattingEnabled = True
        Me.ComboBoxD键设定.Items.AddRange(New Object() {resources.GetString("ComboBoxD键设定.Items"), resources.GetString("ComboBoxD键设定.Items1"), resources.GetString("ComboBoxD键设定.Items2"), resources.GetString("ComboBoxD键设定.Items3"), resources.GetString("ComboBoxD键设定.Items4"), resources.GetString("ComboBoxD键设定.Items5"), resources.GetString("ComboBoxD键设定.Items6"), resources.GetString("ComboBoxD键设定.Items7"), resources.GetString("ComboBoxD键设定.Items8"), resources.GetString("ComboBoxD键设定.Items9"), resources.GetString("ComboBoxD键设定.Items10"), resources.GetString("ComboBoxD键设定.Items11"), resources.GetString("ComboBoxD键设定.Items12"), resources.GetString("ComboBoxD键设定.Items13"), resources.GetString("ComboBoxD键设定.Items14"), resources.GetString("ComboBoxD键设定.Items15")})
        Me.ComboBoxD键设定.Name = "ComboBoxD键设定"
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = Nothing
        Me.Label5.AccessibleName = Nothing
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Font = Nothing
        Me.Label5.Name = "Label5"
        '
        'ComboBoxEF音
        '
        Me.ComboBoxEF音.AccessibleDescription = Nothing
        Me.ComboBoxEF音.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxEF音, "ComboBoxEF音")
        Me.ComboBoxEF音.BackgroundImage = Nothing
        Me.ComboBoxEF音.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxEF音.Font = Nothing
        Me.ComboBoxEF音.FormattingEnabled = True
        Me.ComboBoxEF音.Items.AddRange(New Object() {resources.GetString("ComboBoxEF音.Items"), resources.GetString("ComboBoxEF音.Items1"), resources.GetString("ComboBoxEF音.Items2"), resources.GetString("ComboBoxEF音.Items3")})
        Me.ComboBoxEF音.Name = "ComboBoxEF音"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'ComboBox首位数码延迟时间
        '
        Me.ComboBox首位数码延迟时间.AccessibleDescription = Nothing
        Me.ComboBox首位数码延迟时间.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox首位数码延迟时间, "ComboBox首位数码延迟时间")
        Me.ComboBox首位数码延迟时间.BackgroundImage = Nothing
        Me.ComboBox首位数码延迟时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox首位数码延迟时间.Font = Nothing
        Me.ComboBox首位数码延迟时间.FormattingEnabled = True
        Me.ComboBox首位数码延迟时间.Items.AddRange(New Object() {resources.GetString("ComboBox首位数码延迟时间.Items"), resources.GetString("ComboBox首位数码延迟时间.Items1"), resources.GetString("ComboBox首位数码延迟时间.Items2"), resources.GetString("ComboBox首位数码延迟时间.Items3"), resources.GetString("ComboBox首位数码延迟时间.Items4"), resources.GetString("ComboBox首位数码延迟时间.Items5"), resources.GetString("ComboBox首位数码延迟时间.Items6"), resources.GetString("ComboBox首位数码延迟时间.Items7"), resources.GetString("ComboBox首位数码延迟时间.Items8"), resources.GetString("ComboBox首位数码延迟时间.Items9")})
        Me.ComboBox首位数码延迟时间.Name = "ComboBox首位数码延迟时间"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'ComboBox首位数码时间
        '
        Me.ComboBox首位数码时间.AccessibleDescription = Nothing
        Me.ComboBox首位数码时间.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox首位数码时间, "ComboBox首位数码时间")
        Me.ComboBox首位数码时间.BackgroundImage = Nothing
        Me.ComboBox首位数码时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox首位数码时间.Font = Nothing
        Me.ComboBox首位数码时间.FormattingEnabled = True
        Me.ComboBox首位数码时间.Items.AddRange(New Object() {resources.GetString("ComboBox首位数码时间.Items"), resources.GetString("ComboBox首位数码时间.Items1"), resources.GetString("ComboBox首位数码时间.Items2"), resources.GetString("ComboBox首位数码时间.Items3"), resources.GetString("ComboBox首位数码时间.Items4"), resources.GetString("ComboBox首位数码时间.Items5"), resources.GetString("ComboBox首位数码时间.Items6"), resources.GetString("ComboBox首位数码时间.Items7"), resources.GetString("ComboBox首位数码时间.Items8"), resources.GetString("ComboBox首位数码时间.Items9"), resources.GetString("ComboBox首位数码时间.Items10")})
        Me.ComboBox首位数码时间.Name = "ComboBox首位数码时间"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'ComboBox双音多频速率
        '
        Me.ComboBox双音多频速率.AccessibleDescription = Nothing
        Me.ComboBox双音多频速率.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox双音多频速率, "ComboBox双音多频速率")
        Me.ComboBox双音多频速率.BackgroundImage = Nothing
        Me.ComboBox双音多频速率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox双音多频速率.Font = Nothing
        Me.ComboBox双音多频速率.FormattingEnabled = True
        Me.ComboBox双音多频速率.Items.AddRange(New Object() {resources.GetString("ComboBox双音多频速率.Items"), resources.GetString("ComboBox双音多频速率.Items1"), resources.GetString("ComboBox双音多频速率.Items2"), resources.GetString("ComboBox双音多频速率.Items3"), resources.GetString("ComboBox双音多频速率.Items4"), resources.GetString("ComboBox双音多频速率.Items5"), resources.GetString("ComboBox双音多频速率.Items6"), resources.GetString("ComboBox双音多频速率.Items7"), resources.GetString("ComboBox双音多频速率.Items8"), resources.GetString("ComboBox双音多频速率.Items9")})
        Me.ComboBox双音多频速率.Name = "ComboBox双音多频速率"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleDescription = Nothing
        Me.TextBox4.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.TextBox4.BackgroundImage = Nothing
        Me.TextBox4.Font = Nothing
        Me.TextBox4.Name = "TextBox4"
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = Nothing
        Me.Label9.AccessibleName = Nothing
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Font = Nothing
        Me.Label9.Name = "Label9"
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = Nothing
        Me.Label8.AccessibleName = Nothing
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Font = Nothing
        Me.Label8.Name = "Label8"
        '
        'TextBox3
        '
        Me.TextBox3.AccessibleDescription = Nothing
        Me.TextBox3.AccessibleName = Nothing
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.TextBox3.BackgroundImage = Nothing
        Me.TextBox3.Font = Nothing
        Me.TextBox3.Name = "TextBox3"
        '
        'ComboBox10
        '
        Me.ComboBox10.AccessibleDescription = Nothing
        Me.ComboBox10.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox10, "ComboBox10")
        Me.ComboBox10.BackgroundImage = Nothing
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.Font = Nothing
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.Items.AddRange(New Object() {resources.GetString("ComboBox10.Items"), resources.GetString("ComboBox10.Items1"), resources.GetString("ComboBox10.Items2"), resources.GetString("ComboBox10.Items3"), resources.GetString("ComboBox10.Items4"), resources.GetString("ComboBox10.Items5"), resources.GetString("ComboBox10.Items6"), resources.GetString("ComboBox10.Items7"), resources.GetString("ComboBox10.Items8"), resources.GetString("ComboBox10.Items9"), resources.GetString("ComboBox10.Items10"), resources.GetString("ComboBox10.Items11"), resources.GetString("ComboBox10.Items12"), resources.GetString("ComboBox10.Items13"), resources.GetString("ComboBox10.Items14"), resources.GetString("ComboBox10.Items15"), resources.GetString("ComboBox10.Items16"), resources.GetString("ComboBox10.Items17"), resources.GetString("ComboBox10.Items18"), resources.GetString("ComboBox10.Items19"), resources.GetString("ComboBox10.Items20"), resources.GetString("ComboBox10.Items21"), resources.GetString("ComboBox10.Items22"), resources.GetString("ComboBox10.Items23"), resources.GetString("ComboBox10.Items24"), resources.GetString("ComboBox10.Items25"), resources.GetString("ComboBox10.Items26"), resources.GetString("ComboBox10.Items27"), resources.GetString("ComboBox10.Items28"), resources.GetString("ComboBox10.Items29"), resources.GetString("ComboBox10.Items30"), resources.GetString("ComboBox10.Items31"), resources.GetString("ComboBox10.Items32"), resources.GetString("ComboBox10.Items33"), resources.GetString("ComboBox10.Items34"), resources.GetString("ComboBox10.Items35"), resources.GetString("ComboBox10.Items36"), resources.GetString("ComboBox10.Items37"), resources.GetString("ComboBox10.Items38"), resources.GetString("ComboBox10.Items39"), resources.GetString("ComboBox10.Items40"), resources.GetString("ComboBox10.Items41"), resources.GetString("ComboBox10.Items42"), resources.GetString("ComboBox10.Items43"), resources.GetString("ComboBox10.Items44"), resources.GetString("ComboBox10.Items45"), resources.GetString("ComboBox10.Items46"), resources.GetString("ComboBox10.Items47"), resources.GetString("ComboBox10.Items48"), resources.GetString("ComboBox10.Items49"), resources.GetString("ComboBox10.Items50"), resources.GetString("ComboBox10.Items51"), resources.GetString("ComboBox10.Items52"), resources.GetString("ComboBox10.Items53"), resources.GetString("ComboBox10.Items54"), resources.GetString("ComboBox10.Items55"), resources.GetString("ComboBox10.Items56"), resources.GetString("ComboBox10.Items57"), resources.GetString("ComboBox10.Items58"), resources.GetString("ComboBox10.Items59"), resources.GetString("ComboBox10.Items60"), resources.GetString("ComboBox10.Items61"), resources.GetString("ComboBox10.Items62"), resources.GetString("ComboBox10.Items63"), resources.GetString("ComboBox10.Items64"), resources.GetString("ComboBox10.Items65"), resources.GetString("ComboBox10.Items66"), resources.GetString("ComboBox10.Items67"), resources.GetString("ComboBox10.Items68"), resources.GetString("ComboBox10.Items69"), resources.GetString("ComboBox10.Items70"), resources.GetString("ComboBox10.Items71"), resources.GetString("ComboBox10.Items72"), resources.GetString("ComboBox10.Items73"), resources.GetString("ComboBox10.Items74"), resources.GetString("ComboBox10.Items75"), resources.GetString("ComboBox10.Items76"), resources.GetString("ComboBox10.Items77"), resources.GetString("ComboBox10.Items78"), resources.GetString("ComboBox10.Items79"), resources.GetString("ComboBox10.Items80"), resources.GetString("ComboBox10.Items81"), resources.GetString("ComboBox10.Items82"), resources.GetString("ComboBox10.Items83"), resources.GetString("ComboBox10.Items84"), resources.GetString("ComboBox10.Items85"), resources.GetString("ComboBox10.Items86"), resources.GetString("ComboBox10.Items87"), resources.GetString("ComboBox10.Items88"), resources.GetString("ComboBox10.Items89"), resources.GetString("ComboBox10.Items90"), resources.GetString("ComboBox10.Items91"), resources.GetString("ComboBox10.Items92"), resources.GetString("ComboBox10.Items93"), resources.GetString("ComboBox10.Items94"), resources.GetString("ComboBox10.Items95"), resources.GetString("ComboBox10.Items96"), resources.GetString("ComboBox10.Items97"), resources.GetString("ComboBox10.Items98"), resources.GetString("ComboBox10.Items99"), resources.GetString("ComboBox10.Items100"), resources.GetString("ComboBox10.Items101"), resources.GetString("ComboBox10.Items102"), resources.GetString("ComboBox10.Items103"), resources.GetString("ComboBox10.Items104"), resources.GetString("ComboBox10.Items105"), resources.GetString("ComboBox10.Items106"), resources.GetString("ComboBox10.Items107"), resources.GetString("ComboBox10.Items108"), resources.GetString("ComboBox10.Items109"), resources.GetString("ComboBox10.Items110"), resources.GetString("ComboBox10.Items111"), resources.GetString("ComboBox10.Items112"), resources.GetString("ComboBox10.Items113"), resources.GetString("ComboBox10.Items114"), resources.GetString("ComboBox10.Items115"), resources.GetString("ComboBox10.Items116"), resources.GetString("ComboBox10.Items117"), resources.GetString("ComboBox10.Items118"), resources.GetString("ComboBox10.Items119"), resources.GetString("ComboBox10.Items120"), resources.GetString("ComboBox10.Items121"), resources.GetString("ComboBox10.Items122"), resources.GetString("ComboBox10.Items123"), resources.GetString("ComboBox10.Items124"), resources.GetString("ComboBox10.Items125"), resources.GetString("ComboBox10.Items126"), resources.GetString("ComboBox10.Items127"), resources.GetString("ComboBox10.Items128"), resources.GetString("ComboBox10.Items129"), resources.GetString("ComboBox10.Items130"), resources.GetString("ComboBox10.Items131"), resources.GetString("ComboBox10.Items132"), resources.GetString("ComboBox10.Items133"), resources.GetString("ComboBox10.Items134"), resources.GetString("ComboBox10.Items135"), resources.GetString("ComboBox10.Items136"), resources.GetString("ComboBox10.Items137"), resources.GetString("ComboBox10.Items138"), resources.GetString("ComboBox10.Items139"), resources.GetString("ComboBox10.Items140"), resources.GetString("ComboBox10.Items141"), resources.GetString("ComboBox10.Items142"), resources.GetString("ComboBox10.Items143"), resources.GetString("ComboBox10.Items144"), resources.GetString("ComboBox10.Items145"), resources.GetString("ComboBox10.Items146"), resources.GetString("ComboBox10.Items147"), resources.GetString("ComboBox10.Items148"), resources.GetString("ComboBox10.Items149"), resources.GetString("ComboBox10.Items150"), resources.GetString("ComboBox10.Items151"), resources.GetString("ComboBox10.Items152"), resources.GetString("ComboBox10.Items153"), resources.GetString("ComboBox10.Items154"), resources.GetString("ComboBox10.Items155"), resources.GetString("ComboBox10.Items156"), resources.GetString("ComboBox10.Items157"), resources.GetString("ComboBox10.Items158"), resources.GetString("ComboBox10.Items159"), resources.GetString("ComboBox10.Items160"), resources.GetString("ComboBox10.Items161"), resources.GetString("ComboBox10.Items162"), resources.GetString("ComboBox10.Items163"), resources.GetString("ComboBox10.Items164"), resources.GetString("ComboBox10.Items165"), resources.GetString("ComboBox10.Items166"), resources.GetString("ComboBox10.Items167"), resources.GetString("ComboBox10.Items168"), resources.GetString("ComboBox10.Items169"), resources.GetString("ComboBox10.Items170"), resources.GetString("ComboBox10.Items171"), resources.GetString("ComboBox10.Items172"), resources.GetString("ComboBox10.Items173"), resources.GetString("ComboBox10.Items174"), resources.GetString("ComboBox10.Items175"), resources.GetString("ComboBox10.Items176"), resources.GetString("ComboBox10.Items177"), resources.GetString("ComboBox10.Items178"), resources.GetString("ComboBox10.Items179"), resources.GetString("ComboBox10.Items180")})
        Me.ComboBox10.Name = "ComboBox10"
        '
        'ComboBox8
        '
        Me.ComboBox8.AccessibleDescription = Nothing
        Me.ComboBox8.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox8, "ComboBox8")
        Me.ComboBox8.BackgroundImage = Nothing
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.Font = Nothing
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {resources.GetString("ComboBox8.Items"), resources.GetString("ComboBox8.Items1"), resources.GetString("ComboBox8.Items2"), resources.GetString("ComboBox8.Items3"), resources.GetString("ComboBox8.Items4"), resources.GetString("ComboBox8.Items5"), resources.GetString("ComboBox8.Items6")})
        Me.ComboBox8.Name = "ComboBox8"
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = Nothing
        Me.Label14.AccessibleName = Nothing
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Font = Nothing
        Me.Label14.Name = "Label14"
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = Nothing
        Me.Label12.AccessibleName = Nothing
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Font = Nothing
        Me.Label12.Name = "Label12"
        '
        'ComboBox9
        '
        Me.ComboBox9.AccessibleDescription = Nothing
        Me.ComboBox9.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox9, "ComboBox9")
        Me.ComboBox9.BackgroundImage = Nothing
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.Font = Nothing
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {resources.GetString("ComboBox9.Items"), resources.GetString("ComboBox9.Items1"), resources.GetString("ComboBox9.Items2")})
        Me.ComboBox9.Name = "ComboBox9"
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = Nothing
        Me.Label13.AccessibleName = Nothing
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Font = Nothing
        Me.Label13.Name = "Label13"
        '
        'ComboBox7
        '
        Me.ComboBox7.AccessibleDescription = Nothing
        Me.ComboBox7.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBox7, "ComboBox7")
        Me.ComboBox7.BackgroundImage = Nothing
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.Font = Nothing
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {resources.GetString("ComboBox7.Items"), resources.GetString("ComboBox7.Items1"), resources.GetString("ComboBox7.Items2"), resources.GetString("ComboBox7.Items3"), resources.GetString("ComboBox7.Items4"), resources.GetString("ComboBox7.Items5"), resources.GetString("ComboBox7.Items6"), resources.GetString("ComboBox7.Items7"), resources.GetString("ComboBox7.Items8"), resources.GetString("ComboBox7.Items9"), resources.GetString("ComboBox7.Items10"), resources.GetString("ComboBox7.Items11"), resources.GetString("ComboBox7.Items12"), resources.GetString("ComboBox7.Items13"), resources.GetString("ComboBox7.Items14"), resources.GetString("ComboBox7.Items15")})
        Me.ComboBox7.Name = "ComboBox7"
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = Nothing
        Me.Label11.AccessibleName = Nothing
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Font = Nothing
        Me.Label11.Name = "Label11"
        '
        'ComboBoxDTMF信令
        '
        Me.ComboBoxDTMF信令.AccessibleDescription = Nothing
        Me.ComboBoxDTMF信令.AccessibleName = Nothing
        resources.ApplyResources(Me.ComboBoxDTMF信令, "ComboBoxDTMF信令")
        Me.ComboBoxDTMF信令.BackgroundImage = Nothing
        Me.ComboBoxDTMF信令.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMF信令.Font = Nothing
        Me.ComboBoxDTMF信令.FormattingEnabled = True
        Me.ComboBoxDTMF信令.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMF信令.Items"), resources.GetString("ComboBoxDTMF信令.Items1")})
        Me.ComboBoxDTMF信令.Name = "ComboBoxDTMF信令"
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = Nothing
        Me.Label10.AccessibleName = Nothing
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Font = Nothing
        Me.Label10.Name = "Label10"
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = Nothing
        Me.TabControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.BackgroundImage = Nothing
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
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
        Me.TabPage1.Controls.Add(Me.CheckBoxDTMF按键锁定)
        Me.TabPage1.Controls.Add(Me.CheckBoxDTMF自动发码)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.ComboBox双音多频速率)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ComboBox首位数码时间)
        Me.TabPage1.Controls.Add(Me.CheckBox侧音)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.ComboBoxD键设定)
        Me.TabPage1.Controls.Add(Me.ComboBox首位数码延迟时间)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.ComboBoxEF音)
        Me.TabPage1.Font = Nothing
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'CheckBoxDTMF按键锁定
        '
        Me.CheckBoxDTMF按键锁定.AccessibleDescription = Nothing
        Me.CheckBoxDTMF按键锁定.AccessibleName = Nothing
        resources.ApplyResources(Me.CheckBoxDTMF按键锁定, "CheckBoxDTMF按键锁定")
        Me.CheckBoxDTMF按键锁定.BackgroundImage = Nothing
        Me.CheckBoxDTMF按键锁定.Font = Nothing
        Me.CheckBoxDTMF按键锁定.Name = "CheckBoxDTMF按键锁定"
        Me.CheckBoxDTMF按键锁定.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = Nothing
        Me.TabPage2.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.BackgroundImage = Nothing
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.ComboBoxDTMF信令)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.ComboBox10)
        Me.TabPage2.Controls.Add(Me.ComboBox7)
        Me.TabPage2.Controls.Add(Me.ComboBox8)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.ComboBox9)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Font = Nothing
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = Nothing
        Me.TabPage3.AccessibleName = Nothing
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.BackgroundImage = Nothing
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Font = Nothing
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = Nothing
        Me.Button3.AccessibleName = Nothing
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.BackgroundImage = Nothing
        Me.Button3.Font = Nothing
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AccessibleDescription = Nothing
        Me.Button2.AccessibleName = Nothing
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.BackgroundImage = Nothing
        Me.Button2.Font = Nothing
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.AccessibleDescription = Nothing
        Me.Button1.AccessibleName = Nothing
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.BackgroundImage = Nothing
        Me.Button1.Font = Nothing
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DtmfForm
        '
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
        Me.Name = "DtmfForm"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox双音多频速率 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox首位数码时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxD键设定 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEF音 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox首位数码延迟时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CheckBox侧音 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxDTMF信令 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxDTMF自动发码 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBoxDTMF按键锁定 As System.Windows.Forms.CheckBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Column0 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
