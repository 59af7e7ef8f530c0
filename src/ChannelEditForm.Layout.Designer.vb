<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChannelEditForm
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChannelEditForm))
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboBox编辑信道号 = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxRxFreq = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBoxTxFreq = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.ComboBoxSFT = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ComboBoxStep = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ComboBox亚音解码类型 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox亚音解码 = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox亚音编码类型 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboBox亚音编码 = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ComboBox发射功率 = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.ComboBox带宽 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox信道名称 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ComboBox可选信令 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox繁忙信道锁定 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ComboBoxSP不静音 = New System.Windows.Forms.ComboBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ComboBoxPTTID = New System.Windows.Forms.ComboBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.ComboBox两音系统参数 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ComboBox五音系统参数 = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.ComboBox呼叫 = New System.Windows.Forms.ComboBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBoxID代码 = New System.Windows.Forms.TextBox
        Me.CheckBox扫描添加 = New System.Windows.Forms.CheckBox
        Me.CheckBox耳语 = New System.Windows.Forms.CheckBox
        Me.CheckBox尾音消除 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPTTID静音 = New System.Windows.Forms.CheckBox
        Me.CheckBox发射禁止 = New System.Windows.Forms.CheckBox
        Me.CheckBoxPTTID暂停 = New System.Windows.Forms.CheckBox
        Me.CheckBox脱网 = New System.Windows.Forms.CheckBox
        Me.CheckBox倒频 = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'ComboBox编辑信道号
        '
        resources.ApplyResources(Me.ComboBox编辑信道号, "ComboBox编辑信道号")
        Me.ComboBox编辑信道号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox编辑信道号.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255", "256", "257", "258", "259", "260", "261", "262", "263", "264", "265", "266", "267", "268", "269", "270", "271", "272", "273", "274", "275", "276", "277", "278", "279", "280", "281", "282", "283", "284", "285", "286", "287", "288", "289", "290", "291", "292", "293", "294", "295", "296", "297", "298", "299", "300", "301", "302", "303", "304", "305", "306", "307", "308", "309", "310", "311", "312", "313", "314", "315", "316", "317", "318", "319", "320", "321", "322", "323", "324", "325", "326", "327", "328", "329", "330", "331", "332", "333", "334", "335", "336", "337", "338", "339", "340", "341", "342", "343", "344", "345", "346", "347", "348", "349", "350", "351", "352", "353", "354", "355", "356", "357", "358", "359", "360", "361", "362", "363", "364", "365", "366", "367", "368", "369", "370", "371", "372", "373", "374", "375", "376", "377", "378", "379", "380", "381", "382", "383", "384", "385", "386", "387", "388", "389", "390", "391", "392", "393", "394", "395", "396", "397", "398", "399", "400", "401", "402", "403", "404", "405", "406", "407", "408", "409", "410", "411", "412", "413", "414", "415", "416", "417", "418", "419", "420", "421", "422", "423", "424", "425", "426", "427", "428", "429", "430", "431", "432", "433", "434", "435", "436", "437", "438", "439", "440", "441", "442", "443", "444", "445", "446", "447", "448", "449", "450", "451", "452", "453", "454", "455", "456", "457", "458", "459", "460", "461", "462", "463", "464", "465", "466", "467", "468", "469", "470", "471", "472", "473", "474", "475", "476", "477", "478", "479", "480", "481", "482", "483", "484", "485", "486", "487", "488", "489", "490", "491", "492", "493", "494", "495", "496", "497", "498", "499", "500", "501", "502", "503", "504", "505", "506", "507", "508", "509", "510", "511", "A CALL", "B CALL", "A VFO", "B VFO"})
        Me.ComboBox编辑信道号.Name = "ComboBox编辑信道号"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.TextBox信道名称)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.ComboBox带宽)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.ComboBox发射功率)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.ComboBox亚音编码)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBox亚音编码类型)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox亚音解码)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox亚音解码类型)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBoxStep)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBoxSFT)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TextBoxTxFreq)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBoxRxFreq)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TextBoxRxFreq
        '
        resources.ApplyResources(Me.TextBoxRxFreq, "TextBoxRxFreq")
        Me.TextBoxRxFreq.MaxLength = 9
        Me.TextBoxRxFreq.Name = "TextBoxRxFreq"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'TextBoxTxFreq
        '
        resources.ApplyResources(Me.TextBoxTxFreq, "TextBoxTxFreq")
        Me.TextBoxTxFreq.MaxLength = 9
        Me.TextBoxTxFreq.Name = "TextBoxTxFreq"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'ComboBoxSFT
        '
        resources.ApplyResources(Me.ComboBoxSFT, "ComboBoxSFT")
        Me.ComboBoxSFT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSFT.Items.AddRange(New Object() {"OFF", "DUP -", "DUP +"})
        Me.ComboBoxSFT.Name = "ComboBoxSFT"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'ComboBoxStep
        '
        resources.ApplyResources(Me.ComboBoxStep, "ComboBoxStep")
        Me.ComboBoxStep.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxStep.Items.AddRange(New Object() {"2.5 KHz", "5.0 KHz", "6.25 KHz", "10.0 KHz", "12.5 KHz", "15.0 KHz", "20.0 KHz", "25.0 KHz", "30.0 KHz", "50.0 KHz", "100.0 KHz"})
        Me.ComboBoxStep.Name = "ComboBoxStep"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ComboBox亚音解码类型
        '
        resources.ApplyResources(Me.ComboBox亚音解码类型, "ComboBox亚音解码类型")
        Me.ComboBox亚音解码类型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox亚音解码类型.Items.AddRange(New Object() {"OFF", "TONE", "CTCSS", "DCS"})
        Me.ComboBox亚音解码类型.Name = "ComboBox亚音解码类型"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'ComboBox亚音解码
        '
        resources.ApplyResources(Me.ComboBox亚音解码, "ComboBox亚音解码")
        Me.ComboBox亚音解码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox亚音解码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.ComboBox亚音解码.Name = "ComboBox亚音解码"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'ComboBox亚音编码类型
        '
        resources.ApplyResources(Me.ComboBox亚音编码类型, "ComboBox亚音编码类型")
        Me.ComboBox亚音编码类型.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox亚音编码类型.Items.AddRange(New Object() {"OFF", "TONE", "CTCSS", "DCS"})
        Me.ComboBox亚音编码类型.Name = "ComboBox亚音编码类型"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'ComboBox亚音编码
        '
        resources.ApplyResources(Me.ComboBox亚音编码, "ComboBox亚音编码")
        Me.ComboBox亚音编码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox亚音编码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1", "D017N", "D023N", "D025N", "D026N", "D031N", "D032N", "D036N", "D043N", "D047N", "D050N", "D051N", "D053N", "D054N", "D065N", "D071N", "D072N", "D073N", "D074N", "D114N", "D115N", "D116N", "D122N", "D125N", "D131N", "D132N", "D134N", "D143N", "D145N", "D152N", "D155N", "D156N", "D162N", "D165N", "D172N", "D174N", "D205N", "D212N", "D223N", "D225N", "D226N", "D243N", "D244N", "D245N", "D246N", "D251N", "D252N", "D255N", "D261N", "D263N", "D265N", "D266N", "D271N", "D274N", "D306N", "D311N", "D315N", "D325N", "D331N", "D332N", "D343N", "D346N", "D351N", "D356N", "D364N", "D365N", "D371N", "D411N", "D412N", "D413N", "D423N", "D431N", "D432N", "D445N", "D446N", "D452N", "D454N", "D455N", "D462N", "D464N", "D465N", "D466N", "D503N", "D506N", "D516N", "D523N", "D526N", "D532N", "D546N", "D565N", "D606N", "D612N", "D624N", "D627N", "D631N", "D632N", "D645N", "D654N", "D662N", "D664N", "D703N", "D712N", "D723N", "D731N", "D732N", "D734N", "D743N", "D754N", "D017I", "D023I", "D025I", "D026I", "D031I", "D032I", "D036I", "D043I", "D047I", "D050I", "D051I", "D053I", "D054I", "D065I", "D071I", "D072I", "D073I", "D074I", "D114I", "D115I", "D116I", "D122I", "D125I", "D131I", "D132I", "D134I", "D143I", "D145I", "D152I", "D155I", "D156I", "D162I", "D165I", "D172I", "D174I", "D205I", "D212I", "D223I", "D225I", "D226I", "D243I", "D244I", "D245I", "D246I", "D251I", "D252I", "D255I", "D261I", "D263I", "D265I", "D266I", "D271I", "D274I", "D306I", "D311I", "D315I", "D325I", "D331I", "D332I", "D343I", "D346I", "D351I", "D356I", "D364I", "D365I", "D371I", "D411I", "D412I", "D413I", "D423I", "D431I", "D432I", "D445I", "D446I", "D452I", "D454I", "D455I", "D462I", "D464I", "D465I", "D466I", "D503I", "D506I", "D516I", "D523I", "D526I", "D532I", "D546I", "D565I", "D606I", "D612I", "D624I", "D627I", "D631I", "D632I", "D645I", "D654I", "D662I", "D664I", "D703I", "D712I", "D723I", "D731I", "D732I", "D734I", "D743I", "D754I"})
        Me.ComboBox亚音编码.Name = "ComboBox亚音编码"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'ComboBox发射功率
        '
        resources.ApplyResources(Me.ComboBox发射功率, "ComboBox发射功率")
        Me.ComboBox发射功率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射功率.Items.AddRange(New Object() {resources.GetString("ComboBox发射功率.Items"), resources.GetString("ComboBox发射功率.Items1"), resources.GetString("ComboBox发射功率.Items2")})
        Me.ComboBox发射功率.Name = "ComboBox发射功率"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'ComboBox带宽
        '
        resources.ApplyResources(Me.ComboBox带宽, "ComboBox带宽")
        Me.ComboBox带宽.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox带宽.Items.AddRange(New Object() {resources.GetString("ComboBox带宽.Items"), resources.GetString("ComboBox带宽.Items1"), resources.GetString("ComboBox带宽.Items2")})
        Me.ComboBox带宽.Name = "ComboBox带宽"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TextBox信道名称
        '
        resources.ApplyResources(Me.TextBox信道名称, "TextBox信道名称")
        Me.TextBox信道名称.MaxLength = 6
        Me.TextBox信道名称.Name = "TextBox信道名称"
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.CheckBox倒频)
        Me.GroupBox2.Controls.Add(Me.CheckBox脱网)
        Me.GroupBox2.Controls.Add(Me.CheckBoxPTTID暂停)
        Me.GroupBox2.Controls.Add(Me.CheckBox发射禁止)
        Me.GroupBox2.Controls.Add(Me.CheckBoxPTTID静音)
        Me.GroupBox2.Controls.Add(Me.CheckBox尾音消除)
        Me.GroupBox2.Controls.Add(Me.CheckBox耳语)
        Me.GroupBox2.Controls.Add(Me.CheckBox扫描添加)
        Me.GroupBox2.Controls.Add(Me.TextBoxID代码)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.ComboBox呼叫)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.ComboBox五音系统参数)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.ComboBox两音系统参数)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.ComboBoxPTTID)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.ComboBoxSP不静音)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.ComboBox繁忙信道锁定)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.ComboBox可选信令)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Name = "GroupBox2"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'ComboBox可选信令
        '
        resources.ApplyResources(Me.ComboBox可选信令, "ComboBox可选信令")
        Me.ComboBox可选信令.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox可选信令.Items.AddRange(New Object() {resources.GetString("ComboBox可选信令.Items"), resources.GetString("ComboBox可选信令.Items1"), resources.GetString("ComboBox可选信令.Items2"), resources.GetString("ComboBox可选信令.Items3")})
        Me.ComboBox可选信令.Name = "ComboBox可选信令"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'ComboBox繁忙信道锁定
        '
        resources.ApplyResources(Me.ComboBox繁忙信道锁定, "ComboBox繁忙信道锁定")
        Me.ComboBox繁忙信道锁定.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox繁忙信道锁定.Items.AddRange(New Object() {resources.GetString("ComboBox繁忙信道锁定.Items"), resources.GetString("ComboBox繁忙信道锁定.Items1"), resources.GetString("ComboBox繁忙信道锁定.Items2"), resources.GetString("ComboBox繁忙信道锁定.Items3")})
        Me.ComboBox繁忙信道锁定.Name = "ComboBox繁忙信道锁定"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'ComboBoxSP不静音
        '
        resources.ApplyResources(Me.ComboBoxSP不静音, "ComboBoxSP不静音")
        Me.ComboBoxSP不静音.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSP不静音.Items.AddRange(New Object() {resources.GetString("ComboBoxSP不静音.Items"), resources.GetString("ComboBoxSP不静音.Items1"), resources.GetString("ComboBoxSP不静音.Items2"), resources.GetString("ComboBoxSP不静音.Items3")})
        Me.ComboBoxSP不静音.Name = "ComboBoxSP不静音"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'ComboBoxPTTID
        '
        resources.ApplyResources(Me.ComboBoxPTTID, "ComboBoxPTTID")
        Me.ComboBoxPTTID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTTID.Items.AddRange(New Object() {resources.GetString("ComboBoxPTTID.Items"), resources.GetString("ComboBoxPTTID.Items1"), resources.GetString("ComboBoxPTTID.Items2"), resources.GetString("ComboBoxPTTID.Items3")})
        Me.ComboBoxPTTID.Name = "ComboBoxPTTID"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'ComboBox两音系统参数
        '
        resources.ApplyResources(Me.ComboBox两音系统参数, "ComboBox两音系统参数")
        Me.ComboBox两音系统参数.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox两音系统参数.Items.AddRange(New Object() {resources.GetString("ComboBox两音系统参数.Items"), resources.GetString("ComboBox两音系统参数.Items1"), resources.GetString("ComboBox两音系统参数.Items2"), resources.GetString("ComboBox两音系统参数.Items3"), resources.GetString("ComboBox两音系统参数.Items4"), resources.GetString("ComboBox两音系统参数.Items5"), resources.GetString("ComboBox两音系统参数.Items6"), resources.GetString("ComboBox两音系统参数.Items7"), resources.GetString("ComboBox两音系统参数.Items8")})
        Me.ComboBox两音系统参数.Name = "ComboBox两音系统参数"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'ComboBox五音系统参数
        '
        resources.ApplyResources(Me.ComboBox五音系统参数, "ComboBox五音系统参数")
        Me.ComboBox五音系统参数.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox五音系统参数.Items.AddRange(New Object() {"1"})
        Me.ComboBox五音系统参数.Name = "ComboBox五音系统参数"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'ComboBox呼叫
        '
        resources.ApplyResources(Me.ComboBox呼叫, "ComboBox呼叫")
        Me.ComboBox呼叫.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox呼叫.Items.AddRange(New Object() {"OFF"})
        Me.ComboBox呼叫.Name = "ComboBox呼叫"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'TextBoxID代码
        '
        resources.ApplyResources(Me.TextBoxID代码, "TextBoxID代码")
        Me.TextBoxID代码.Name = "TextBoxID代码"
        '
        'CheckBox扫描添加
        '
        resources.ApplyResources(Me.CheckBox扫描添加, "CheckBox扫描添加")
        Me.CheckBox扫描添加.Name = "CheckBox扫描添加"
        '
        'CheckBox耳语
        '
        resources.ApplyResources(Me.CheckBox耳语, "CheckBox耳语")
        Me.CheckBox耳语.Name = "CheckBox耳语"
        '
        'CheckBox尾音消除
        '
        resources.ApplyResources(Me.CheckBox尾音消除, "CheckBox尾音消除")
        Me.CheckBox尾音消除.Name = "CheckBox尾音消除"
        '
        'CheckBoxPTTID静音
        '
        resources.ApplyResources(Me.CheckBoxPTTID静音, "CheckBoxPTTID静音")
        Me.CheckBoxPTTID静音.Name = "CheckBoxPTTID静音"
        '
        'CheckBox发射禁止
        '
        resources.ApplyResources(Me.CheckBox发射禁止, "CheckBox发射禁止")
        Me.CheckBox发射禁止.Name = "CheckBox发射禁止"
        '
        'CheckBoxPTTID暂停
        '
        resources.ApplyResources(Me.CheckBoxPTTID暂停, "CheckBoxPTTID暂停")
        Me.CheckBoxPTTID暂停.Name = "CheckBoxPTTID暂停"
        '
        'CheckBox脱网
        '
        resources.ApplyResources(Me.CheckBox脱网, "CheckBox脱网")
        Me.CheckBox脱网.Name = "CheckBox脱网"
        '
        'CheckBox倒频
        '
        resources.ApplyResources(Me.CheckBox倒频, "CheckBox倒频")
        Me.CheckBox倒频.Name = "CheckBox倒频"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        '
        'ChannelEditForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ComboBox编辑信道号)
        Me.Controls.Add(Me.Label9)
        Me.Name = "ChannelEditForm"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
