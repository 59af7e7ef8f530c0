<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _5ToneForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(_5ToneForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox标准 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.NumericUpDown单音时间 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.NumericUpDown首音时间 = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumericUpDown间隔时间 = New System.Windows.Forms.NumericUpDown
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column符号 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column频率 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Column编码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.Column解码 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column提示音 = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown单音时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown首音时间, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown间隔时间, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.NumericUpDown间隔时间)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.NumericUpDown首音时间)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.NumericUpDown单音时间)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.ComboBox标准)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Name = "TabPage1"
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Name = "TabPage2"
        '
        'TabPage3
        '
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Name = "TabPage3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ComboBox标准
        '
        resources.ApplyResources(Me.ComboBox标准, "ComboBox标准")
        Me.ComboBox标准.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox标准.Items.AddRange(New Object() {resources.GetString("ComboBox标准.Items"), resources.GetString("ComboBox标准.Items1"), resources.GetString("ComboBox标准.Items2"), resources.GetString("ComboBox标准.Items3"), resources.GetString("ComboBox标准.Items4"), resources.GetString("ComboBox标准.Items5"), resources.GetString("ComboBox标准.Items6"), resources.GetString("ComboBox标准.Items7"), resources.GetString("ComboBox标准.Items8"), resources.GetString("ComboBox标准.Items9"), resources.GetString("ComboBox标准.Items10"), resources.GetString("ComboBox标准.Items11"), resources.GetString("ComboBox标准.Items12"), resources.GetString("ComboBox标准.Items13"), resources.GetString("ComboBox标准.Items14"), resources.GetString("ComboBox标准.Items15")})
        Me.ComboBox标准.Name = "ComboBox标准"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'NumericUpDown单音时间
        '
        resources.ApplyResources(Me.NumericUpDown单音时间, "NumericUpDown单音时间")
        Me.NumericUpDown单音时间.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown单音时间.Name = "NumericUpDown单音时间"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'NumericUpDown首音时间
        '
        resources.ApplyResources(Me.NumericUpDown首音时间, "NumericUpDown首音时间")
        Me.NumericUpDown首音时间.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown首音时间.Name = "NumericUpDown首音时间"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'NumericUpDown间隔时间
        '
        resources.ApplyResources(Me.NumericUpDown间隔时间, "NumericUpDown间隔时间")
        Me.NumericUpDown间隔时间.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown间隔时间.Name = "NumericUpDown间隔时间"
        '
        'DataGridView1
        '
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.RowHeadersWidth = 60
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column符号, Me.Column频率})
        Me.DataGridView1.Name = "DataGridView1"
        '
        'Column符号
        '
        resources.ApplyResources(Me.Column符号, "Column符号")
        Me.Column符号.ReadOnly = True
        Me.Column符号.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column符号.Name = "Column符号"
        '
        'Column频率
        '
        resources.ApplyResources(Me.Column频率, "Column频率")
        Me.Column频率.ReadOnly = True
        Me.Column频率.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column频率.Name = "Column频率"
        '
        'DataGridView2
        '
        resources.ApplyResources(Me.DataGridView2, "DataGridView2")
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToResizeRows = False
        Me.DataGridView2.RowHeadersWidth = 60
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column编码})
        Me.DataGridView2.Name = "DataGridView2"
        '
        'Column编码
        '
        resources.ApplyResources(Me.Column编码, "Column编码")
        Me.Column编码.MaxInputLength = 24
        Me.Column编码.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column编码.Name = "Column编码"
        '
        'DataGridView3
        '
        resources.ApplyResources(Me.DataGridView3, "DataGridView3")
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.RowHeadersWidth = 60
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column解码, Me.Column提示音})
        Me.DataGridView3.Name = "DataGridView3"
        '
        'Column解码
        '
        resources.ApplyResources(Me.Column解码, "Column解码")
        Me.Column解码.MaxInputLength = 24
        Me.Column解码.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column解码.Name = "Column解码"
        '
        'Column提示音
        '
        resources.ApplyResources(Me.Column提示音, "Column提示音")
        Me.Column提示音.Name = "Column提示音"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        '
        '_5ToneForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "_5ToneForm"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown单音时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown首音时间, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown间隔时间, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabControl1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox标准 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown单音时间 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown首音时间 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown间隔时间 As System.Windows.Forms.NumericUpDown
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column符号 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Column编码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Column解码 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column提示音 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
