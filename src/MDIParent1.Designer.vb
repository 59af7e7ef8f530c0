Partial Class MDIParent1
    Inherits System.Windows.Forms.Form

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TypeMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.机型信息MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenuList = New System.Windows.Forms.ToolStripMenuItem
        Me.信道信息CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.整机信息OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.扫描信息SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.提示音AToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.双音多频DToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.两音TToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.五音FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.紧急报警信息EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.收音机存储信道JToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.嵌入信息IToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.对讲机信息RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ProgrammeMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.从对讲机读取数据RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.向对讲机写入数据WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SetMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.语言设置LToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.中文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.英文ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.通信端口PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.更改密码CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.TreeViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.帮助主题HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ReadToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ComPortToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.WriteToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.EditMenuListTreeView = New System.Windows.Forms.TreeView
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.AccessibleDescription = Nothing
        Me.MenuStrip.AccessibleName = Nothing
        resources.ApplyResources(Me.MenuStrip, "MenuStrip")
        Me.MenuStrip.BackgroundImage = Nothing
        Me.MenuStrip.Font = Nothing
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.TypeMenu, Me.EditMenuList, Me.ProgrammeMenu, Me.SetMenu, Me.ViewMenu, Me.WindowsMenu, Me.HelpMenu, Me.EditMenu, Me.ToolsMenu})
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.ToolTip.SetToolTip(Me.MenuStrip, resources.GetString("MenuStrip.ToolTip"))
        '
        'FileMenu
        '
        Me.FileMenu.AccessibleDescription = Nothing
        Me.FileMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.FileMenu, "FileMenu")
        Me.FileMenu.BackgroundImage = Nothing
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.ToolStripSeparator3, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.ToolStripSeparator4, Me.PrintToolStripMenuItem, Me.PrintPreviewToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.ToolStripSeparator5, Me.ExitToolStripMenuItem})
        Me.FileMenu.Name = "FileMenu"
        Me.FileMenu.ShortcutKeyDisplayString = Nothing
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.AccessibleDescription = Nothing
        Me.NewToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NewToolStripMenuItem, "NewToolStripMenuItem")
        Me.NewToolStripMenuItem.BackgroundImage = Nothing
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.AccessibleDescription = Nothing
        Me.OpenToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OpenToolStripMenuItem, "OpenToolStripMenuItem")
        Me.OpenToolStripMenuItem.BackgroundImage = Nothing
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.AccessibleDescription = Nothing
        Me.ToolStripSeparator3.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.AccessibleDescription = Nothing
        Me.SaveToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveToolStripMenuItem, "SaveToolStripMenuItem")
        Me.SaveToolStripMenuItem.BackgroundImage = Nothing
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.AccessibleDescription = Nothing
        Me.SaveAsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveAsToolStripMenuItem, "SaveAsToolStripMenuItem")
        Me.SaveAsToolStripMenuItem.BackgroundImage = Nothing
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.AccessibleDescription = Nothing
        Me.ToolStripSeparator4.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.AccessibleDescription = Nothing
        Me.PrintToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintToolStripMenuItem, "PrintToolStripMenuItem")
        Me.PrintToolStripMenuItem.BackgroundImage = Nothing
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PrintPreviewToolStripMenuItem
        '
        Me.PrintPreviewToolStripMenuItem.AccessibleDescription = Nothing
        Me.PrintPreviewToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintPreviewToolStripMenuItem, "PrintPreviewToolStripMenuItem")
        Me.PrintPreviewToolStripMenuItem.BackgroundImage = Nothing
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.AccessibleDescription = Nothing
        Me.PrintSetupToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintSetupToolStripMenuItem, "PrintSetupToolStripMenuItem")
        Me.PrintSetupToolStripMenuItem.BackgroundImage = Nothing
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.AccessibleDescription = Nothing
        Me.ToolStripSeparator5.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.AccessibleDescription = Nothing
        Me.ExitToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ExitToolStripMenuItem, "ExitToolStripMenuItem")
        Me.ExitToolStripMenuItem.BackgroundImage = Nothing
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TypeMenu
        '
        Me.TypeMenu.AccessibleDescription = Nothing
        Me.TypeMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.TypeMenu, "TypeMenu")
        Me.TypeMenu.BackgroundImage = Nothing
        Me.TypeMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.机型信息MToolStripMenuItem})
        Me.TypeMenu.Name = "TypeMenu"
        Me.TypeMenu.ShortcutKeyDisplayString = Nothing
        '
        '机型信息MToolStripMenuItem
        '
        Me.机型信息MToolStripMenuItem.AccessibleDescription = Nothing
        Me.机型信息MToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.机型信息MToolStripMenuItem, "机型信息MToolStripMenuItem")
        Me.机型信息MToolStripMenuItem.BackgroundImage = Nothing
        Me.机型信息MToolStripMenuItem.Name = "机型信息MToolStripMenuItem"
        Me.机型信息MToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'EditMenuList
        '
        Me.EditMenuList.AccessibleDescription = Nothing
        Me.EditMenuList.AccessibleName = Nothing
        resources.ApplyResources(Me.EditMenuList, "EditMenuList")
        Me.EditMenuList.BackgroundImage = Nothing
        Me.EditMenuList.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.信道信息CToolStripMenuItem, Me.ToolStripSeparator9, Me.整机信息OToolStripMenuItem, Me.扫描信息SToolStripMenuItem, Me.提示音AToolStripMenuItem, Me.ToolStripSeparator10, Me.双音多频DToolStripMenuItem, Me.两音TToolStripMenuItem, Me.五音FToolStripMenuItem, Me.ToolStripSeparator11, Me.紧急报警信息EToolStripMenuItem, Me.ToolStripSeparator15, Me.收音机存储信道JToolStripMenuItem, Me.ToolStripSeparator12, Me.嵌入信息IToolStripMenuItem, Me.对讲机信息RToolStripMenuItem})
        Me.EditMenuList.Name = "EditMenuList"
        Me.EditMenuList.ShortcutKeyDisplayString = Nothing
        '
        '信道信息CToolStripMenuItem
        '
        Me.信道信息CToolStripMenuItem.AccessibleDescription = Nothing
        Me.信道信息CToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.信道信息CToolStripMenuItem, "信道信息CToolStripMenuItem")
        Me.信道信息CToolStripMenuItem.BackgroundImage = Nothing
        Me.信道信息CToolStripMenuItem.Checked = True
        Me.信道信息CToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.信道信息CToolStripMenuItem.Name = "信道信息CToolStripMenuItem"
        Me.信道信息CToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.AccessibleDescription = Nothing
        Me.ToolStripSeparator9.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        '
        '整机信息OToolStripMenuItem
        '
        Me.整机信息OToolStripMenuItem.AccessibleDescription = Nothing
        Me.整机信息OToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.整机信息OToolStripMenuItem, "整机信息OToolStripMenuItem")
        Me.整机信息OToolStripMenuItem.BackgroundImage = Nothing
        Me.整机信息OToolStripMenuItem.Name = "整机信息OToolStripMenuItem"
        Me.整机信息OToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '扫描信息SToolStripMenuItem
        '
        Me.扫描信息SToolStripMenuItem.AccessibleDescription = Nothing
        Me.扫描信息SToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.扫描信息SToolStripMenuItem, "扫描信息SToolStripMenuItem")
        Me.扫描信息SToolStripMenuItem.BackgroundImage = Nothing
        Me.扫描信息SToolStripMenuItem.Name = "扫描信息SToolStripMenuItem"
        Me.扫描信息SToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '提示音AToolStripMenuItem
        '
        Me.提示音AToolStripMenuItem.AccessibleDescription = Nothing
        Me.提示音AToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.提示音AToolStripMenuItem, "提示音AToolStripMenuItem")
        Me.提示音AToolStripMenuItem.BackgroundImage = Nothing
        Me.提示音AToolStripMenuItem.Name = "提示音AToolStripMenuItem"
        Me.提示音AToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.AccessibleDescription = Nothing
        Me.ToolStripSeparator10.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        '
        '双音多频DToolStripMenuItem
        '
        Me.双音多频DToolStripMenuItem.AccessibleDescription = Nothing
        Me.双音多频DToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.双音多频DToolStripMenuItem, "双音多频DToolStripMenuItem")
        Me.双音多频DToolStripMenuItem.BackgroundImage = Nothing
        Me.双音多频DToolStripMenuItem.Name = "双音多频DToolStripMenuItem"
        Me.双音多频DToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '两音TToolStripMenuItem
        '
        Me.两音TToolStripMenuItem.AccessibleDescription = Nothing
        Me.两音TToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.两音TToolStripMenuItem, "两音TToolStripMenuItem")
        Me.两音TToolStripMenuItem.BackgroundImage = Nothing
        Me.两音TToolStripMenuItem.Name = "两音TToolStripMenuItem"
        Me.两音TToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '五音FToolStripMenuItem
        '
        Me.五音FToolStripMenuItem.AccessibleDescription = Nothing
        Me.五音FToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.五音FToolStripMenuItem, "五音FToolStripMenuItem")
        Me.五音FToolStripMenuItem.BackgroundImage = Nothing
        Me.五音FToolStripMenuItem.Name = "五音FToolStripMenuItem"
        Me.五音FToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.AccessibleDescription = Nothing
        Me.ToolStripSeparator11.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        '
        '紧急报警信息EToolStripMenuItem
        '
        Me.紧急报警信息EToolStripMenuItem.AccessibleDescription = Nothing
        Me.紧急报警信息EToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.紧急报警信息EToolStripMenuItem, "紧急报警信息EToolStripMenuItem")
        Me.紧急报警信息EToolStripMenuItem.BackgroundImage = Nothing
        Me.紧急报警信息EToolStripMenuItem.Name = "紧急报警信息EToolStripMenuItem"
        Me.紧急报警信息EToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.AccessibleDescription = Nothing
        Me.ToolStripSeparator15.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        '
        '收音机存储信道JToolStripMenuItem
        '
        Me.收音机存储信道JToolStripMenuItem.AccessibleDescription = Nothing
        Me.收音机存储信道JToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.收音机存储信道JToolStripMenuItem, "收音机存储信道JToolStripMenuItem")
        Me.收音机存储信道JToolStripMenuItem.BackgroundImage = Nothing
        Me.收音机存储信道JToolStripMenuItem.Name = "收音机存储信道JToolStripMenuItem"
        Me.收音机存储信道JToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.AccessibleDescription = Nothing
        Me.ToolStripSeparator12.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        '
        '嵌入信息IToolStripMenuItem
        '
        Me.嵌入信息IToolStripMenuItem.AccessibleDescription = Nothing
        Me.嵌入信息IToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.嵌入信息IToolStripMenuItem, "嵌入信息IToolStripMenuItem")
        Me.嵌入信息IToolStripMenuItem.BackgroundImage = Nothing
        Me.嵌入信息IToolStripMenuItem.Name = "嵌入信息IToolStripMenuItem"
        Me.嵌入信息IToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '对讲机信息RToolStripMenuItem
        '
        Me.对讲机信息RToolStripMenuItem.AccessibleDescription = Nothing
        Me.对讲机信息RToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.对讲机信息RToolStripMenuItem, "对讲机信息RToolStripMenuItem")
        Me.对讲机信息RToolStripMenuItem.BackgroundImage = Nothing
        Me.对讲机信息RToolStripMenuItem.Name = "对讲机信息RToolStripMenuItem"
        Me.对讲机信息RToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ProgrammeMenu
        '
        Me.ProgrammeMenu.AccessibleDescription = Nothing
        Me.ProgrammeMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgrammeMenu, "ProgrammeMenu")
        Me.ProgrammeMenu.BackgroundImage = Nothing
        Me.ProgrammeMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.从对讲机读取数据RToolStripMenuItem, Me.向对讲机写入数据WToolStripMenuItem})
        Me.ProgrammeMenu.Name = "ProgrammeMenu"
        Me.ProgrammeMenu.ShortcutKeyDisplayString = Nothing
        '
        '从对讲机读取数据RToolStripMenuItem
        '
        Me.从对讲机读取数据RToolStripMenuItem.AccessibleDescription = Nothing
        Me.从对讲机读取数据RToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.从对讲机读取数据RToolStripMenuItem, "从对讲机读取数据RToolStripMenuItem")
        Me.从对讲机读取数据RToolStripMenuItem.BackgroundImage = Nothing
        Me.从对讲机读取数据RToolStripMenuItem.Name = "从对讲机读取数据RToolStripMenuItem"
        Me.从对讲机读取数据RToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '向对讲机写入数据WToolStripMenuItem
        '
        Me.向对讲机写入数据WToolStripMenuItem.AccessibleDescription = Nothing
        Me.向对讲机写入数据WToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.向对讲机写入数据WToolStripMenuItem, "向对讲机写入数据WToolStripMenuItem")
        Me.向对讲机写入数据WToolStripMenuItem.BackgroundImage = Nothing
        Me.向对讲机写入数据WToolStripMenuItem.Name = "向对讲机写入数据WToolStripMenuItem"
        Me.向对讲机写入数据WToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SetMenu
        '
        Me.SetMenu.AccessibleDescription = Nothing
        Me.SetMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.SetMenu, "SetMenu")
        Me.SetMenu.BackgroundImage = Nothing
        Me.SetMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.语言设置LToolStripMenuItem, Me.通信端口PToolStripMenuItem, Me.更改密码CToolStripMenuItem})
        Me.SetMenu.Name = "SetMenu"
        Me.SetMenu.ShortcutKeyDisplayString = Nothing
        '
        '语言设置LToolStripMenuItem
        '
        Me.语言设置LToolStripMenuItem.AccessibleDescription = Nothing
        Me.语言设置LToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.语言设置LToolStripMenuItem, "语言设置LToolStripMenuItem")
        Me.语言设置LToolStripMenuItem.BackgroundImage = Nothing
        Me.语言设置LToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中文ToolStripMenuItem, Me.英文ToolStripMenuItem})
        Me.语言设置LToolStripMenuItem.Name = "语言设置LToolStripMenuItem"
        Me.语言设置LToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '中文ToolStripMenuItem
        '
        Me.中文ToolStripMenuItem.AccessibleDescription = Nothing
        Me.中文ToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.中文ToolStripMenuItem, "中文ToolStripMenuItem")
        Me.中文ToolStripMenuItem.BackgroundImage = Nothing
        Me.中文ToolStripMenuItem.Checked = True
        Me.中文ToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.中文ToolStripMenuItem.Name = "中文ToolStripMenuItem"
        Me.中文ToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '英文ToolStripMenuItem
        '
        Me.英文ToolStripMenuItem.AccessibleDescription = Nothing
        Me.英文ToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.英文ToolStripMenuItem, "英文ToolStripMenuItem")
        Me.英文ToolStripMenuItem.BackgroundImage = Nothing
        Me.英文ToolStripMenuItem.Name = "英文ToolStripMenuItem"
        Me.英文ToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '通信端口PToolStripMenuItem
        '
        Me.通信端口PToolStripMenuItem.AccessibleDescription = Nothing
        Me.通信端口PToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.通信端口PToolStripMenuItem, "通信端口PToolStripMenuItem")
        Me.通信端口PToolStripMenuItem.BackgroundImage = Nothing
        Me.通信端口PToolStripMenuItem.Name = "通信端口PToolStripMenuItem"
        Me.通信端口PToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        '更改密码CToolStripMenuItem
        '
        Me.更改密码CToolStripMenuItem.AccessibleDescription = Nothing
        Me.更改密码CToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.更改密码CToolStripMenuItem, "更改密码CToolStripMenuItem")
        Me.更改密码CToolStripMenuItem.BackgroundImage = Nothing
        Me.更改密码CToolStripMenuItem.Name = "更改密码CToolStripMenuItem"
        Me.更改密码CToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ViewMenu
        '
        Me.ViewMenu.AccessibleDescription = Nothing
        Me.ViewMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.ViewMenu, "ViewMenu")
        Me.ViewMenu.BackgroundImage = Nothing
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TreeViewToolStripMenuItem, Me.ToolBarToolStripMenuItem, Me.StatusBarToolStripMenuItem})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.ShortcutKeyDisplayString = Nothing
        '
        'TreeViewToolStripMenuItem
        '
        Me.TreeViewToolStripMenuItem.AccessibleDescription = Nothing
        Me.TreeViewToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TreeViewToolStripMenuItem, "TreeViewToolStripMenuItem")
        Me.TreeViewToolStripMenuItem.BackgroundImage = Nothing
        Me.TreeViewToolStripMenuItem.Checked = True
        Me.TreeViewToolStripMenuItem.CheckOnClick = True
        Me.TreeViewToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TreeViewToolStripMenuItem.Name = "TreeViewToolStripMenuItem"
        Me.TreeViewToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolBarToolStripMenuItem
        '
        Me.ToolBarToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToolBarToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolBarToolStripMenuItem, "ToolBarToolStripMenuItem")
        Me.ToolBarToolStripMenuItem.BackgroundImage = Nothing
        Me.ToolBarToolStripMenuItem.Checked = True
        Me.ToolBarToolStripMenuItem.CheckOnClick = True
        Me.ToolBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarToolStripMenuItem.Name = "ToolBarToolStripMenuItem"
        Me.ToolBarToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'StatusBarToolStripMenuItem
        '
        Me.StatusBarToolStripMenuItem.AccessibleDescription = Nothing
        Me.StatusBarToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusBarToolStripMenuItem, "StatusBarToolStripMenuItem")
        Me.StatusBarToolStripMenuItem.BackgroundImage = Nothing
        Me.StatusBarToolStripMenuItem.Checked = True
        Me.StatusBarToolStripMenuItem.CheckOnClick = True
        Me.StatusBarToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusBarToolStripMenuItem.Name = "StatusBarToolStripMenuItem"
        Me.StatusBarToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'WindowsMenu
        '
        Me.WindowsMenu.AccessibleDescription = Nothing
        Me.WindowsMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.WindowsMenu, "WindowsMenu")
        Me.WindowsMenu.BackgroundImage = Nothing
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem, Me.ToolStripSeparator13, Me.CloseAllToolStripMenuItem, Me.ToolStripSeparator14})
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.ShortcutKeyDisplayString = Nothing
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.AccessibleDescription = Nothing
        Me.NewWindowToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.NewWindowToolStripMenuItem, "NewWindowToolStripMenuItem")
        Me.NewWindowToolStripMenuItem.BackgroundImage = Nothing
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.AccessibleDescription = Nothing
        Me.CascadeToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CascadeToolStripMenuItem, "CascadeToolStripMenuItem")
        Me.CascadeToolStripMenuItem.BackgroundImage = Nothing
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.AccessibleDescription = Nothing
        Me.TileVerticalToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TileVerticalToolStripMenuItem, "TileVerticalToolStripMenuItem")
        Me.TileVerticalToolStripMenuItem.BackgroundImage = Nothing
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.AccessibleDescription = Nothing
        Me.TileHorizontalToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.TileHorizontalToolStripMenuItem, "TileHorizontalToolStripMenuItem")
        Me.TileHorizontalToolStripMenuItem.BackgroundImage = Nothing
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ArrangeIconsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ArrangeIconsToolStripMenuItem, "ArrangeIconsToolStripMenuItem")
        Me.ArrangeIconsToolStripMenuItem.BackgroundImage = Nothing
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.AccessibleDescription = Nothing
        Me.ToolStripSeparator13.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.AccessibleDescription = Nothing
        Me.CloseAllToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CloseAllToolStripMenuItem, "CloseAllToolStripMenuItem")
        Me.CloseAllToolStripMenuItem.BackgroundImage = Nothing
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.AccessibleDescription = Nothing
        Me.ToolStripSeparator14.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator14, "ToolStripSeparator14")
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        '
        'HelpMenu
        '
        Me.HelpMenu.AccessibleDescription = Nothing
        Me.HelpMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpMenu, "HelpMenu")
        Me.HelpMenu.BackgroundImage = Nothing
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.帮助主题HToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.ShortcutKeyDisplayString = Nothing
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.AccessibleDescription = Nothing
        Me.ContentsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ContentsToolStripMenuItem, "ContentsToolStripMenuItem")
        Me.ContentsToolStripMenuItem.BackgroundImage = Nothing
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.AccessibleDescription = Nothing
        Me.IndexToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.IndexToolStripMenuItem, "IndexToolStripMenuItem")
        Me.IndexToolStripMenuItem.BackgroundImage = Nothing
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.AccessibleDescription = Nothing
        Me.SearchToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SearchToolStripMenuItem, "SearchToolStripMenuItem")
        Me.SearchToolStripMenuItem.BackgroundImage = Nothing
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.AccessibleDescription = Nothing
        Me.ToolStripSeparator8.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        '
        '帮助主题HToolStripMenuItem
        '
        Me.帮助主题HToolStripMenuItem.AccessibleDescription = Nothing
        Me.帮助主题HToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.帮助主题HToolStripMenuItem, "帮助主题HToolStripMenuItem")
        Me.帮助主题HToolStripMenuItem.BackgroundImage = Nothing
        Me.帮助主题HToolStripMenuItem.Name = "帮助主题HToolStripMenuItem"
        Me.帮助主题HToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.AccessibleDescription = Nothing
        Me.AboutToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.AboutToolStripMenuItem, "AboutToolStripMenuItem")
        Me.AboutToolStripMenuItem.BackgroundImage = Nothing
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'EditMenu
        '
        Me.EditMenu.AccessibleDescription = Nothing
        Me.EditMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.EditMenu, "EditMenu")
        Me.EditMenu.BackgroundImage = Nothing
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator7, Me.SelectAllToolStripMenuItem})
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.ShortcutKeyDisplayString = Nothing
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.AccessibleDescription = Nothing
        Me.UndoToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.UndoToolStripMenuItem, "UndoToolStripMenuItem")
        Me.UndoToolStripMenuItem.BackgroundImage = Nothing
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.AccessibleDescription = Nothing
        Me.RedoToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.RedoToolStripMenuItem, "RedoToolStripMenuItem")
        Me.RedoToolStripMenuItem.BackgroundImage = Nothing
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.AccessibleDescription = Nothing
        Me.ToolStripSeparator6.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.AccessibleDescription = Nothing
        Me.CutToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CutToolStripMenuItem, "CutToolStripMenuItem")
        Me.CutToolStripMenuItem.BackgroundImage = Nothing
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.AccessibleDescription = Nothing
        Me.CopyToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.CopyToolStripMenuItem, "CopyToolStripMenuItem")
        Me.CopyToolStripMenuItem.BackgroundImage = Nothing
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.AccessibleDescription = Nothing
        Me.PasteToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.PasteToolStripMenuItem, "PasteToolStripMenuItem")
        Me.PasteToolStripMenuItem.BackgroundImage = Nothing
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.AccessibleDescription = Nothing
        Me.ToolStripSeparator7.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.AccessibleDescription = Nothing
        Me.SelectAllToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.SelectAllToolStripMenuItem, "SelectAllToolStripMenuItem")
        Me.SelectAllToolStripMenuItem.BackgroundImage = Nothing
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolsMenu
        '
        Me.ToolsMenu.AccessibleDescription = Nothing
        Me.ToolsMenu.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolsMenu, "ToolsMenu")
        Me.ToolsMenu.BackgroundImage = Nothing
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsToolStripMenuItem})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.ShortcutKeyDisplayString = Nothing
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.AccessibleDescription = Nothing
        Me.OptionsToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.OptionsToolStripMenuItem, "OptionsToolStripMenuItem")
        Me.OptionsToolStripMenuItem.BackgroundImage = Nothing
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStrip
        '
        Me.ToolStrip.AccessibleDescription = Nothing
        Me.ToolStrip.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.BackgroundImage = Nothing
        Me.ToolStrip.Font = Nothing
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator2, Me.ReadToolStripButton, Me.ComPortToolStripButton, Me.WriteToolStripButton, Me.ToolStripSeparator16, Me.HelpToolStripButton})
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolTip.SetToolTip(Me.ToolStrip, resources.GetString("ToolStrip.ToolTip"))
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.AccessibleDescription = Nothing
        Me.NewToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.NewToolStripButton, "NewToolStripButton")
        Me.NewToolStripButton.BackgroundImage = Nothing
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Name = "NewToolStripButton"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.AccessibleDescription = Nothing
        Me.OpenToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.OpenToolStripButton, "OpenToolStripButton")
        Me.OpenToolStripButton.BackgroundImage = Nothing
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.AccessibleDescription = Nothing
        Me.SaveToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.SaveToolStripButton, "SaveToolStripButton")
        Me.SaveToolStripButton.BackgroundImage = Nothing
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.AccessibleDescription = Nothing
        Me.PrintToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintToolStripButton, "PrintToolStripButton")
        Me.PrintToolStripButton.BackgroundImage = Nothing
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.AccessibleDescription = Nothing
        Me.PrintPreviewToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.PrintPreviewToolStripButton, "PrintPreviewToolStripButton")
        Me.PrintPreviewToolStripButton.BackgroundImage = Nothing
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ReadToolStripButton
        '
        Me.ReadToolStripButton.AccessibleDescription = Nothing
        Me.ReadToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.ReadToolStripButton, "ReadToolStripButton")
        Me.ReadToolStripButton.BackgroundImage = Nothing
        Me.ReadToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ReadToolStripButton.Name = "ReadToolStripButton"
        '
        'ComPortToolStripButton
        '
        Me.ComPortToolStripButton.AccessibleDescription = Nothing
        Me.ComPortToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.ComPortToolStripButton, "ComPortToolStripButton")
        Me.ComPortToolStripButton.BackgroundImage = Nothing
        Me.ComPortToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ComPortToolStripButton.Name = "ComPortToolStripButton"
        '
        'WriteToolStripButton
        '
        Me.WriteToolStripButton.AccessibleDescription = Nothing
        Me.WriteToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.WriteToolStripButton, "WriteToolStripButton")
        Me.WriteToolStripButton.BackgroundImage = Nothing
        Me.WriteToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.WriteToolStripButton.Name = "WriteToolStripButton"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.AccessibleDescription = Nothing
        Me.ToolStripSeparator16.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.AccessibleDescription = Nothing
        Me.HelpToolStripButton.AccessibleName = Nothing
        resources.ApplyResources(Me.HelpToolStripButton, "HelpToolStripButton")
        Me.HelpToolStripButton.BackgroundImage = Nothing
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        '
        'StatusStrip
        '
        Me.StatusStrip.AccessibleDescription = Nothing
        Me.StatusStrip.AccessibleName = Nothing
        resources.ApplyResources(Me.StatusStrip, "StatusStrip")
        Me.StatusStrip.BackgroundImage = Nothing
        Me.StatusStrip.Font = Nothing
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Name = "StatusStrip"
        Me.ToolTip.SetToolTip(Me.StatusStrip, resources.GetString("StatusStrip.ToolTip"))
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.AccessibleDescription = Nothing
        Me.ToolStripStatusLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripStatusLabel, "ToolStripStatusLabel")
        Me.ToolStripStatusLabel.BackgroundImage = Nothing
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = Nothing
        Me.Panel1.AccessibleName = Nothing
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.BackgroundImage = Nothing
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.EditMenuListTreeView)
        Me.Panel1.Font = Nothing
        Me.Panel1.Name = "Panel1"
        Me.ToolTip.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        '
        'EditMenuListTreeView
        '
        Me.EditMenuListTreeView.AccessibleDescription = Nothing
        Me.EditMenuListTreeView.AccessibleName = Nothing
        resources.ApplyResources(Me.EditMenuListTreeView, "EditMenuListTreeView")
        Me.EditMenuListTreeView.BackgroundImage = Nothing
        Me.EditMenuListTreeView.Font = Nothing
        Me.EditMenuListTreeView.Name = "EditMenuListTreeView"
        Me.EditMenuListTreeView.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("EditMenuListTreeView.Nodes"), System.Windows.Forms.TreeNode)})
        Me.ToolTip.SetToolTip(Me.EditMenuListTreeView, resources.GetString("EditMenuListTreeView.ToolTip"))
        '
        'SerialPort1
        '
        Me.SerialPort1.BaudRate = 19200
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.RtsEnable = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'MDIParent1
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.DoubleBuffered = True
        Me.Font = Nothing
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "MDIParent1"
        Me.ToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
