' Switches the current thread's culture and reapplies a form's localized resources to the form and
' everything inside it. SetLanguage sets the culture, builds a ComponentResourceManager for the
' form's type and starts the walk. The ApplyResouce overloads then recurse through child controls,
' ToolStrip items and drop-down sub-items, applying resources by each component's Name.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports System.Threading
Imports System.Globalization

''' <summary>
''' 语言切换助手类
''' </summary>
''' <remarks></remarks>
Public Class LanguageHelper

    ''' <summary>
    ''' 设置语言
    ''' </summary>
    ''' <param name="languageName">语言的名称 中文ZH-CN，英文 en-US</param>
    ''' <param name="frm">窗体</param>
    ''' <remarks></remarks>
    Public Shared Function SetLanguage(ByVal languageName As String, ByVal frm As Form) As Boolean
        Try
            ' 语言的名称 可为 中文 "zh-CN"，英文 "en-US"，为空字符串时，代表当前系统语言
            Thread.CurrentThread.CurrentUICulture = CultureInfo.GetCultureInfo(languageName)
            Thread.CurrentThread.CurrentCulture = CultureInfo.GetCultureInfo(languageName)

            ' Resources are looked up by the form's type, so each control is matched by Name
            ' against that form's entries, and the culture just set decides which localized values
            ' apply.
            Dim resources As ComponentResourceManager = New ComponentResourceManager(frm.[GetType]())

            resources.ApplyResources(frm, "$this")
            ApplyResouce(frm, resources)
            Return True
        Catch ex As Exception
            ' Unknown culture names and other errors end here as False; the thread cultures may
            ' already have changed if the failure came after they were set.
            Return False
        End Try
    End Function


    ''' <summary>
    ''' 应用资源文件到控件 窗体以外的其它控件可以这样调用 LanguageHelper.ApplyResouce(control,resource)
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared Sub ApplyResouce(ByVal control As Control, ByVal res As ComponentResourceManager)
        For Each c As Control In control.Controls
            res.ApplyResources(c, c.Name)
            ApplyResouce(c, res)
            '对工具栏上的控件特殊处理
            If c.GetType Is GetType(ToolStrip) Or c.GetType.IsSubclassOf(GetType(ToolStrip)) Then
                ' Controls holds the ToolStrip itself but not its items, so the cast selects the
                ' ToolStrip overload to walk Items; the general call above has already reached any
                ' nested controls.
                ApplyResouce(CType(c, ToolStrip), res)
            End If

        Next
    End Sub

    ''' <summary>
    ''' 工具栏控件
    ''' </summary>
    ''' <param name="toolstrip">工具栏控件 ，如果是菜单，请使用父类 System.Windows.Forms.ToolStrip 添加加载</param>
    ''' <param name="resources">资源文件</param>
    ''' <remarks></remarks>
    Private Shared Sub ApplyResouce(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each Item As ToolStripItem In toolstrip.Items
                ApplyResouce(Item, resources)
            Next
        End If
    End Sub

    ''' <summary>
    ''' 应用资源文件到工具栏项子项
    ''' </summary>
    ''' <param name="item"></param>
    ''' <param name="resources"></param>
    ''' <remarks></remarks>
    Private Shared Sub ApplyResouce(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        '递归查找
        If item.GetType.IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            ' Menu and drop-down items keep their children in DropDownItems, so the walk recurses
            ' there to reach nested menu levels.
            With CType(item, ToolStripDropDownItem)
                If .DropDownItems.Count > 0 Then
                    For Each subItem As ToolStripItem In .DropDownItems
                        ApplyResouce(subItem, resources)
                    Next
                End If
            End With
        End If
    End Sub
End Class
