' Stages calibration writes: each button handler checks that ComCmd.WriteJZData is zero, fills the
' shared JZDataBuf with one or more values, and then, for the case chosen, sets WriteJZData to a
' target address, mostly Addr_Config_Adjust plus a fixed offset. A nonzero WriteJZData is treated
' as a request still pending, so a click made while one is outstanding does nothing, and the
' buffer is always filled before the address is set. Radio buttons choose which offset a reset
' button targets and how two numeric boxes format their values. Dropping a .hgm file onto either
' of two group boxes loads its fields, in order, into the controls held by list or list1.
Imports System.IO
Imports NorleNix.Common
Imports NorleNix.SharedFun

Partial Public Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Six error-entry boxes, each sent by its own button handler below; box numbers do not follow
    ''' offset order (19 goes to offset 28, 24 goes to offset 26).
    ''' </summary>
    Friend WithEvents NumericUpDown19 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown20 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown21 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown22 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown23 As UserControl.MyNumericUpDown
    Friend WithEvents NumericUpDown24 As UserControl.MyNumericUpDown

    ''' <summary>
    ''' Target controls for open, filled in file order so the first field read goes to element 0;
    ''' list receives drops on GroupBox4 and list1 receives drops on GroupBox1.
    ''' </summary>
    Dim list() As NumericUpDown    '创建控件列表   
    Dim list1() As NumericUpDown
    ''' <summary>
    ''' Same six calibration groups as ReadXishu but with 32-bit elements; the arrays have no size
    ''' until they are ReDim'd.
    ''' </summary>
    Structure ReadValue
        Dim MainVolt() As UInt32   '市电电压校准系数
        Dim GenVolt() As UInt32    '发电电压校准系数
        Dim MainYin() As UInt32    '市电音频校准系数
        Dim GenYin() As UInt32     '发电音频校准系数
        Dim Current() As UInt32    '电流校准系数
        Dim DCvoltage() As UInt32  '电池电压校准
    End Structure

    Dim RValue As ReadValue
    Dim RXishu As ReadXishu

    ''' <summary>
    ''' Same six groups as ReadValue, with 16-bit elements.
    ''' </summary>
    Structure ReadXishu
        Dim MainVolt() As UInt16   '市电电压校准系数
        Dim GenVolt() As UInt16    '发电电压校准系数
        Dim MainYin() As UInt16    '市电音频校准系数
        Dim GenYin() As UInt16     '发电音频校准系数
        Dim Current() As UInt16    '电流校准系数
        Dim DCvoltage() As UInt16  '电池电压校准
    End Structure

    ''' <summary>
    ''' Sends NumericUpDown23 to offset 23: the value is converted to a whole number, refused with a
    ''' message outside -1000 to 1000 inclusive (1000 passes, 1001 is refused), passed through
    ''' Cuint16, and only then flagged for writing. The five handlers that follow repeat this with
    ''' other boxes and offsets.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        ' A nonzero WriteJZData means an earlier write has not been cleared; leaving here keeps
        ' JZDataBuf from being replaced under it.
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ' ReDim without Preserve discards the previous buffer, so exactly one entry is staged.
        ReDim JZDataBuf(0)
        JZDataBuf(0) = Convert.ToInt64(NumericUpDown23.Value)

        If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If

        JZDataBuf(0) = Cuint16(JZDataBuf(0))
        ' Setting the address is what marks the request pending; a refused value returns before
        ' this line, so nothing is flagged for it.
        ComCmd.WriteJZData = 23 + Addr_Config_Adjust
    End Sub

    ''' <summary>
    ''' NumericUpDown22 goes to offset 24 with the same range check.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = Convert.ToInt64(NumericUpDown22.Value)

        If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If

        JZDataBuf(0) = Cuint16(JZDataBuf(0))
        ComCmd.WriteJZData = 24 + Addr_Config_Adjust
    End Sub

    ''' <summary>
    ''' NumericUpDown21 goes to offset 25 with the same range check.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = Convert.ToInt64(NumericUpDown21.Value)

        If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If

        JZDataBuf(0) = Cuint16(JZDataBuf(0))
        ComCmd.WriteJZData = 25 + Addr_Config_Adjust
    End Sub

    ''' <summary>
    ''' NumericUpDown24 goes to offset 26 with the same range check.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = Convert.ToInt64(NumericUpDown24.Value)

        If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If

        JZDataBuf(0) = Cuint16(JZDataBuf(0))
        ComCmd.WriteJZData = 26 + Addr_Config_Adjust
    End Sub


    ''' <summary>
    ''' NumericUpDown20 goes to offset 27 with the same range check.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = Convert.ToInt64(NumericUpDown20.Value)

        If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If

        JZDataBuf(0) = Cuint16(JZDataBuf(0))
        ComCmd.WriteJZData = 27 + Addr_Config_Adjust
    End Sub

    ''' <summary>
    ''' NumericUpDown19 goes to offset 28 with the same range check.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = Convert.ToInt64(NumericUpDown19.Value)

        If JZDataBuf(0) < -1000 Or JZDataBuf(0) > 1000 Then
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If

        JZDataBuf(0) = Cuint16(JZDataBuf(0))
        ComCmd.WriteJZData = 28 + Addr_Config_Adjust
    End Sub

    ''' <summary>
    ''' Stages the fixed value 21930 at absolute address 6080, not relative to Addr_Config_Adjust;
    ''' Button48 does the same at 6081. No range check applies here.
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        Try
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 21930
            ComCmd.WriteJZData = 6080
        Catch ex As Exception
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        Try
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 21930
            ComCmd.WriteJZData = 6081
        Catch ex As Exception
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.误差太大_不能写入), MsgBoxStyle.Information, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Stages six entries of 10000 at base offset 23, so entries 0 through 5 line up with offsets
    ''' 23 to 28 that the six single-value buttons above write one at a time.
    ''' </summary>
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(5)
        JZDataBuf(0) = 10000
        JZDataBuf(1) = 10000
        JZDataBuf(2) = 10000
        JZDataBuf(3) = 10000
        JZDataBuf(4) = 10000
        JZDataBuf(5) = 10000
        ComCmd.WriteJZData = 23 + Addr_Config_Adjust
    End Sub

    ''' <summary>
    ''' Stages 10000 at offset 16.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = 10000
        ComCmd.WriteJZData = 16 + Addr_Config_Adjust
    End Sub

    ''' <summary>
    ''' Resets the item picked by RadioButton3, 4 or 5: RadioButton3 writes 0 at offset 29,
    ''' RadioButton4 writes the preset 10000 at 33, RadioButton5 writes 10000 at 31. If none is
    ''' checked the buffer is filled but WriteJZData stays zero, so nothing is flagged.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = 10000
        If RadioButton3.Checked = True Then
            JZDataBuf(0) = 0
            ComCmd.WriteJZData = 29 + Addr_Config_Adjust
        ElseIf RadioButton4.Checked = True Then
            ComCmd.WriteJZData = 33 + Addr_Config_Adjust
        ElseIf RadioButton5.Checked = True Then
            ComCmd.WriteJZData = 31 + Addr_Config_Adjust
        End If
    End Sub
    ''' <summary>
    ''' Counterpart of Button49 using RadioButton1, 6 and 2 and the next offsets up: 0 at 30, 10000
    ''' at 34, or 10000 at 32; with none checked nothing is flagged.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)
        JZDataBuf(0) = 10000
        If RadioButton1.Checked = True Then
            JZDataBuf(0) = 0
            ComCmd.WriteJZData = 30 + Addr_Config_Adjust
        ElseIf RadioButton6.Checked = True Then
            ComCmd.WriteJZData = 34 + Addr_Config_Adjust
        ElseIf RadioButton2.Checked = True Then
            ComCmd.WriteJZData = 32 + Addr_Config_Adjust
        End If
    End Sub

    ''' <summary>
    ''' This and the next three handlers share one pattern with k from 0 to 3: the first radio
    ''' button writes 10000 at 39+k, the second 10000 at 47+k, the third 0 at 43+k. Here k is 0, so
    ''' engine temperature targets 39, oil temperature 47 and oil pressure 43. Exceptions are caught
    ''' and dropped without a message.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        Try
            ReDim JZDataBuf(0)

            If RadioButton9.Checked = True Then '' 发动机温度
                JZDataBuf(0) = 10000
                ComCmd.WriteJZData = 39 + Addr_Config_Adjust
            ElseIf RadioButton15.Checked = True Then ''机油温度
                JZDataBuf(0) = 10000
                ComCmd.WriteJZData = 47 + Addr_Config_Adjust
            ElseIf RadioButton8.Checked = True Then ''机油压力
                JZDataBuf(0) = 0
                ComCmd.WriteJZData = 43 + Addr_Config_Adjust
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Pattern with k = 1: RadioButton10 writes 10000 at 40, RadioButton16 writes 10000 at 48,
    ''' RadioButton7 writes 0 at 44.
    ''' </summary>
    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)

        If RadioButton10.Checked = True Then
            JZDataBuf(0) = 10000
            ComCmd.WriteJZData = 40 + Addr_Config_Adjust
        ElseIf RadioButton16.Checked = True Then
            JZDataBuf(0) = 10000
            ComCmd.WriteJZData = 48 + Addr_Config_Adjust
        ElseIf RadioButton7.Checked = True Then
            JZDataBuf(0) = 0
            ComCmd.WriteJZData = 44 + Addr_Config_Adjust
        End If
    End Sub

    ''' <summary>
    ''' Pattern with k = 2: fuel level writes 10000 at 41, coolant level 10000 at 49, RadioButton11
    ''' writes 0 at 45.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)

        If RadioButton12.Checked = True Then '' 燃油液位
            JZDataBuf(0) = 10000
            ComCmd.WriteJZData = 41 + Addr_Config_Adjust
        ElseIf RadioButton17.Checked = True Then '' 冷却液位
            JZDataBuf(0) = 10000
            ComCmd.WriteJZData = 49 + Addr_Config_Adjust
        ElseIf RadioButton11.Checked = True Then '' 未燃油液位
            JZDataBuf(0) = 0
            ComCmd.WriteJZData = 45 + Addr_Config_Adjust
        End If
    End Sub

    ''' <summary>
    ''' Pattern with k = 3: exhaust temperature writes 10000 at 42, ambient temperature 10000 at 50,
    ''' RadioButton13 writes 0 at 46.
    ''' </summary>
    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If

        ReDim JZDataBuf(0)

        If RadioButton14.Checked = True Then '''排气温度
            JZDataBuf(0) = 10000
            ComCmd.WriteJZData = 42 + Addr_Config_Adjust
        ElseIf RadioButton18.Checked = True Then  '' 环境温度
            JZDataBuf(0) = 10000
            ComCmd.WriteJZData = 50 + Addr_Config_Adjust
        ElseIf RadioButton13.Checked = True Then

            JZDataBuf(0) = 0
            ComCmd.WriteJZData = 46 + Addr_Config_Adjust
        End If

    End Sub

    ''' <summary>
    ''' Matches this box's precision to the item chosen for Button49: one decimal in steps of 0.1
    ''' for RadioButton3, three decimals in steps of 0.001 for RadioButton4 or 5. It is re-evaluated
    ''' on each value change, following the radio choice at that moment.
    ''' </summary>
    Private Sub NumericUpDown26_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown26.ValueChanged
        If RadioButton3.Checked = True Then
            NumericUpDown26.DecimalPlaces = 1
            NumericUpDown26.Increment = 0.1D
        ElseIf RadioButton4.Checked = True Then
            NumericUpDown26.DecimalPlaces = 3
            NumericUpDown26.Increment = 0.001D
        ElseIf RadioButton5.Checked = True Then
            NumericUpDown26.DecimalPlaces = 3
            NumericUpDown26.Increment = 0.001D
        End If
    End Sub

    ''' <summary>
    ''' Same precision rule for the Button50 group: one decimal for RadioButton1, three decimals for
    ''' RadioButton6 or 2.
    ''' </summary>
    Private Sub NumericUpDown30_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown30.ValueChanged
        If RadioButton1.Checked = True Then
            NumericUpDown30.DecimalPlaces = 1
            NumericUpDown30.Increment = 0.1D
        ElseIf RadioButton6.Checked = True Then
            NumericUpDown30.DecimalPlaces = 3
            NumericUpDown30.Increment = 0.001D
        ElseIf RadioButton2.Checked = True Then
            NumericUpDown30.DecimalPlaces = 3
            NumericUpDown30.Increment = 0.001D
        End If
    End Sub

    ''' <summary>
    ''' Shows a copy effect only when the dragged data holds files; any other data gets no drop
    ''' effect.
    ''' </summary>
    Private Sub FrmMain_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs)
        Try
            If e.Data.GetDataPresent(DataFormats.FileDrop) Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.None
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Only the first dropped path is used and the rest are ignored; the extension must equal .hgm
    ''' and the user must confirm before fields load into list. Data that is not a file drop leaves
    ''' filePaths as Nothing, so indexing it throws and the message is shown.
    ''' </summary>
    Private Sub GroupBox4_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GroupBox4.DragDrop
        Dim filepath, filename As String
        Try
            Dim filePaths() As String
            filePaths = e.Data.GetData(DataFormats.FileDrop)
            filepath = filePaths(0)
            filename = System.IO.Path.GetExtension(filepath)
            If System.IO.Path.GetExtension(filepath) = ".hgm" Then
                If MsgBox("是否打开配置文件：" + filepath, MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    open(filepath, list)
                End If
            Else
                MsgBox("文件格式错误，请选择后缀名为hgm的配置文件", MsgBoxStyle.OkCancel)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Same as the GroupBox4 drop, but loads into list1.
    ''' </summary>
    Private Sub GroupBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles GroupBox1.DragDrop
        Dim filepath, filename As String
        Try
            Dim filePaths() As String
            filePaths = e.Data.GetData(DataFormats.FileDrop)
            filepath = filePaths(0)

            filename = System.IO.Path.GetExtension(filepath)
            If System.IO.Path.GetExtension(filepath) = ".hgm" Then
                If MsgBox("是否打开配置文件：" + filepath, MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then
                    open(filepath, list1)
                End If
            Else
                MsgBox("文件格式错误，请选择后缀名为hgm的配置文件", MsgBoxStyle.OkCancel)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the file field by field with the VB Input statement and assigns each field, converted
    ''' from text, to the next control in content, starting at index 0. For example, a file holding
    ''' 5,7,9 sets content(0) to 5, content(1) to 7 and content(2) to 9. A field that does not
    ''' convert, or more fields than content has elements, raises an error; fields already assigned
    ''' stay applied, the message is shown and the file is closed.
    ''' </summary>
    Sub open(ByVal FileName As String, ByVal content() As NumericUpDown)
        Dim FileNumber As Integer, InputData As String
        Dim i As UInt16 = 0
        ' FreeFile gives an unused file number, which is closed on both the normal and the error
        ' path.
        FileNumber = FreeFile()
        Try
            ''打开txt   
            FileOpen(FileNumber, FileName, OpenMode.Input)
            InputData = ""
            Do While Not EOF(FileNumber)
                Input(FileNumber, InputData)
                content(i).Value = InputData
                i = i + 1
            Loop
            FileClose(FileNumber)
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Exclamation)
            FileClose(FileNumber)
        End Try
    End Sub
    ''' <summary>
    ''' Sets ReadContrName only after the pending-write check passes, then stages 6700 at offset 52.
    ''' </summary>
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        If ComCmd.WriteJZData > 0 Then
            Exit Sub
        End If
        ReadContrName = True
        Try
            ReDim JZDataBuf(0)
            JZDataBuf(0) = 6700
            ComCmd.WriteJZData = 52 + Addr_Config_Adjust
        Catch ex As Exception

        End Try
    End Sub

End Class
