' Declares the controls of a Windows Forms window as fields: two tab controls, eleven tab pages, a
' data grid, group boxes of drop-down lists, numeric spinners, check boxes and three buttons.
' Every control field is declared WithEvents, so any procedure in the class can attach to its
' events with a Handles clause. Reassigning one of these fields moves those handlers from the old
' instance to the new one. Most drop-downs and spinners carry a numeric suffix, N_M or N_letter,
' and fields with the same N are declared together as one block.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class _2ToneForm
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes each control reachable from any code in the same assembly, not just this form.
    ''' Declaration order here sets neither tab order nor nesting; a control's place comes from the
    ''' Controls collection it is added to.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The drop-downs use a two-part suffix. The first number marks the block (1, 2, 6, 7 or 8
    ''' here), and the second runs from 1 to 4 within it. The three kinds of drop-down share each
    ''' suffix, so code reading one setting can build the matching names from the same pair of
    ''' numbers.
    ''' </summary>
    Friend WithEvents ComboBox两音的组合方式1_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' A ComboBox's SelectedIndex is -1 while nothing is chosen. Any code that uses it as an index
    ''' into a table of options must handle that case first.
    ''' </summary>
    Friend WithEvents ComboBox提示音1_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式1_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音1_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式1_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式1_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音1_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式1_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式1_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音1_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式1_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式1_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the fourth slot of a block, suffix _4, has spinners declared beside it. There are four
    ''' of them, lettered A to D. Their Value is a Decimal held between Minimum and Maximum, so it
    ''' needs an explicit conversion before use as an integer.
    ''' </summary>
    Friend WithEvents NumericUpDown1_D As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1_A As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The three check boxes report a Boolean Checked value. With ThreeState off, their CheckState
    ''' is only ever Checked or Unchecked.
    ''' </summary>
    Friend WithEvents CheckBox空闲自动应答 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox短哔音 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox侧音 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The buttons are declared from 3 down to 1, but their numbers set no order. Each Click is
    ''' bound only where a Handles clause names the field.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Block 2 repeats block 1's layout of fields: three drop-downs for slot 4, then spinners 2_A
    ''' to 2_D, then labels. Changes that apply to one block therefore usually need the same edit in
    ''' the other blocks.
    ''' </summary>
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音2_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式2_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式2_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2_D As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown2_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2_A As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The fields declared under GroupBox6 carry the suffixes 2_3 and 6_1. The suffix alone does
    ''' not show which group box holds a control, so confirm the parent before moving or renaming
    ''' any of them.
    ''' </summary>
    Friend WithEvents ComboBox提示音2_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式6_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式6_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label110 As System.Windows.Forms.Label
    ''' <summary>
    ''' Block 7 runs from slot 4 down to slot 1, each slot with its own group box. As in the other
    ''' blocks, only slot 4 has spinners, here 7_A to 7_D.
    ''' </summary>
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音7_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式7_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式7_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7_D As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown7_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7_A As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音7_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式7_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式7_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音7_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式7_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式7_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音7_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式7_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式7_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label126 As System.Windows.Forms.Label
    ''' <summary>
    ''' Block 8 mirrors block 7 one for one: group boxes 29 to 32, slots 4 down to 1, and spinners
    ''' 8_A to 8_D. Code that loops over blocks by number can treat the two blocks alike.
    ''' </summary>
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音8_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式8_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式8_4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8_D As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8_C As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8_B As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown8_A As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音8_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式8_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式8_3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音8_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式8_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式8_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox提示音8_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents ComboBox解开两音后的响应方式8_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents ComboBox两音的组合方式8_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label142 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox37 and Label67 fall outside the suffix scheme. Code that finds controls by building
    ''' the N_M name will not reach them, so they have to be addressed by their own names.
    ''' </summary>
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
End Class
