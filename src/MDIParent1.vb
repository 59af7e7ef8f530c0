' Declares a Windows Forms form that acts as the application's main window and holds its menus,
' toolbar, status bar, a tree-view side panel, a serial port and a timer. Each control or
' component is a Friend WithEvents field, so any event handler in the class can bind to it with a
' Handles clause. The constructor runs the base form constructor, then the field initializers,
' then InitializeComponent, which creates and arranges these objects. Dispose frees the components
' container only on an explicit dispose and then always defers to the base form.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field below is declared WithEvents, so assigning a new object to one moves any
    ''' Handles-bound handlers to that object. Until InitializeComponent has run, each field is
    ''' Nothing.
    ''' </summary>
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IndexToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SearchToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArrangeIconsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WindowsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CascadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileVerticalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TileHorizontalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreviewToolStripButton As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' A single ToolTip component can supply hover text for many controls on the form.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The StatusStrip holds ToolStripStatusLabel; hiding the strip also hides the label.
    ''' </summary>
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' MenuStrip is the top-level menu bar; the ToolStripMenuItem fields declared around it are its
    ''' drop-down entries and their sub-items, with separators between groups.
    ''' </summary>
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents EditMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusBarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TypeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 机型信息MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditMenuList As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 信道信息CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 整机信息OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 扫描信息SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 提示音AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 双音多频DToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 两音TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 五音FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 紧急报警信息EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 收音机存储信道JToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 嵌入信息IToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 对讲机信息RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ProgrammeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 从对讲机读取数据RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 向对讲机写入数据WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 语言设置LToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 通信端口PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更改密码CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TreeViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 帮助主题HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Panel1 hosts EditMenuListTreeView, so the tree view's docking and visibility follow the
    ''' panel's.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents EditMenuListTreeView As System.Windows.Forms.TreeView
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' SerialPort raises DataReceived and ErrorReceived on a thread-pool thread rather than the UI
    ''' thread, so a handler bound here must marshal any control updates with Invoke or BeginInvoke.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop, so its handler
    ''' can touch controls directly, but a long handler blocks the UI.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' ReadToolStripButton, ComPortToolStripButton and WriteToolStripButton are toolbar buttons, so
    ''' their Click events are separate from any menu item's Click unless one handler lists both in
    ''' its Handles clause.
    ''' </summary>
    Friend WithEvents ReadToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ComPortToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents WriteToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 中文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Starts at 0 for each new form instance; the initializer runs after MyBase.New and before
    ''' InitializeComponent.
    ''' </summary>
    Private m_ChildFormNumber As Integer = 0

#Region "Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' Order matters here. The base Form constructor must finish first, and only after
    ''' InitializeComponent returns are the WithEvents fields populated and their handlers attached.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

    '窗体重写 dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not on finalization. Managed
        ' components may only be released on that path, because during finalization they may
        ' already be gone.
        If disposing Then
            ' components stays Nothing when the designer created no component that needs the
            ' container, so this check avoids a NullReferenceException.
            If (Not (components) Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs in both the disposing and the finalizer case, letting the base Form release its
        ' window handle and its child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

#End Region
End Class
