' Edits a table of up to six groups, each a set of switches and two kinds of coils, stored as
' bitmasks in entries 91 and 97–113 of BigConfig_2400.ConfigList. ReadValue decodes those entries
' into DragMain controls laid out on a two-column grid in Panel6. WriteValue encodes the controls
' and check boxes back into the same entries. Loading reads the table, closing writes it, and
' re-enabling does one or the other depending on ReadValueFlag. The shared BoolList marks which of
' 24 items are placed: ReadValue sets slots and setBoolList frees them when a group is deleted.
' Outside a read, changing ComboBox1 adds or removes groups at the end through setPanel6.
Imports NorleNix.Common

Public Class Frm_DrawPic
    ''' <summary>
    ''' Set by a press on a palette item and cleared by the next move or click, so one press starts
    ''' at most one drag.
    ''' </summary>
    Private MouseIsDown As Boolean = False
    ''' <summary>
    ''' True while ReadValue fills the controls; ComboBox1_SelectedIndexChanged checks it so setting
    ''' the group count from the table does not also add or remove groups.
    ''' </summary>
    Private read As Boolean = False
    Private Sub Frm_DrawPic_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ReadValue and WriteValue use SelectedIndex directly as the value of entry 91, so these
        ' items must stay in order 0–6; ComboBox2's index is likewise the low byte of entry 110.
        ComboBox1.Items.Add("0")
        ComboBox1.Items.Add("1")
        ComboBox1.Items.Add("2")
        ComboBox1.Items.Add("3")
        ComboBox1.Items.Add("4")
        ComboBox1.Items.Add("5")
        ComboBox1.Items.Add("6")

        ComboBox2.Items.Add("0")
        ComboBox2.Items.Add("1")
        ComboBox2.Items.Add("2")
        Linguister()
        QXShow(Panel3, Panel2, Panel4)

        ' All 24 slots are cleared before the first read because ReadValue only ever sets slots.
        For i As Integer = 0 To 23
            BoolList(i) = False
        Next
        ReadValue()
    End Sub
    Private Sub Frm_DrawPic_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            ' True reloads from the table, clearing BoolList first as on load; false saves the
            ' current controls into it.
            If ReadValueFlag Then
                For i As Integer = 0 To 23
                    BoolList(i) = False
                Next
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub
    Private Sub Frm_DrawPic_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves into the table on every close, whatever its cause.
        WriteValue()
    End Sub
    ''' <summary>
    ''' Entry 91 is the group count, entries 98+2i and 99+2i are group i's switch and coil masks,
    ''' and entries 110–112 pack switch counts with ComboBox2's index; any exception ends the
    ''' rebuild where it stands.
    ''' </summary>
    Private Sub ReadValue()
        Try
            read = True
            ' Only the groups of the table read are shown: those shown before go first.
            Panel6.Controls.Clear()
            ' The combo holds items 0–6 only, so a stored count above 6 makes this assignment
            ' throw, and the Catch block ends the read with Panel6 empty.
            ComboBox1.SelectedIndex = BigConfig_2400.ConfigList(91).IndataValue

            CheckBox1.Checked = readLevel(BigConfig_2400, 91, BigConfig_5000, 95)
            CheckBox2.Checked = readLevel(BigConfig_2400, 91, BigConfig_5500, 95)

            ' Entries 97 and 113 count as checked only when exactly 1; any other value unchecks.
            CheckBox3.Checked = IIf(BigConfig_2400.ConfigList(97).IndataValue = 1, True, False)
            CheckBox4.Checked = IIf(BigConfig_2400.ConfigList(113).IndataValue = 1, True, False)

            Dim c As UShort
            Dim j As Integer
            ' The loop runs on the stored value itself; for group 2, for example, it reads entries
            ' 102 and 103.
            c = BigConfig_2400.ConfigList(91).IndataValue
            For i As Integer = 0 To c - 1
                Dim qzh As New List(Of DargLabel)
                Dim zh1 As New List(Of DargLabel)
                Dim zh2 As New List(Of DargLabel)
                Dim DM As New DragMain()
                Dim SwitchList As UShort = BigConfig_2400.ConfigList(98 + 2 * i).IndataValue
                Dim CoilList As UShort = BigConfig_2400.ConfigList(99 + 2 * i).IndataValue

                ' Switch bit j becomes a type-0 item with mID j; SwitchList &H0005, for example,
                ' gives switches 0 and 2.
                For j = 0 To 15
                    If (SwitchList >> j And &H1) = 1 Then
                        Dim dar As New DargLabel
                        dar.mID = j
                        dar.mType = 0
                        dar.mIndex = zh2.Count
                        zh2.Add(dar)
                        ' Marks the item as used. BoolList layout: switches at 0–15, type-1 coils
                        ' at 16–19 (mID+16), type-2 coils at 20–23 (mID+20). setBoolList clears
                        ' the same slots.
                        BoolList _
                            (j) = True
                    End If
                Next


                ' CoilList bits 0–3 are type-1 coils with mID j, and bits 4–7 (next loop) are
                ' type-2 coils with mID j−4, so bit 4 is type-2 coil 0; bits 8–15 are not read.
                For j = 0 To 3
                    If (CoilList >> j And &H1) = 1 Then
                        Dim dar As New DargLabel
                        dar.mID = j
                        dar.mType = 1
                        dar.mIndex = zh2.Count
                        zh2.Add(dar)
                        BoolList _
                            (j + 16) = True
                    End If
                Next
                For j = 4 To 7
                    If (CoilList >> j And &H1) = 1 Then
                        Dim dar As New DargLabel
                        dar.mID = j - 4
                        dar.mType = 2
                        dar.mIndex = zh2.Count
                        zh2.Add(dar)
                        BoolList _
                            (j + 16) = True
                    End If
                Next
                ' zh2 is in switch, type-1, type-2 order. The first three go to zh1 keeping mIndex
                ' 0–2, the fourth to sixth go to qzh renumbered 1–3 (j−2), and anything past the
                ' sixth is dropped. Example: switches 0 and 2, type-1 coil 1 and type-2 coil 0
                ' give zh1 = [switch 0, switch 2, coil 1] and qzh = [type-2 coil 0, mIndex 1].
                For j = 0 To zh2.Count - 1
                    If j <= 2 Then
                        zh1.Add(zh2(j))
                    ElseIf j > 5 Then
                        Exit For
                    Else
                        Dim dra3 As DargLabel
                        dra3 = zh2(j)
                        dra3.mIndex = j - 2
                        qzh.Add(dra3)
                    End If
                Next
                DM.fullContent(zh1, qzh)


                ' Grid of two columns 325 px apart and rows 120 px apart for indexes 0–5;
                ' delete_Click and setPanel6 use the same table, so a group's place depends only
                ' on its index.
                If i = 0 Then
                    DM.Location = New Point(0, 0)
                ElseIf i = 1 Then
                    DM.Location = New Point(325, 0)
                ElseIf i = 2 Then
                    DM.Location = New Point(0, 120)
                ElseIf i = 3 Then
                    DM.Location = New Point(325, 120)
                ElseIf i = 4 Then
                    DM.Location = New Point(0, 240)
                ElseIf i = 5 Then
                    DM.Location = New Point(325, 240)

                End If
                ' deleCount is the index this group will have in Panel6.Controls, read before the
                ' Add; delete_Click removes by it, so it must keep matching the control's
                ' position.
                DM.setDeleCount(Panel6.Controls.Count)
                ' Only the first group gets KaiGuanShow(False), matching the packing below, where
                ' group 0 has no switch count in entries 110–112.
                If Panel6.Controls.Count = 0 Then
                    DM.KaiGuanShow(False)
                Else
                    DM.KaiGuanShow(True)
                End If


                Panel6.Controls.Add(DM)
                ' Each group's button click goes to delete_Click, which unhooks it again.
                AddHandler DM.myButton1_Click, AddressOf Me.delete_Click
            Next
            ' Entries 110–112 hold two bytes each: 110 = ComboBox2 index (low) and group 1's
            ' switch count (high), 111 = groups 2 (low) and 3 (high), 112 = groups 4 (low) and 5
            ' (high). Example: entry 110 = &H0302 selects ComboBox2 index 2 and gives group 1 a
            ' switch count of 3. The cases differ only in how many groups they fill.
            Dim a As Integer = Panel6.Controls.Count
            Dim DM1 As DragMain
            Select Case a
                Case 0, 1


                    ComboBox2.SelectedIndex = (BigConfig_2400.ConfigList(110).IndataValue) Mod 256


                Case 2

                    ComboBox2.SelectedIndex = (BigConfig_2400.ConfigList(110).IndataValue) Mod 256
                    DM1 = Panel6.Controls(1)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(110).IndataValue >> 8))

                Case 3
                    ComboBox2.SelectedIndex = (BigConfig_2400.ConfigList(110).IndataValue) Mod 256
                    DM1 = Panel6.Controls(1)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(110).IndataValue >> 8))
                    DM1 = Panel6.Controls(2)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(111).IndataValue) Mod 256)

                Case 4
                    ComboBox2.SelectedIndex = (BigConfig_2400.ConfigList(110).IndataValue) Mod 256
                    DM1 = Panel6.Controls(1)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(110).IndataValue >> 8))
                    DM1 = Panel6.Controls(2)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(111).IndataValue) Mod 256)
                    DM1 = Panel6.Controls(3)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(111).IndataValue >> 8))

                Case 5
                    ComboBox2.SelectedIndex = (BigConfig_2400.ConfigList(110).IndataValue) Mod 256
                    DM1 = Panel6.Controls(1)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(110).IndataValue >> 8))
                    DM1 = Panel6.Controls(2)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(111).IndataValue) Mod 256)
                    DM1 = Panel6.Controls(3)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(111).IndataValue >> 8))
                    DM1 = Panel6.Controls(4)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(112).IndataValue) Mod 256)
                Case 6
                    ComboBox2.SelectedIndex = (BigConfig_2400.ConfigList(110).IndataValue) Mod 256
                    DM1 = Panel6.Controls(1)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(110).IndataValue >> 8))
                    DM1 = Panel6.Controls(2)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(111).IndataValue) Mod 256)
                    DM1 = Panel6.Controls(3)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(111).IndataValue >> 8))
                    DM1 = Panel6.Controls(4)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(112).IndataValue) Mod 256)
                    DM1 = Panel6.Controls(5)
                    DM1.setSwitchCount((BigConfig_2400.ConfigList(112).IndataValue >> 8))

            End Select
            ' If an exception occurs before this line, the Catch block clears read as well, so
            ' ComboBox1 changes keep rebuilding Panel6.
            read = False
        Catch ex As Exception
            read = False

        End Try
    End Sub

    ''' <summary>
    ''' Reverse of ReadValue. An exception stops the write where it occurs: entries already written
    ''' keep their new values and the rest keep their old ones.
    ''' </summary>
    Private Sub WriteValue()
        Try
            ' CheckBox1 and CheckBox2 are saved through writeLevel only when UserQX is 9;
            ' otherwise those entries keep their previous contents.
            If UserQX = 9 Then
                writeLevel(BigConfig_2400, 91, BigConfig_5000, 95, CheckBox1.Checked, 23)
                writeLevel(BigConfig_2400, 91, BigConfig_5500, 95, CheckBox2.Checked, 23)
            End If
            BigConfig_2400.ConfigList(97).IndataValue = IIf(CheckBox3.Checked = True, 1, 0)
            BigConfig_2400.ConfigList(113).IndataValue = IIf(CheckBox4.Checked = True, 1, 0)
            ' All six groups' mask pairs are zeroed first, so deleted groups and groups with no
            ' items of a kind end up 0; inside the loop an entry is written only when an item of
            ' its kind is found.
            BigConfig_2400.ConfigList(98).IndataValue = 0
            BigConfig_2400.ConfigList(99).IndataValue = 0
            BigConfig_2400.ConfigList(100).IndataValue = 0
            BigConfig_2400.ConfigList(101).IndataValue = 0
            BigConfig_2400.ConfigList(102).IndataValue = 0
            BigConfig_2400.ConfigList(103).IndataValue = 0
            BigConfig_2400.ConfigList(104).IndataValue = 0
            BigConfig_2400.ConfigList(105).IndataValue = 0
            BigConfig_2400.ConfigList(106).IndataValue = 0
            BigConfig_2400.ConfigList(107).IndataValue = 0
            BigConfig_2400.ConfigList(108).IndataValue = 0
            BigConfig_2400.ConfigList(109).IndataValue = 0
            For i As Integer = 0 To Panel6.Controls.Count - 1
                Dim list As Integer = 0
                Dim coiL As Integer = 0
                Dim H As DragMain = Panel6.Controls(i)
                ' UpList and DownList are merged into the same two masks, so the row an item sits
                ' on is not stored; ReadValue redistributes items by their order in the masks.
                For j As Integer = 0 To H.UpList.Count - 1
                    If H.UpList(j).mType = 0 Then
                        Dim a As UShort = H.UpList(j).mID
                        ' And &HF keeps the shift within 0–15; switches 1 and 3, for example, give
                        ' list = 2 Or 8 = &HA.
                        list = list Or (1 << (a And &HF))
                        BigConfig_2400.ConfigList(98 + i * 2).IndataValue = list

                    ElseIf H.UpList(j).mType = 1 Then
                        Dim a As UShort = H.UpList(j).mID
                        coiL = coiL Or (1 << (a And &HF))
                        BigConfig_2400.ConfigList(99 + i * 2).IndataValue = coiL
                    ElseIf H.UpList(j).mType = 2 Then
                        Dim a As UShort = H.UpList(j).mID
                        ' The addition binds tighter than And, so type-2 coil mID 2 sets bit 6.
                        ' Together with type-1 coil 0 the entry becomes 1 Or &H40 = &H41, which
                        ' ReadValue decodes back into the same two coils.
                        coiL = coiL Or (1 << (a + 4 And &HF))
                        BigConfig_2400.ConfigList(99 + i * 2).IndataValue = coiL
                    End If
                Next
                For j As Integer = 0 To H.DownList.Count - 1
                    If H.DownList(j).mType = 0 Then
                        Dim a As UShort = H.DownList(j).mID
                        list = list Or (1 << (a And &HF))
                        BigConfig_2400.ConfigList(98 + i * 2).IndataValue = list

                    ElseIf H.DownList(j).mType = 1 Then
                        Dim a As UShort = H.DownList(j).mID
                        coiL = coiL Or (1 << (a And &HF))
                        BigConfig_2400.ConfigList(99 + i * 2).IndataValue = coiL
                    ElseIf H.DownList(j).mType = 2 Then
                        Dim a As UShort = H.DownList(j).mID
                        coiL = coiL Or (1 << (a + 4 And &HF))
                        BigConfig_2400.ConfigList(99 + i * 2).IndataValue = coiL
                    End If
                Next
                ' This block is recomputed on every pass of the group loop. With no groups the
                ' loop never runs; entry 110 is then written after the loop.
                BigConfig_2400.ConfigList(110).IndataValue = 0
                BigConfig_2400.ConfigList(111).IndataValue = 0
                BigConfig_2400.ConfigList(112).IndataValue = 0
                ' Example for three groups: ComboBox2 index 2 and group 1 count 3 give entry 110 =
                ' (3 << 8) + 2 = &H302, and group 2 count 1 gives entry 111 = 1.
                Select Case Panel6.Controls.Count
                    Case 0, 1

                        BigConfig_2400.ConfigList(110).IndataValue = ComboBox2.SelectedIndex
                    Case 2
                        Dim DM As DragMain = Panel6.Controls(1)
                        BigConfig_2400.ConfigList(110).IndataValue = (DM.getSwitchCount << 8) + ComboBox2.SelectedIndex
                    Case 3
                        Dim DM As DragMain = Panel6.Controls(1)
                        BigConfig_2400.ConfigList(110).IndataValue = (DM.getSwitchCount << 8) + ComboBox2.SelectedIndex
                        DM = Panel6.Controls(2)
                        BigConfig_2400.ConfigList(111).IndataValue = DM.getSwitchCount
                    Case 4
                        Dim DM As DragMain = Panel6.Controls(1)
                        Dim DM1 As DragMain
                        BigConfig_2400.ConfigList(110).IndataValue = (DM.getSwitchCount << 8) + ComboBox2.SelectedIndex
                        DM = Panel6.Controls(2)
                        DM1 = Panel6.Controls(3)
                        BigConfig_2400.ConfigList(111).IndataValue = (DM1.getSwitchCount << 8) + DM.getSwitchCount

                    Case 5
                        Dim DM As DragMain = Panel6.Controls(1)
                        Dim DM1 As DragMain
                        BigConfig_2400.ConfigList(110).IndataValue = (DM.getSwitchCount << 8) + ComboBox2.SelectedIndex
                        DM = Panel6.Controls(2)
                        DM1 = Panel6.Controls(3)
                        BigConfig_2400.ConfigList(111).IndataValue = (DM1.getSwitchCount << 8) + DM.getSwitchCount
                        DM = Panel6.Controls(4)
                        BigConfig_2400.ConfigList(112).IndataValue = DM.getSwitchCount
                    Case 6
                        Dim DM As DragMain = Panel6.Controls(1)
                        Dim DM1 As DragMain
                        BigConfig_2400.ConfigList(110).IndataValue = (DM.getSwitchCount << 8) + ComboBox2.SelectedIndex
                        DM = Panel6.Controls(2)
                        DM1 = Panel6.Controls(3)
                        BigConfig_2400.ConfigList(111).IndataValue = (DM1.getSwitchCount << 8) + DM.getSwitchCount
                        DM = Panel6.Controls(4)
                        DM1 = Panel6.Controls(5)
                        BigConfig_2400.ConfigList(112).IndataValue = (DM1.getSwitchCount << 8) + DM.getSwitchCount

                End Select

            Next
            If Panel6.Controls.Count = 0 Then
                BigConfig_2400.ConfigList(110).IndataValue = ComboBox2.SelectedIndex
            End If
            ' The group count is taken from ComboBox1 rather than Panel6; setPanel6 and
            ' delete_Click keep the two equal.
            BigConfig_2400.ConfigList(91).IndataValue = ComboBox1.SelectedIndex
        Catch ex As Exception

        End Try
    End Sub
    Public Sub Linguister()
        If Language = _Language.简体中文 Then
        ElseIf Language = _Language.英文 Then
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' ComboBox2's value is still saved into entry 110 while it is hidden.
        Label2.Visible = CheckBox3.Checked
        ComboBox2.Visible = CheckBox3.Checked
    End Sub

    Private Sub Panel6_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel6.DragEnter


    End Sub

    Private Sub Panel6_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel6.DragDrop


    End Sub

    ''' <summary>
    ''' sender is the DragMain whose button raised the event. The control is removed by deleCount
    ''' before ComboBox1 changes, so the change handler's setPanel6 finds the count already equal to
    ''' the new index and removes nothing else. With the steps reversed, setPanel6 would drop the
    ''' last group instead of this one.
    ''' </summary>
    Private Sub delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim DM As DragMain = sender

        ' Frees this group's items in BoolList while its lists are still reachable.
        setBoolList(DM)
        If Panel6.Controls.Count = 1 Then
            Panel6.Controls.RemoveAt(DM.deleCount)
            ComboBox1.SelectedIndex = 0

        Else
            Panel6.Controls.RemoveAt(DM.deleCount)
            ' Remaining groups are renumbered and moved to the grid slot of their new index so
            ' deleCount keeps matching the position; whichever group is now first is switched to
            ' KaiGuanShow(False).
            For i As Integer = 0 To Panel6.Controls.Count - 1
                Dim DM1 As DragMain = Panel6.Controls(i)
                DM1.setDeleCount(i)
                If i = 0 Then
                    DM1.Location = New Point(0, 0)
                ElseIf i = 1 Then
                    DM1.Location = New Point(325, 0)
                ElseIf i = 2 Then
                    DM1.Location = New Point(0, 120)
                ElseIf i = 3 Then
                    DM1.Location = New Point(325, 120)
                ElseIf i = 4 Then
                    DM1.Location = New Point(0, 240)
                ElseIf i = 5 Then
                    DM1.Location = New Point(325, 240)

                End If
                If i = 0 Then
                    DM1.KaiGuanShow(False)

                End If
            Next
            ComboBox1.SelectedIndex = ComboBox1.SelectedIndex - 1
        End If
        RemoveHandler DM.myButton1_Click, AddressOf Me.delete_Click
        ' Dispose is queued with BeginInvoke so it runs after this handler returns, not while the
        ' control is still raising the click event that called it.
        Me.BeginInvoke(New MethodInvoker(AddressOf DM.Dispose))
    End Sub
    ''' <summary>
    ''' Frees the BoolList slots of a group's items from both lists, using the same slot layout that
    ''' ReadValue sets.
    ''' </summary>
    Public Sub setBoolList(ByVal DM As DragMain)

        For i As Integer = 0 To DM.UpList.Count - 1
            Dim a As DargLabel
            a = DM.UpList(i)
            If a.mType = 0 Then
                BoolList(a.mID) = False
            ElseIf a.mType = 1 Then
                BoolList(a.mID + 16) = False
            ElseIf a.mType = 2 Then
                BoolList(a.mID + 16 + 4) = False
            End If
        Next
        For i As Integer = 0 To DM.DownList.Count - 1
            Dim a As DargLabel
            a = DM.DownList(i)
            If a.mType = 0 Then
                BoolList(a.mID) = False
            ElseIf a.mType = 1 Then
                BoolList(a.mID + 16) = False
            ElseIf a.mType = 2 Then
                BoolList(a.mID + 16 + 4) = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shared by the three palette items; the next MouseMove on the same item starts a drag.
    ''' </summary>
    Private Sub Label3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseDown, PictureBox2.MouseDown, PictureBox1.MouseDown
        MouseIsDown = True

    End Sub

    ''' <summary>
    ''' A click on a palette item (Mono starts no drag and drop) lets the next click on a group's
    ''' row place a tile there (DragMain.PlaceOnClick).
    ''' </summary>
    Private Sub Palette_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.Click, PictureBox1.Click, PictureBox2.Click
        MouseIsDown = False
        DragMain.PlaceOnClick = True
    End Sub

    Private Sub Label3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If MouseIsDown Then
            DragMain1.DoDragDrop(DragMain1, DragDropEffects.Copy)

        End If
        ' DoDragDrop returns only when the drag ends; clearing the flag afterwards means a further
        ' move with the button still held starts no new drag until another press.
        MouseIsDown = False
    End Sub

    Private Sub Label4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label4.MouseMove
        If MouseIsDown Then
            ' Label4 drags DargLabel1 without setting mTypeIndex, so the type from the last
            ' picture box hovered stays in effect.
            DargLabel1.DoDragDrop(DargLabel1, DragDropEffects.Copy)

        End If
        MouseIsDown = False
    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        If MouseIsDown Then
            DargLabel1.DoDragDrop(DargLabel1, DragDropEffects.Copy)

        End If
        ' Set on every move over this box, including hovering before the press, so mTypeIndex
        ' already reads 1 by the time a drag starts.
        mTypeIndex = 1
        MouseIsDown = False
    End Sub

    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If MouseIsDown Then
            DargLabel1.DoDragDrop(DargLabel1, DragDropEffects.Copy)

        End If
        ' As for PictureBox2, but type 0.
        mTypeIndex = 0
        MouseIsDown = False
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If read = False Then
            setPanel6(ComboBox1.SelectedIndex)
        End If

    End Sub
    ''' <summary>
    ''' Adds or removes groups only at the end, and an equal count leaves Panel6 unchanged. Example:
    ''' going from 4 groups to 2 removes indexes 3 then 2; going from 1 to 3 adds empty groups at
    ''' (325,0) and (0,120).
    ''' </summary>
    Public Sub setPanel6(ByVal count As UShort)
        If Panel6.Controls.Count > count Then
            Dim a As Integer
            a = Panel6.Controls.Count - count
            For i As Integer = 0 To a - 1
                ' Removing from the end keeps the remaining groups' deleCount equal to their
                ' positions.
                Panel6.Controls.RemoveAt(Panel6.Controls.Count - 1)
            Next
            Exit Sub
        End If
        If Panel6.Controls.Count < count Then
            Dim a As Integer
            a = count - Panel6.Controls.Count
            For i As Integer = 0 To a - 1
                Dim DM As New DragMain
                ' The new group takes the grid slot and deleCount of the index it will occupy,
                ' computed before the Add, as in ReadValue.
                If Panel6.Controls.Count = 0 Then
                    DM.Location = New Point(0, 0)
                ElseIf Panel6.Controls.Count = 1 Then
                    DM.Location = New Point(325, 0)
                ElseIf Panel6.Controls.Count = 2 Then
                    DM.Location = New Point(0, 120)
                ElseIf Panel6.Controls.Count = 3 Then
                    DM.Location = New Point(325, 120)
                ElseIf Panel6.Controls.Count = 4 Then
                    DM.Location = New Point(0, 240)
                ElseIf Panel6.Controls.Count = 5 Then
                    DM.Location = New Point(325, 240)

                End If
                DM.setDeleCount(Panel6.Controls.Count)
                If Panel6.Controls.Count = 0 Then
                    DM.KaiGuanShow(False)
                Else
                    DM.KaiGuanShow(True)
                End If


                AddHandler DM.myButton1_Click, AddressOf Me.delete_Click
                Panel6.Controls.Add(DM)
            Next
            Exit Sub
        End If
    End Sub
End Class
