Partial Class _2ToneForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents ComboBox46 As System.Windows.Forms.ComboBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents ComboBox47 As System.Windows.Forms.ComboBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents ComboBox48 As System.Windows.Forms.ComboBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents ComboBox自动复位时间 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox预载波时间 As System.Windows.Forms.ComboBox
    Friend WithEvents Column第一个音频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column第二个音频率 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column第一个音持续时间 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column第二个音持续时间 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column音频间隔时间 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column长音持续时间 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Column别名 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
