<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChannelMsg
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChannelMsg))
        DataGridViewCellStyle12 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle14 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ChannelMsgDataGridView = New System.Windows.Forms.DataGridView
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button信道编辑 = New System.Windows.Forms.Button
        Me.ColumnRxFreq = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column差频方向 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.ColumnTxFreq = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column亚音解码类型 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column亚音解码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column亚音编码类型 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column亚音编码 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column发射功率 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column扫描添加 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column带宽 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column可选信令 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Column更多 = New System.Windows.Forms.DataGridViewButtonColumn
        CType(Me.ChannelMsgDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ChannelMsgDataGridView
        '
        Me.ChannelMsgDataGridView.AllowUserToAddRows = False
        Me.ChannelMsgDataGridView.AllowUserToDeleteRows = False
        Me.ChannelMsgDataGridView.AllowUserToResizeColumns = False
        Me.ChannelMsgDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ChannelMsgDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChannelMsgDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ChannelMsgDataGridView, "ChannelMsgDataGridView")
        Me.ChannelMsgDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.ChannelMsgDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColumnRxFreq, Me.Column差频方向, Me.ColumnTxFreq, Me.Column亚音解码类型, Me.Column亚音解码, Me.Column亚音编码类型, Me.Column亚音编码, Me.Column发射功率, Me.Column扫描添加, Me.Column带宽, Me.Column可选信令, Me.Column更多})
        Me.ChannelMsgDataGridView.Name = "ChannelMsgDataGridView"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ChannelMsgDataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.ChannelMsgDataGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ChannelMsgDataGridView.RowsDefaultCellStyle = DataGridViewCellStyle14
        Me.ChannelMsgDataGridView.RowTemplate.Height = 23
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ChannelMsgDataGridView)
        Me.Panel1.Name = "Panel1"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button信道编辑
        '
        resources.ApplyResources(Me.Button信道编辑, "Button信道编辑")
        Me.Button信道编辑.Name = "Button信道编辑"
        Me.Button信道编辑.UseVisualStyleBackColor = True
        '
        'ColumnRxFreq
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ColumnRxFreq.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.ColumnRxFreq, "ColumnRxFreq")
        Me.ColumnRxFreq.MaxInputLength = 9
        Me.ColumnRxFreq.Name = "ColumnRxFreq"
        Me.ColumnRxFreq.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ColumnRxFreq.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column差频方向
        '
        Me.Column差频方向.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column差频方向, "Column差频方向")
        Me.Column差频方向.Items.AddRange(New Object() {"OFF", "DUP -", "DUP +"})
        Me.Column差频方向.Name = "Column差频方向"
        '
        'ColumnTxFreq
        '
        resources.ApplyResources(Me.ColumnTxFreq, "ColumnTxFreq")
        Me.ColumnTxFreq.MaxInputLength = 9
        Me.ColumnTxFreq.Name = "ColumnTxFreq"
        Me.ColumnTxFreq.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Column亚音解码类型
        '
        Me.Column亚音解码类型.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音解码类型, "Column亚音解码类型")
        Me.Column亚音解码类型.Items.AddRange(New Object() {"OFF", "TONE", "CTCSS", "DCS"})
        Me.Column亚音解码类型.Name = "Column亚音解码类型"
        '
        'Column亚音解码
        '
        Me.Column亚音解码.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音解码, "Column亚音解码")
        Me.Column亚音解码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column亚音解码.Name = "Column亚音解码"
        '
        'Column亚音编码类型
        '
        Me.Column亚音编码类型.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音编码类型, "Column亚音编码类型")
        Me.Column亚音编码类型.Items.AddRange(New Object() {"OFF", "TONE", "CTCSS", "DCS"})
        Me.Column亚音编码类型.Name = "Column亚音编码类型"
        '
        'Column亚音编码
        '
        Me.Column亚音编码.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column亚音编码, "Column亚音编码")
        Me.Column亚音编码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.Column亚音编码.Name = "Column亚音编码"
        '
        'Column发射功率
        '
        Me.Column发射功率.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column发射功率, "Column发射功率")
        Me.Column发射功率.Items.AddRange(New Object() {"高", "低", "中"})
        Me.Column发射功率.Name = "Column发射功率"
        '
        'Column扫描添加
        '
        Me.Column扫描添加.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column扫描添加.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Items.AddRange(New Object() {"是", "否"})
        Me.Column扫描添加.Name = "Column扫描添加"
        '
        'Column带宽
        '
        Me.Column带宽.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column带宽, "Column带宽")
        Me.Column带宽.Items.AddRange(New Object() {"宽带(25K)", "宽带(20K)", "窄带(12.5K)"})
        Me.Column带宽.Name = "Column带宽"
        '
        'Column可选信令
        '
        Me.Column可选信令.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        resources.ApplyResources(Me.Column可选信令, "Column可选信令")
        Me.Column可选信令.Items.AddRange(New Object() {"无", "DTMF", "2-Tone", "5-Tone"})
        Me.Column可选信令.Name = "Column可选信令"
        '
        'Column更多
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Red
        Me.Column更多.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column更多.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        resources.ApplyResources(Me.Column更多, "Column更多")
        Me.Column更多.Name = "Column更多"
        Me.Column更多.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column更多.Text = ">>"
        Me.Column更多.UseColumnTextForButtonValue = True
        '
        'ChannelMsg
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button信道编辑)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "ChannelMsg"
        CType(Me.ChannelMsgDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ChannelMsgDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button信道编辑 As System.Windows.Forms.Button
    Friend WithEvents ColumnRxFreq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column差频方向 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColumnTxFreq As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column亚音解码类型 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column亚音解码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column亚音编码类型 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column亚音编码 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column发射功率 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column扫描添加 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column带宽 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column可选信令 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column更多 As System.Windows.Forms.DataGridViewButtonColumn
End Class
