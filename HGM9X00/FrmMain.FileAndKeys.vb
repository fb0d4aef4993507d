' Handles the main window's file opening, tree navigation, closing and keyboard shortcuts. Opening
' reads an .hgm XML file and takes the controller name from its ConName element. It records that
' name in Define.InitValue(0), builds the model with LoadModel, and then has Define.CurrentContr
' parse the file. Tree selections go to that controller, or to HGMTreeViewEvents when no
' controller exists. The key handlers act on shared state: Delete removes the selected PLC nodes,
' and a Ctrl+J, Ctrl+Z sequence collected in Define.KeyName toggles the calibration page.
Imports System.Threading
Imports System.IO
Imports System.Xml
Imports HPM6
Imports HPM6_PPU

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    Private Sub OpenFile(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click

        ' The dialog is disposed when the method leaves, including through each Exit Sub path
        ' below.
        Using dlg As New OpenFileDialog()
        Dim s_UTF8 As UShort = 0
        Dim s_ConfigFileVer As UShort = 0
        Dim s_ConfigFileType As String = ""
        Dim s1 As UShort = 0
        Dim s_Max_PassWordLength As UShort = 0
        Dim s_DwgReleaseDate As New Version("1.0")
        dlg.Filter = "config.hgm|*.hgm"
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            TreeView1.SelectedNode = TreeView1.Nodes(0).Nodes(0)
            Try
                Dim xd As New XmlDocument()
                ' With no resolver, loading does not fetch external DTDs or entities that the file
                ' refers to.
                xd.XmlResolver = Nothing
                xd.Load(dlg.FileName)

                ' If the file has no ConName element, node is Nothing and reading InnerText
                ' throws, which the Catch below reports as a file-type error.
                Dim node As System.Xml.XmlNode = xd.SelectSingleNode("//ConName")
                Dim ControlName As String = node.InnerText
                Select Case ControlName
                    Case "HPM6", "HPM6-PPU"
                        Define.InitValue(0) = ControlName
                        LoadModel()
                    Case Else '文件类型错误
                        MsgBox(Common.Info(ParaSet.info_Text.文件类型错误), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
                        Exit Sub
                End Select
                Me.Text = ControlName + "  V" & Application.ProductVersion
                ' LoadModel has already built the new model (its controller resets the shared
                ' configuration), so a failed load leaves it as New makes it, with no file shown
                ' for Save to write over.
                If Not Define.CurrentContr.LoadFile(dlg.FileName) Then
                    NewConfig(ControlName)
                    MsgBox(Common.Info(ParaSet.info_Text.文件类型错误), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
                    Exit Sub
                End If
                ToolStripTextBox4.Text = dlg.FileName
                ToolStripTextBox4.Visible = True
                ' InitValue(1) holds the interface language, and 1 selects the English label.
                ToolStripLabel4.Text = IIf(Define.InitValue(1) = 1, "Config File:", "配置文件：")
                ToolStripLabel4.Visible = True
            Catch ex As Exception
                ' Malformed XML or an unreadable file also lands here, possibly after LoadModel
                ' has already switched the model.
                MsgBox(Common.Info(ParaSet.info_Text.文件类型错误), MsgBoxStyle.Exclamation, Common.Info(ParaSet.info_Text.提示))
            End Try
        End If
        End Using

    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' The HGM9xxx models have no controller object; their pages open from FrmMain.
        If Define.CurrentContr Is Nothing Then
            HGMTreeViewEvents(e)
        Else
            Define.CurrentContr.TreeViewEvents(e)
        End If
    End Sub

    Public Sub FrmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not NorleNix.Common.closeFrmMain Then
            Common.SaveConfig()
            Dim res As MsgBoxResult = MsgBox(Common.Info(ParaSet.info_Text.退出), MsgBoxStyle.Information + MsgBoxStyle.OkCancel, Common.Info(ParaSet.info_Text.提示))
            ' 1 and 2 are the OK and Cancel results. End stops the process at once, without
            ' running any further closing code.
            If res = 1 Then
                e.Cancel = False
                End
            ElseIf res = 2 Then
                e.Cancel = True
            End If
        Else
            ' When closeFrmMain is set, the application ends without saving the configuration or
            ' asking the user.
            e.Cancel = False
            End

        End If

    End Sub

    Private Sub FrmMain_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Not TypeOf NorleNix.Common.fr Is Frm_PLC Then
            Exit Sub
        End If
        ' If both a condition and an output are selected, both are deleted. Clearing the
        ' references stops a repeated key press from acting on a node that is already removed.
        If e.KeyValue = Keys.Delete Or e.KeyValue = Keys.Back Then
            If HPM6.PLC_Condition_Node.CurrentNode IsNot Nothing Then
                HPM6.PLC_Condition_Node.CurrentNode.DeleteMyself()
                HPM6.PLC_Condition_Node.CurrentNode = Nothing
            End If
            If PLC_OUT_Node.CurrentOUT IsNot Nothing Then
                PLC_OUT_Node.CurrentOUT.DeleteMyself()
                PLC_OUT_Node.CurrentOUT = Nothing
            End If
        End If
    End Sub

    Private Sub FrmMain_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Ctrl+J arrives as character 10 and Ctrl+Z as 26. Any other character empties KeyName, so
        ' only J then Z in a row reaches "JZ". For example, J, J, Z gives "JJZ", which matches
        ' nothing until another key resets it.
        If e.KeyChar = ChrW(10) Then
            Define.KeyName += "J"
        ElseIf e.KeyChar = ChrW(26) Then
            Define.KeyName += "Z"
        Else
            Define.KeyName = ""
        End If
        If Define.KeyName = "JZ" Then
            ' A DataAdjust child under Nodes(2) means the calibration page is showing, so this
            ' press hides it. Otherwise it is added.
            If TreeView1.Nodes(2).Nodes.ContainsKey("DataAdjust") Then
                TreeView1.Nodes(2).Nodes.RemoveByKey("DataAdjust")
                ' When Nodes(2) still has more than one child, its second child is removed as
                ' well.
                If TreeView1.Nodes(2).Nodes.Count > 1 Then
                    TreeView1.Nodes(2).Nodes(1).Remove()
                End If
                TreeView1.SelectedNode = TreeView1.Nodes(1)
                比较ToolStripMenuItem.Visible = False
            Else
                ' 0 adds a Simplified Chinese label, 2 adds a Traditional Chinese one, and any
                ' other value adds English.
                If Define.InitValue(1) = 0 Then
                    TreeView1.Nodes(2).Nodes.Add("DataAdjust", "数据校准")
                ElseIf Define.InitValue(1) = 2 Then
                    TreeView1.Nodes(2).Nodes.Add("DataAdjust", "數據校準")
                Else
                    TreeView1.Nodes(2).Nodes.Add("DataAdjust", "Data Calibrate")
                End If

                TreeView1.SelectedNode = TreeView1.Nodes(2).Nodes("DataAdjust")
                比较ToolStripMenuItem.Visible = True

            End If

            ' Reset so the next toggle needs a fresh J, Z sequence.
            Define.KeyName = ""

        End If

    End Sub


End Class
