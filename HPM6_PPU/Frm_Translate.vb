' Loads a translation language pack beside a read-only reference pack, lets the user edit it,
' saves it, and queues it for writing to a connected device. The open button fills column 1 from
' the standard pack that matches the UI language and column 2 from the chosen file, then records
' the chosen path in LanguagePath. The save buttons write column 2 back out. The write button
' copies column 2 into Mod_WriteFont.ZiKu_StrList and the new-glyph list, and then raises
' Common.ComCmd.WriteLangString.
Imports System.IO
Imports System.Text
Imports NorleNix

Public Class Frm_Translate

    ''' <summary>
    ''' Both paths are relative to Application.StartupPath: FileDir is the dialog's start folder and
    ''' StandardDir holds the reference packs.
    ''' </summary>
    Private FileDir As String
    Private StandardDir As String
    Private Sub Frm_Translate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = ""
        If Common.Language = Common._Language.简体中文 Then
            Me.Text = "写入语言包"
            button1.Text = "语言选择"
            button2.Text = "保存"
            button3.Text = "另存为"
            button4.Text = "写入"
            Column1.HeaderText = "中文"
        ElseIf Common.Language = Common._Language.繁体中文 Then
            Me.Text = "寫入語言包"
            button1.Text = "語言選擇"
            button2.Text = "保存"
            button3.Text = "另存爲"
            button4.Text = "寫入"
            Column1.HeaderText = "中文"
        Else
            Me.Text = "Language pack"
            button1.Text = "Language"
            button2.Text = "Save"
            button3.Text = "Save As"
            button4.Text = "Write"
            Column1.HeaderText = "English"
        End If
        FileDir = "\HPM6language"
        StandardDir = "\StandardLang\HPM6language"
        ' Column 0 holds 1-based row numbers, column 1 the reference text (read-only), and column
        ' 2 the editable translation.
        DataGridView1.Columns(1).ReadOnly = True
        DataGridView1.Columns.Item(0).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns.Item(1).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.Columns.Item(2).SortMode = DataGridViewColumnSortMode.NotSortable
        DataGridView1.RowHeadersVisible = False
        ' The write button stays disabled until a pack has been opened successfully.
        button4.Enabled = False

    End Sub

    ''' <summary>
    ''' Line i of the UTF-16 file goes to row i of the given column, and the grid grows as needed.
    ''' For column 1 the grid is cleared first and row numbers are written. For example, a 3-line
    ''' reference file gives rows numbered 1, 2 and 3.
    ''' </summary>
    Private Sub FillDataGridView(ByVal filename As String, ByVal ColumnIndex As Integer)
        Dim buffer As String = ""
        Dim _Reader As StreamReader
        Dim _buffer(21) As String
        Dim StringList As New List(Of String)
        Dim Temstring As String = ""
        Dim count As Integer = 0
        ' The file is opened outside the Try, so an open failure reaches the caller, where
        ' Button1_Click's Catch handles it.
        _Reader = My.Computer.FileSystem.OpenTextFileReader(filename, Encoding.Unicode)
        If ColumnIndex = 1 Then DataGridView1.Rows.Clear()
        Try
            While _Reader.Peek >= 0  '未读完时
                buffer = _Reader.ReadLine
                If DataGridView1.RowCount <= count Then
                    DataGridView1.RowCount = count + 1
                End If
                DataGridView1.Item(ColumnIndex, count).Value = buffer.ToString
                If ColumnIndex = 1 Then
                    DataGridView1.Item(0, count).Value = count + 1
                End If

                count += 1
            End While
        Catch ex As Exception
        Finally
            _Reader.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Overwrites the file with column 2 as UTF-16, one line per row. Convert.ToString turns an
    ''' empty cell into an empty line, so the line count always equals the row count. On failure the
    ''' error message is shown.
    ''' </summary>
    Private Sub SaveOtherChange(ByVal filename As String)
        Dim buffer As String = ""
        Dim _writer As StreamWriter = Nothing
        Dim count As Integer
        Try
            _writer = My.Computer.FileSystem.OpenTextFileWriter(filename, False, Encoding.Unicode)
            For count = 0 To DataGridView1.RowCount - 1
                buffer = SharedFun.GetStrByByteNum(Convert.ToString(DataGridView1.Item(2, count).Value), 22, False)
                _writer.WriteLine(buffer)
                buffer = ""
            Next
            _writer.Close()
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.文件保存成功), MsgBoxStyle.Exclamation, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
        Catch ex As Exception
            If _writer IsNot Nothing Then _writer.Close()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
        End Try
    End Sub

    ''' <summary>
    ''' Works only over a USB or display connection (ShowConn, or UsbConn 2 or 4). A click while a
    ''' previous write is still flagged is ignored.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button4.Click
        Dim count As Integer
        Dim ha As String
        If Common.ComCmd.WriteLangString Then
            Exit Sub
        End If
        If Common.ShowConn = True Or Common.UsbConn = 2 Or Common.UsbConn = 4 Then
            ' The lists and the new-font flag are reset, so each request reflects only the current
            ' grid.
            Unicode_ZiKu_New.Clear()
            Mod_WriteFont.ZiKu_StrList.Clear()
            Mod_WriteFont.Flag_WriteNewZiKu = False
            For count = 0 To DataGridView1.RowCount - 1
                ' An empty cell is added as "", so ZiKu_StrList index i always matches grid row i.
                If DataGridView1.Item(2, count).Value Is Nothing Then
                    ha = ""
                Else
                    ha = DataGridView1.Item(2, count).Value.ToString
                End If
                Mod_WriteFont.ZiKu_StrList.Add(ha)
                addUnicode(ha)
            Next
            ' The flag is set last, after both lists are complete.
            Common.ComCmd.WriteLangString = True
        Else
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.未连接), MsgBoxStyle.Exclamation, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Collects the character codes above &amp;HFF that are not in Unicode_Contr_Normal, skipping
    ''' any that PDFix_Char accepts. Each code is added to Unicode_ZiKu_New only once. A code that
    ''' is also missing from Unicode_Contr_ZiKu raises Flag_WriteNewZiKu. For example, "AB中中" skips
    ''' A and B (at or below &amp;HFF) and adds 中 a single time.
    ''' </summary>
    Private Sub addUnicode(ByVal str As String)
        Dim i As Integer
        Dim temUnicode As UInt16
        If str Is Nothing Then
            Exit Sub
        ElseIf str.Length = 0 Then
            Exit Sub
        End If
        ' Leading and trailing spaces are trimmed before scanning.
        str = str.Trim
        i = 0
        For i = 0 To str.Length - 1
            temUnicode = CUShort(AscW(str.Chars(i)))
            If PDFix_Char(temUnicode) Then
                Continue For
            End If

            '判断有没有新的字库要写,只要有就假定是标相相关的字库了 
            If temUnicode > &HFF And Unicode_Contr_Normal.IndexOf(temUnicode) < 0 And Unicode_Contr_ZiKu.IndexOf(temUnicode) < 0 Then
                Flag_WriteNewZiKu = True
            End If
            If temUnicode > &HFF And Unicode_Contr_Normal.IndexOf(temUnicode) < 0 And Unicode_ZiKu_New.IndexOf(temUnicode) < 0 Then
                '找不到的情况下才会添加到列表中
                Unicode_ZiKu_New.Add(temUnicode)
            End If

        Next
    End Sub

    ''' <summary>
    ''' Opening a pack sets LanguagePath, which the Save button later overwrites. The reference file
    ''' (Chinese.lang, TraditionalChinese.lang or English.lang) is chosen by Common.Language.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button1.Click
        Dim fileNumber As Integer
        Dim openfile As New OpenFileDialog()
        Dim filename As String = ""
        Dim temint As UShort = 0
        Dim tem_unicode As String = ""
        Try
            openfile.Filter = "LanguageName.lang|*.lang"
            openfile.InitialDirectory = Application.StartupPath & FileDir
            If openfile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                filename = openfile.FileName
                LanguagePath = filename
                label1.Text = filename
                If Common.Language = Common._Language.简体中文 Then
                    FillDataGridView(Application.StartupPath & StandardDir & "\Chinese.lang", 1)
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    FillDataGridView(Application.StartupPath & StandardDir & "\TraditionalChinese.lang", 1)
                Else
                    FillDataGridView(Application.StartupPath & StandardDir & "\English.lang", 1)
                End If

                ' Column 2 is filled after column 1, because the column-1 fill clears the grid.
                FillDataGridView(filename, 2)
                ' The column header is the file name without its folder and ".lang", so
                ' "C:\p\French.lang" gives "French".
                LanguageNameStr = openfile.FileName.Substring(openfile.FileName.LastIndexOf("\") + 1).Replace(".lang", "").ToString
                Column2.HeaderText = LanguageNameStr
                FileClose(fileNumber)
                Button2.Enabled = True
                Button3.Enabled = True
                Button4.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.打开文件时出错), MsgBoxStyle.Exclamation, Common_HPM6_PPU.Info(ParaSet_HPM6_PPU.info_Text.提示))
            FileClose(fileNumber)
            Button4.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' Writes column 2 to a newly chosen path, asking before overwriting. LanguagePath is not
    ''' changed, so Save still targets the opened file.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button3.Click
        Dim openfile As New SaveFileDialog()
        Dim filename As String = ""
        Dim temint As UShort = 0
        Dim tem_unicode As String = ""
        Try
            openfile.Filter = "LanguageName.lang|*.lang"
            openfile.OverwritePrompt = True
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        If openfile.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            SaveOtherChange(openfile.FileName)
        End If
    End Sub

    ''' <summary>
    ''' Overwrites the pack last opened through the language-selection button.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button2.Click
        SaveOtherChange(Define_HPM6_PPU.LanguagePath)
    End Sub

    Private Sub Frm_Translate_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter

    End Sub


End Class
