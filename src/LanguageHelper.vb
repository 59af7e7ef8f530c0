' Switches the thread to a named language and reloads a form's localized resources into it.
' SetLanguage sets the cultures, applies the form's own entries, then starts a recursive walk over
' its controls. Overloads of ApplyResource, chosen by the static type after each CType, reach what
' Controls does not hold: tool strip items and their drop-downs, grid columns, combo box items and
' tab pages. Every lookup uses a Name as the resource key prefix, so names must match the form's
' resource file.
Imports System.ComponentModel
Imports System.Resources
Imports System.Globalization
Imports System.Threading

Public Class LanguageHelper
    ''' <summary>
    ''' 对指定窗体应用指定语言
    ''' </summary>
    ''' <param name="languageName">语言名称，如:zh-CN</param>
    ''' <param name="frm">要应用的窗体</param>
    Public Shared Function SetLanguage(ByVal languageName As String, _
                                       ByVal frm As Form) As Boolean
        Try
            '将当前线程文化方式改成语言文件指定类型
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)
            '应用语言文件
            Dim res As New ComponentModel.ComponentResourceManager(frm.GetType)
            ' "$this" is the key prefix for the form's own properties, such as its caption and
            ' size.
            res.ApplyResources(frm, "$this")
            ApplyResource(frm, res)
            Return True
        Catch ex As Exception
            ' Any failure comes back only as False; a walk that fails partway leaves earlier
            ' controls already changed.
            Return False
        End Try
    End Function
    Private Shared Sub ApplyResource(ByVal control As Control, ByVal res As ComponentModel.ComponentResourceManager)
        For Each c As Control In control.Controls
            res.ApplyResources(c, c.Name)
            If TypeOf c Is TabControl Then
                ApplyResource(CType(c, TabControl), res) '递归查找TabControl
            End If
            If TypeOf c Is DataGridView Then
                ApplyResource(CType(c, DataGridView), res)  '递归查找DataGridView
            End If
            ' A ToolStrip and the types derived from it match here; their items are not in
            ' Controls, so they need their own walk.
            If TypeOf c Is ToolStrip Then
                ApplyResource(CType(c, ToolStrip), res) '递归查找ToolStrip
            End If
            If TypeOf c Is ComboBox Then
                ApplyResource(CType(c, ComboBox), res) '递归查找ComboBox
            End If
            ' This runs for every child, including a TabControl handled above, so its pages are
            ' visited a second time through Controls.
            ApplyResource(c, res)       '递归查找子窗体
        Next
    End Sub

    Private Shared Sub ApplyResource(ByVal toolstrip As ToolStrip, ByVal resources As ComponentModel.ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResource(item, resources)
            Next
        End If
    End Sub
    Private Shared Sub ApplyResource(ByVal item As ToolStripItem, ByVal resources As ComponentModel.ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        ' IsSubclassOf matches menu items, drop-down buttons and split buttons, so nested menus
        ' are walked to any depth.
        If item.GetType.IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            Dim child As ToolStripDropDownItem = CType(item, ToolStripDropDownItem)
            If child.DropDownItems.Count > 0 Then
                For Each itm As ToolStripItem In child.DropDownItems
                    ApplyResource(itm, resources)
                Next
            End If
        End If
    End Sub
    Private Shared Sub ApplyResource(ByVal datagridview As DataGridView, ByVal resources As ComponentModel.ComponentResourceManager)
        If datagridview.Columns.Count > 0 Then
            For Each col As DataGridViewColumn In datagridview.Columns
                ApplyResource(col, resources)
            Next
        End If
    End Sub
    Private Shared Sub ApplyResource(ByVal item As DataGridViewColumn, ByVal resources As ComponentModel.ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
    End Sub
    Private Shared Sub ApplyResource(ByVal combobox As ComboBox, ByVal resources As ComponentModel.ComponentResourceManager)
        ' A list that the code fills has no "Name.Items" key and keeps its items.
        If combobox.Items.Count > 0 AndAlso resources.GetString(combobox.Name & ".Items") IsNot Nothing Then
            ' Item 0 uses the bare "Name.Items" key and later items add their index: for a combo
            ' box named cbo with three items the keys are cbo.Items, cbo.Items1 and cbo.Items2.
            For i As Integer = 0 To combobox.Items.Count - 1
                If i <> 0 Then
                    combobox.Items(i) = resources.GetString(combobox.Name & ".Items" & i)
                Else
                    combobox.Items(i) = resources.GetString(combobox.Name & ".Items")
                End If

            Next
        End If
    End Sub
    Private Shared Sub ApplyResource(ByVal tabcontrol As TabControl, ByVal resources As ComponentModel.ComponentResourceManager)
        If tabcontrol.TabCount > 0 Then
            ' The TabControl's own entries are applied only when it has at least one page.
            resources.ApplyResources(tabcontrol, tabcontrol.Name)
            For Each tb As TabPage In tabcontrol.TabPages
                ApplyResource(tb, resources)
            Next
        End If
    End Sub
    Private Shared Sub ApplyResource(ByVal item As TabPage, ByVal resources As ComponentModel.ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
    End Sub
End Class
