' Produces a printable text listing of the HGM9580's current configuration and shows it in a print
' preview. PrintConfig formats selected settings into lines, choosing text by the language in
' InitValue(1), and writes them to a temporary file in the startup folder. It then gives a
' PrintDocument to a shared preview dialog. Rendering that document raises pd_BeginPrint to reopen
' the file and reset the page count, then pd_PrintPage once per two-column page, then pd_EndPrint
' to close the file. The shared font, reader and page counter link these handlers, which rely on
' PrintConfig having written the file and set the font first.
Imports System.IO
Imports System.Drawing.Printing
Partial Public Class HGM9580
    ''' <summary>
    ''' Body font, set in PrintConfig before the preview opens. pd_PrintPage uses it both for
    ''' drawing and to measure line height.
    ''' </summary>
    Private Shared printFont As Font
    ''' <summary>
    ''' Reader over the temporary listing file. pd_BeginPrint opens it for each render pass, and
    ''' pd_PrintPage reads it forward, so every page continues where the previous one stopped.
    ''' </summary>
    Private Shared streamToPrint As StreamReader
    ''' <summary>
    ''' One-based number of the page being drawn. pd_BeginPrint resets it to 0, and pd_PrintPage
    ''' increments it before drawing, so the first page prints as page 1.
    ''' </summary>
    Private Shared PageNum As Integer
    ''' <summary>
    ''' Created once for the type and reused by every PrintConfig call; each call replaces its
    ''' Document.
    ''' </summary>
    Private Shared PrintPreviewDialog1 As New PrintPreviewDialog
    ''' <summary>
    ''' Works in two stages, each in its own Try. If writing the file fails, the file is closed, the
    ''' print-error message is shown and the Sub returns without previewing. If previewing fails,
    ''' the reader is closed and the same message is shown.
    ''' </summary>
    Public Shared Sub PrintConfig()
        Dim strFilePath As String = ""
        Dim Filecount As Integer
        ' Holds up to 501 lines, indexes 0 to 500. Slots that are never assigned stay Nothing and
        ' are skipped when the file is written.
        Dim strArr(500) As String
        Dim StartIndex As Integer = 0
        Dim ParaName As String = ""
        Try
            ' FreeFile returns an unused file number. Filecount stays 0 until this succeeds, and
            ' the Catch relies on that to decide whether there is a file to close.
            Filecount = FreeFile()
            ' Output mode creates or overwrites the file, so each call starts from an empty
            ' listing. pd_BeginPrint reads this same path later.
            FileOpen(Filecount, Application.StartupPath & "\PrintConfigHGM7XXXTemp.hgm", OpenMode.Output)    ' Write output.

            ReadWriteFlag = False
            fr.Enabled = False
            fr.Enabled = True

            ' Index of the last filled slot. Each line after the first header is written after a
            ' pre-increment, so sections follow one another in order.
            Dim indexArr As Integer = 0

            ' InitValue(1) chooses the language for every header and every looked-up text. Any
            ' value other than the two Chinese languages gets English.
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------电池电压------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------電池電壓------------"
            Else
                strArr(indexArr) = "------------Battery Voltage------------"
            End If
            indexArr += 1
            ' The label's "(V)" unit is swapped for "(0.1V)" because the register value prints
            ' unscaled; a stored 240 reads as "...(0.1V)=240", meaning 24.0 V.
            strArr(indexArr) = Replace(GetName(ConfigAddr.电池额定电压), "(V)", "") & "(0.1V)=" & IndataConfig(ConfigAddr.电池额定电压)
            indexArr += 1
            ' Enable flags go through EnableLanguage, so 1 prints as enabled and anything else as
            ' disabled. Thresholds, return values and delays print raw.
            strArr(indexArr) = GetName(ConfigAddr.电池过电压预告警) & "=" & EnableLanguage(IndataConfig(ConfigAddr.电池过电压预告警))
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电池过电压电压) & "=" & IndataConfig(ConfigAddr.电池过电压电压)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电池过电压预告警恢复) & "=" & IndataConfig(ConfigAddr.电池过电压预告警恢复)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电池过电压预告警延时) & "=" & IndataConfig(ConfigAddr.电池过电压预告警延时)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电池欠电压预告警) & "=" & EnableLanguage(IndataConfig(ConfigAddr.电池欠电压预告警))
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电池欠电压电压) & "=" & IndataConfig(ConfigAddr.电池欠电压电压)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电池欠电压预告警恢复) & "=" & IndataConfig(ConfigAddr.电池欠电压预告警恢复)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电池欠电压预告警延时) & "=" & IndataConfig(ConfigAddr.电池欠电压预告警延时)
            indexArr += 1
            ' An empty string, not Nothing, so it survives the final write loop as a blank
            ' separator line.
            strArr(indexArr) = ""
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------母排设置------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------母排設置------------"
            Else
                strArr(indexArr) = "------------Bus------------"
            End If
            ' Walks every address from the bus section's first address up to 115, but prints only
            ' offsets 0, 6, 7 and 8 from that start. Other offsets hit Continue For, which skips
            ' the increment below, so no empty slot is left behind.
            For StartIndex = ConfigAddr.交流市电相数 To 115 'Parameter
                Select Case StartIndex - ConfigAddr.交流市电相数
                    Case 6
                        ' Offset 6 is an enable flag and is printed through EnableLanguage.
                        ParaName = GetName(StartIndex) & " =" & EnableLanguage(IndataConfig(StartIndex))
                        Exit Select
                    Case 0
                        If InitValue(1) = Language.简体中文 Then
                            ' Offset 0 is turned into text by indexing ParaSet.MainsType_* with
                            ' its raw value.
                            ParaName = GetName(StartIndex) & " =" & ParaSet.MainsType_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & " =" & ParaSet.MainsType_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & " =" & ParaSet.MainsType_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    Case 7, 8
                        If InitValue(1) = Language.简体中文 Then
                            ' Offsets 7 and 8 reuse labels worded for the generator, so the
                            ' Chinese listings replace the generator word with the bus word. The
                            ' English label is printed unchanged.
                            ParaName = Replace(GetName(StartIndex), "发电", "母排") & " =" & IndataConfig(StartIndex)
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = Replace(GetName(StartIndex), "發電", "母排") & " =" & IndataConfig(StartIndex)
                        Else
                            ParaName = GetName(StartIndex) & "=" & IndataConfig(StartIndex)
                        End If
                        Exit Select
                    Case Else
                        Continue For
                End Select
                indexArr += 1
                strArr(indexArr) = ParaName
            Next
            indexArr += 1
            strArr(indexArr) = ""
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------开关设置------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------開關設置------------"
            Else
                strArr(indexArr) = "------------Switch------------"
            End If
            indexArr += 1
            ' The "(s)" unit becomes "(0.1s)" because pulse times print raw; a stored 5 means 0.5
            ' s.
            strArr(indexArr) = Replace(GetName(ConfigAddr.断路器合闸脉冲时间), "(s)", "(0.1s)") & "=" & IndataConfig(ConfigAddr.断路器合闸脉冲时间)
            indexArr += 1
            strArr(indexArr) = Replace(GetName(ConfigAddr.断路器分闸脉冲时间), "(s)", "(0.1s)") & "=" & IndataConfig(ConfigAddr.断路器分闸脉冲时间)
            indexArr += 1
            strArr(indexArr) = ""
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------开关量输入口设置------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------開關量輸入口設置------------"
            Else
                strArr(indexArr) = "------------Digital Inputs------------"
            End If
            ' Digital inputs occupy blocks of 15 addresses each, and only the first four fields of
            ' each block are printed. The offsets 0, 15, …, 90 give seven blocks. For example,
            ' offset 31 = 2×15+1 is the second field, the InputAv lookup, of the third input.
            For StartIndex = ConfigAddr.输入口1功能 To 623 'Parameter
                Select Case StartIndex - ConfigAddr.输入口1功能
                    Case 0, 15, 30, 45, 60, 75, 90
                        If InitValue(1) = Language.简体中文 Then
                            ' Block offset 0 is the input function, looked up in the controller's
                            ' Input_* table by its stored code. A code beyond that table's 0 to 50
                            ' range throws and lands in the Catch.
                            ParaName = GetName(StartIndex) & "=" & ConfigControl.Input_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ConfigControl.Input_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & "=" & ConfigControl.Input_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    ' Offsets 1, 2 and 3 of each block are printed through ParaSet's InputAv,
                    ' InputRanage and Action tables, in that order.
                    Case 1, 16, 31, 46, 61, 76, 91
                        If InitValue(1) = Language.简体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.InputAv_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.InputAv_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & "=" & ParaSet.InputAv_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    Case 2, 17, 32, 47, 62, 77, 92
                        If InitValue(1) = Language.简体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.InputRanage_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.InputRanage_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & "=" & ParaSet.InputRanage_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    Case 3, 18, 33, 48, 63, 78, 93
                        If InitValue(1) = Language.简体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.Action_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.Action_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & "=" & ParaSet.Action_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    Case Else
                        Continue For
                End Select
                indexArr += 1
                strArr(indexArr) = ParaName
            Next
            indexArr += 1
            strArr(indexArr) = ""
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------继电器输出口设置------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------繼電器輸出口設置------------"
            Else
                strArr(indexArr) = "------------Relay Outputs------------"
            End If
            ' Relay outputs are printed in two runs. Offsets 0 to 15 give eight pairs, offsets 50
            ' to 85 give eighteen pairs, and offsets 16 to 49 are skipped. Each pair is an even
            ' offset followed by an odd one: offset 4 prints an OutputAv entry, and offset 5
            ' prints the output function.
            For StartIndex = ConfigAddr.输出口A功能 To 869 'Parameter
                Select Case StartIndex - ConfigAddr.输出口A功能
                    Case 0, 2, 4, 6, 8, 10, 12, 14

                        If InitValue(1) = Language.简体中文 Then
                            ' Even offsets in the first run are looked up in ParaSet.OutputAv_*.
                            ParaName = GetName(StartIndex) & "=" & ParaSet.OutputAv_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.OutputAv_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & "=" & ParaSet.OutputAv_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    Case 1, 3, 5, 7, 9, 11, 13, 15, 51, 53, 55, 57, 59, 61, 63, 65, 67, 69, 71, 73, 75, 77, 79, 81, 83, 85
                        If InitValue(1) = Language.简体中文 Then
                            ' Odd offsets in both runs hold an output function code, shown through
                            ' the controller's Output_* table of 240 entries.
                            ParaName = GetName(StartIndex) & "=" & ConfigControl.Output_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ConfigControl.Output_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & "=" & ConfigControl.Output_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    Case 50, 52, 54, 56, 58, 60, 62, 64, 66, 68, 70, 72, 74, 76, 78, 80, 82, 84
                        If InitValue(1) = Language.简体中文 Then
                            ' Even offsets in the second run use ParaSet.Av_* instead of
                            ' OutputAv_*.
                            ParaName = GetName(StartIndex) & "=" & ParaSet.Av_C(IndataConfig(StartIndex))
                        ElseIf InitValue(1) = Language.繁体中文 Then
                            ParaName = GetName(StartIndex) & "=" & ParaSet.Av_TW(IndataConfig(StartIndex))
                        Else
                            ParaName = GetName(StartIndex) & "=" & ParaSet.Av_E(IndataConfig(StartIndex))
                        End If

                        Exit Select
                    Case Else
                        Continue For
                End Select
                indexArr += 1
                strArr(indexArr) = ParaName
            Next
            indexArr += 1
            strArr(indexArr) = ""
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------模块配置------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------模塊配置------------"
            Else
                strArr(indexArr) = "------------Module Settings------------"
            End If
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                ' The power-module value is turned into text through ParaSet.ShangDianModule_*.
                ' The expansion-module count, CAN station and serial baud settings that follow
                ' print raw.
                strArr(indexArr) = GetName(ConfigAddr.电源模块) & "=" & ParaSet.ShangDianModule_C(IndataConfig(ConfigAddr.电源模块))
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = GetName(ConfigAddr.电源模块) & "=" & ParaSet.ShangDianModule_TW(IndataConfig(ConfigAddr.电源模块))
            Else
                strArr(indexArr) = GetName(ConfigAddr.电源模块) & "=" & ParaSet.ShangDianModule_E(IndataConfig(ConfigAddr.电源模块))
            End If

            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.扩展模块数量) & "=" & IndataConfig(ConfigAddr.扩展模块数量)
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                ' The stored language setting is shown through ParaSet.Language_*. It is a
                ' configured value and is separate from InitValue(1), which picks the listing's
                ' own language.
                strArr(indexArr) = GetName(ConfigAddr.语言设置) & "=" & ParaSet.Language_C(IndataConfig(ConfigAddr.语言设置))
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = GetName(ConfigAddr.语言设置) & "=" & ParaSet.Language_TW(IndataConfig(ConfigAddr.语言设置))
            Else
                strArr(indexArr) = GetName(ConfigAddr.语言设置) & "=" & ParaSet.Language_E(IndataConfig(ConfigAddr.语言设置))
            End If
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.CAN站号) & "=" & IndataConfig(ConfigAddr.CAN站号)

            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.串口波特率) & "=" & IndataConfig(ConfigAddr.串口波特率)
            indexArr += 1
            strArr(indexArr) = ""
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------同步设置------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------同步設置------------"
            Else
                strArr(indexArr) = "------------Sync------------"
            End If

            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.同步允许1) & "=" & IndataConfig(ConfigAddr.同步允许1)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.同步允许2) & "=" & IndataConfig(ConfigAddr.同步允许2)
            indexArr += 1
            ' Sync values print raw, with a unit hint appended to the label where the register
            ' holds tenths.
            strArr(indexArr) = GetName(ConfigAddr.同步频差) & "(0.1Hz)=" & IndataConfig(ConfigAddr.同步频差)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.同步相差) & "(0.1Hz)=" & IndataConfig(ConfigAddr.同步相差)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.最大滑差频率) & "=" & IndataConfig(ConfigAddr.最大滑差频率)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.合闸脉冲时间) & "(0.1s)=" & IndataConfig(ConfigAddr.合闸脉冲时间)
            ' Each branch includes its own increment, so exactly one line is added for this
            ' setting whichever branch runs.
            If InitValue(1) = Language.简体中文 Then
                indexArr += 1
                strArr(indexArr) = GetName(ConfigAddr.BTB失步输出) & "=" & ParaSet.Action_C(IndataConfig(ConfigAddr.BTB失步输出))
            ElseIf InitValue(1) = Language.繁体中文 Then
                indexArr += 1
                strArr(indexArr) = GetName(ConfigAddr.BTB失步输出) & "=" & ParaSet.Action_TW(IndataConfig(ConfigAddr.BTB失步输出))
            Else
                indexArr += 1
                strArr(indexArr) = GetName(ConfigAddr.BTB失步输出) & "=" & ParaSet.Action_E(IndataConfig(ConfigAddr.BTB失步输出))
            End If

            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.同步失败次数) & "=" & IndataConfig(ConfigAddr.同步失败次数)
            indexArr += 1
            ' The MSC baud table has no language variants, so the same lookup serves all three
            ' languages.
            strArr(indexArr) = GetName(ConfigAddr.MSC通讯波特率) & "=" & ParaSet.MSCBaudRate(IndataConfig(ConfigAddr.MSC通讯波特率))
            If InitValue(1) = Language.简体中文 Then
                indexArr += 1
                ' Only codes 0, 1 and 2 have text. Any other stored value assigns nothing, which
                ' leaves this slot Nothing, so the line is simply missing from the listing.
                Select Case IndataConfig(ConfigAddr.MSC通讯断开动作)
                    Case 0
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=无"
                    Case 1
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=警告"
                    Case 2
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=跳闸"
                End Select
            ElseIf InitValue(1) = Language.繁体中文 Then
                indexArr += 1
                Select Case IndataConfig(ConfigAddr.MSC通讯断开动作)
                    Case 0
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=無"
                    Case 1
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=警告"
                    Case 2
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=跳閘"
                End Select
            Else
                indexArr += 1
                Select Case IndataConfig(ConfigAddr.MSC通讯断开动作)
                    Case 0
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=None"
                    Case 1
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=Warn"
                    Case 2
                        strArr(indexArr) = GetName(ConfigAddr.MSC通讯断开动作) & "=Trip"
                End Select
            End If

            indexArr += 1
            strArr(indexArr) = ""
            indexArr += 1
            If InitValue(1) = Language.简体中文 Then
                strArr(indexArr) = "------------同步校准------------"
            ElseIf InitValue(1) = Language.繁体中文 Then
                strArr(indexArr) = "------------同步校準------------"
            Else
                strArr(indexArr) = "------------Sync Calibration------------"
            End If

            indexArr += 1
            ' Calibration values print raw; the four voltage limits get a percent sign appended.
            strArr(indexArr) = GetName(ConfigAddr.频率采集校准使能) & "=" & IndataConfig(ConfigAddr.频率采集校准使能)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.频率校准5HZ) & "(0.10Hz)=" & IndataConfig(ConfigAddr.频率校准5HZ)
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电压校准50上限) & "=" & IndataConfig(ConfigAddr.电压校准50上限) & "%"
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电压校准50下限) & "=" & IndataConfig(ConfigAddr.电压校准50下限) & "%"
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电压校准60上限) & "=" & IndataConfig(ConfigAddr.电压校准60上限) & "%"
            indexArr += 1
            strArr(indexArr) = GetName(ConfigAddr.电压校准60下限) & "=" & IndataConfig(ConfigAddr.电压校准60下限) & "%"
            ' Writes the filled slots in index order. Print adds no line break itself, so vbCrLf
            ' is appended to every line except one held in the final slot, index 500.
            For StartIndex = 0 To strArr.GetUpperBound(0)
                If strArr(StartIndex) Is Nothing Then
                    Continue For
                End If
                If StartIndex = strArr.GetUpperBound(0) Then
                    Print(Filecount, strArr(StartIndex))
                Else
                    Print(Filecount, strArr(StartIndex) & vbCrLf)
                End If
            Next
            ' Close all files.
            FileClose(Filecount)
        Catch myException As Exception    ' Trap and display errors.
            ' Closes the file only if FreeFile had already assigned a number. The Sub then
            ' returns, so the preview is never attempted on a listing that was not fully written.
            If Filecount > 0 Then FileClose(Filecount)
            MsgBox(Common.Info(ParaSet.info_Text.打印发生错误))
            Exit Sub
        End Try

        Try
            ' Must be set before the preview renders, because pd_PrintPage measures line height
            ' from this font.
            printFont = New System.Drawing.Font("Arial", 10)
            ' A new document is created on each call, so each handler is attached once to a fresh
            ' document.
            Dim pd As New Printing.PrintDocument
            AddHandler pd.BeginPrint, AddressOf pd_BeginPrint
            AddHandler pd.EndPrint, AddressOf pd_EndPrint
            AddHandler pd.PrintPage, AddressOf pd_PrintPage
            ' Assigning the document to the shared dialog replaces the one from any earlier call.
            PrintPreviewDialog1.Document = pd

            '缩放，等分,1为100%大小，0.5为50%,0.2为20%,依此类推
            PrintPreviewDialog1.PrintPreviewControl.Zoom = 1.0
            '最大化
            PrintPreviewDialog1.WindowState = FormWindowState.Maximized
            ' ShowDialog blocks until the preview is closed. The preview pass raises BeginPrint,
            ' PrintPage and EndPrint while the dialog is open. Printing from the dialog raises
            ' them again, which is why BeginPrint reopens the file and resets the page number.
            PrintPreviewDialog1.ShowDialog()
            ' Closes the reader again after the dialog. EndPrint normally closed it already, and a
            ' second Close on a StreamReader does not throw.
            streamToPrint.Close()
        Catch myException As Exception
            ' Closes the reader only if one was ever opened, then reports the error with the same
            ' message as the first stage.
            If streamToPrint IsNot Nothing Then streamToPrint.Close()
            MsgBox(Common.Info(ParaSet.info_Text.打印发生错误))
        End Try
    End Sub
    ''' <summary>
    ''' Turns a stored flag into text in the active language. Only 1 counts as enabled, so 0, 2 or
    ''' any other value prints the disabled word. Both Chinese branches return the same characters.
    ''' </summary>
    Public Shared Function EnableLanguage(ByVal tmpShort As UShort) As String
        If InitValue(1) = Language.简体中文 Then
            If tmpShort = 1 Then
                Return "使能"
            Else
                Return "不使能"
            End If
        ElseIf InitValue(1) = Language.繁体中文 Then
            If tmpShort = 1 Then
                Return "使能"
            Else
                Return "不使能"
            End If
        Else
            If tmpShort = 1 Then
                Return "Enable"
            Else
                Return "Disable"
            End If
        End If

    End Function
    ''' <summary>
    ''' Draws one page: a title and page number at fixed spots, then up to intCount lines from
    ''' streamToPrint. The first half of those lines goes in a left column and the second half in a
    ''' right column.
    ''' </summary>
    Private Shared Sub pd_PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        Dim intCount As Integer = 0
        Dim lineYPos As Single = 0
        Dim intPrintLine As Integer = 0
        Dim XPos As Single = ev.MarginBounds.Left - 50
        Dim YPos As Single = ev.MarginBounds.Top - 50
        Dim lineIn As String = Nothing
        ' Lines per page are twice the rows per column, where a column holds the margin height
        ' divided by one line's height, rounded by CInt, plus 7. For example, a height of 900 with
        ' a line height of 16 gives 56.25, which CInt makes 56. That yields intCount = 2 × 63 =
        ' 126, with 63 lines per column starting 50 units above the top margin.
        intCount = 2 * (CInt(ev.MarginBounds.Height / (printFont.GetHeight(ev.Graphics))) + 7)

        ' Incremented before drawing, so the header shows 1 on the first page of each pass.
        PageNum += 1
        If InitValue(1) = Language.简体中文 Then
            ' The title sits at a fixed Y of 10 and the page label at Y 30 near the right edge,
            ' independent of the margin top used for the body.
            ev.Graphics.DrawString("HGM9580模块配置清单", New Font("Arial", 14), Brushes.Black, XPos, 10, New StringFormat())
            ev.Graphics.DrawString("第" & PageNum & "页", New System.Drawing.Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat())
            ' Reads lines only as needed. A Nothing from ReadLine means the file is exhausted and
            ' ends the page early.
            While intPrintLine < intCount
                lineIn = streamToPrint.ReadLine()
                If lineIn Is Nothing Then
                    Exit While
                End If


                If intPrintLine < intCount / 2 Then
                    lineYPos = YPos + (intPrintLine * (printFont.GetHeight(ev.Graphics)))
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos, lineYPos, New StringFormat())
                ElseIf PageNum = 2 Then
                    lineYPos = YPos + (intPrintLine - intCount / 2) * printFont.GetHeight(ev.Graphics)
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos + 400, lineYPos, New StringFormat())
                Else
                    lineYPos = YPos + (intPrintLine - intCount / 2) * printFont.GetHeight(ev.Graphics)
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos + 300, lineYPos, New StringFormat())
                End If
                intPrintLine += 1
            End While
        ElseIf InitValue(1) = Language.繁体中文 Then
            ' Same layout as the simplified Chinese branch, differing only in the title and
            ' page-label text.
            ev.Graphics.DrawString("HGM9580模塊配置清單", New Font("Arial", 14), Brushes.Black, XPos, 10, New StringFormat())
            ev.Graphics.DrawString("第" & PageNum & "頁", New System.Drawing.Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat())
            While intPrintLine < intCount
                lineIn = streamToPrint.ReadLine()
                If lineIn Is Nothing Then
                    Exit While
                End If


                If intPrintLine < intCount / 2 Then
                    lineYPos = YPos + (intPrintLine * (printFont.GetHeight(ev.Graphics)))
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos, lineYPos, New StringFormat())
                ElseIf PageNum = 2 Then
                    lineYPos = YPos + (intPrintLine - intCount / 2) * printFont.GetHeight(ev.Graphics)
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos + 400, lineYPos, New StringFormat())
                Else
                    lineYPos = YPos + (intPrintLine - intCount / 2) * printFont.GetHeight(ev.Graphics)
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos + 300, lineYPos, New StringFormat())
                End If
                intPrintLine += 1
            End While
        Else
            ' English branch with the same layout, except that page 2's right column sits at XPos
            ' + 480.
            ev.Graphics.DrawString("HGM9580 Configuration", New Font("Arial", 14), Brushes.Black, XPos, 10, New StringFormat())
            ev.Graphics.DrawString("Page " & PageNum, New System.Drawing.Font("Arial", 10), Brushes.Black, ev.MarginBounds.Width - 100, 30, New StringFormat())
            While intPrintLine < intCount
                lineIn = streamToPrint.ReadLine()
                If lineIn Is Nothing Then
                    Exit While
                End If


                If intPrintLine < intCount / 2 Then
                    lineYPos = YPos + (intPrintLine * (printFont.GetHeight(ev.Graphics)))
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos, lineYPos, New StringFormat())
                ElseIf PageNum = 2 Then
                    lineYPos = YPos + (intPrintLine - intCount / 2) * printFont.GetHeight(ev.Graphics)
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos + 480, lineYPos, New StringFormat())
                Else
                    lineYPos = YPos + (intPrintLine - intCount / 2) * printFont.GetHeight(ev.Graphics)
                    ev.Graphics.DrawString(lineIn, printFont, Brushes.Black, XPos + 300, lineYPos, New StringFormat())
                End If
                intPrintLine += 1
            End While
        End If

        ' More pages are requested only while unread data remains, so a listing that ends exactly
        ' on a page's last line adds no blank trailing page.
        If streamToPrint.EndOfStream = False Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub
    ''' <summary>
    ''' Runs at the start of every render pass, once for the preview and again if printed, so the
    ''' page count restarts and the file is read from its first line.
    ''' </summary>
    Private Shared Sub pd_BeginPrint(ByVal sender As Object, ByVal ev As PrintEventArgs)
        PageNum = 0
        If InitValue(1) = Language.简体中文 Then
            ' Decoding follows the language: GB2312 for simplified Chinese, Big5 for traditional,
            ' and StreamReader's default for everything else.
            streamToPrint = New StreamReader(Application.StartupPath & "\PrintConfigHGM7XXXTemp.hgm", System.Text.Encoding.GetEncoding("GB2312"))
        ElseIf InitValue(1) = Language.繁体中文 Then
            streamToPrint = New StreamReader(Application.StartupPath & "\PrintConfigHGM7XXXTemp.hgm", System.Text.Encoding.GetEncoding("big5"))

        Else
            streamToPrint = New StreamReader(Application.StartupPath & "\PrintConfigHGM7XXXTemp.hgm")
        End If
    End Sub
    ''' <summary>
    ''' Closes the reader after each pass. The completion message appears only for a print to the
    ''' printer that was not cancelled, never after a preview render.
    ''' </summary>
    Private Shared Sub pd_EndPrint(ByVal sender As Object, ByVal ev As PrintEventArgs)
        streamToPrint.Close()
        If ev.PrintAction = Printing.PrintAction.PrintToPrinter Then
            If Not ev.Cancel Then
                MsgBox(Common.Info(ParaSet.info_Text.打印完毕), MsgBoxStyle.Information, Common.Info(ParaSet.info_Text.提示))

            End If
        End If

    End Sub
End Class
