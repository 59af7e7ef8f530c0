<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BeepForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label1 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents TabPage4 As TabPage
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TabPage6 As TabPage
    Friend WithEvents TabPage7 As TabPage
    Friend WithEvents TabPage8 As TabPage
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DataGridView2 As DataGridView
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents DataGridView3 As DataGridView
    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents NumericUpDown4 As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents DataGridView4 As DataGridView
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents NumericUpDown5 As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents DataGridView5 As DataGridView
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents NumericUpDown6 As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents DataGridView6 As DataGridView
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents NumericUpDown7 As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents DataGridView7 As DataGridView
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents NumericUpDown8 As NumericUpDown
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents DataGridView8 As DataGridView
    Friend WithEvents Column1_1 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_1 As DataGridViewComboBoxColumn
    Friend WithEvents Column1_2 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_2 As DataGridViewComboBoxColumn
    Friend WithEvents Column1_3 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_3 As DataGridViewComboBoxColumn
    Friend WithEvents Column1_4 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_4 As DataGridViewComboBoxColumn
    Friend WithEvents Column1_5 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_5 As DataGridViewComboBoxColumn
    Friend WithEvents Column1_6 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_6 As DataGridViewComboBoxColumn
    Friend WithEvents Column1_7 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_7 As DataGridViewComboBoxColumn
    Friend WithEvents Column1_8 As DataGridViewComboBoxColumn
    Friend WithEvents Column2_8 As DataGridViewComboBoxColumn
End Class
