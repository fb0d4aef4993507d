''' <summary>
''' Form that edits up to six DXU blocks, each holding ItemDXU entries, and stores the layout in
''' BigConfig_2400. Dragging from Label2 or Label3 starts a drag of a template DXU or ItemDXU, and
''' dropping DXU data on Panel1 appends a new block. Panel2 is a drop marker that is normally kept
''' as the last child of Panel1, so block loops stop at Count - 2. ReadValue rebuilds the blocks,
''' check boxes and the shared BoolList from config words on load, or on re-enable when
''' ReadValueFlag is set; WriteValue packs them back on close or on re-enable otherwise. BoolList
''' holds 24 flags: type 0 items by id, type 1 at id + 16, type 2 at id + 20.
''' </summary>
Public Class SinglePic

    ''' <summary>
    ''' Set by a press on Label2 or Label3 and cleared on the next mouse move, so one press starts
    ''' at most one drag.
    ''' </summary>
    Dim m_MouseIsDown As Boolean
    ''' <summary>
    ''' Template instances used only as drag data and, for Dxu1, as the row height; drops build
    ''' fresh DXU objects instead of adding these.
    ''' </summary>
    Dim Dxu1 As DXU
    Dim DxuItem1 As ItemDXU

    Private dragBoxFromMouseDown As Rectangle
    Private screenOffset As Point
    Private Sub SinglePic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dxu1 = New DXU
        DxuItem1 = New ItemDXU
        Linguister()

        Dim myX As Integer = Panel1.Location.X
        Dim myY As Integer = Panel1.Location.Y

        ' Called again from SinglePic_EnabledChanged each time the form is re-enabled.
        QXShow(Panel3, Panel5, Panel4)

        ' Indices 0-23: 16 slots for type 0 ids, then 16-19 for type 1 and 20-23 for type 2,
        ' matching the offsets used in ReadValue and delete_Click.
        ReDim BoolList(23)

        ReadValue()

    End Sub

    Public Sub MoveToOther()

    End Sub


    ''' <summary>
    ''' Re-enabling the form either reloads the blocks from config (ReadValueFlag set) or saves the
    ''' current blocks into it.
    ''' </summary>
    Private Sub SinglePic_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then

            QXShow(Panel3, Panel5, Panel4)

            If ReadValueFlag Then

                ' Removes and disposes every child but the last, which is expected to be Panel2;
                ' counting down keeps the indices still to visit valid while RemoveAt shifts later
                ' controls.
                For I = Panel1.Controls.Count - 2 To 0 Step -1
                    Dim Old As Control = Panel1.Controls(I)
                    Panel1.Controls.RemoveAt(I)
                    Old.Dispose()
                Next
                Panel2.Location = New System.Drawing.Size(10, 0)
                Panel2.Visible = False
                ' ReadValue appends new blocks after Panel2 and moves it to the end afterwards, so
                ' it needs Panel2 at index 0 here.
                Panel1.Controls.SetChildIndex(Panel2, 0)
                ReadValue()

            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A press on Label2 only arms the drag; the drag itself starts on the first mouse move.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown
        m_MouseIsDown = True

    End Sub

    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseDown
        m_MouseIsDown = True
    End Sub


    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        If m_MouseIsDown Then
            ' DoDragDrop does not return until the drop completes or is cancelled, after which the
            ' flag is cleared.
            Dxu1.DoDragDrop(Dxu1, DragDropEffects.Copy _
         Or DragDropEffects.Move)
        End If
        m_MouseIsDown = False

    End Sub


    ''' <summary>
    ''' Same as the Label2 path but drags the ItemDXU template.
    ''' </summary>
    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        If m_MouseIsDown Then

            DxuItem1.DoDragDrop(DxuItem1, DragDropEffects.Copy _
         Or DragDropEffects.Move)
        End If
        m_MouseIsDown = False
    End Sub




    Private Sub FlowLayoutPanel1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragEnter, Panel2.DragEnter
        ' Panel1 and Panel2 accept only DXU data; an ItemDXU drag gets no effect over them.
        If Not (e.Data.GetDataPresent(GetType(DXU))) Then
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.Copy
            ' Shows the marker one row below the current last child and scrolls it into view as
            ' the insertion hint.
            Dim Temp As Control = Panel1.Controls(Panel1.Controls.Count - 1)
            Panel2.Location = New System.Drawing.Size(10, Temp.Location.Y + Dxu1.Height)
            Panel2.Visible = True
            Panel1.ScrollControlIntoView(Panel2)
        End If
    End Sub


    Private Sub FlowLayoutPanel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragDrop, Panel2.DragDrop
        Dim a As New DXU
        ' Count 1 means only Panel2 is present, so the new block becomes the first one at the
        ' origin.
        If Panel1.Controls.Count = 1 Then
            a.Location = New System.Drawing.Point(0, 0)
            a.isFirst(True, CheckBox3.Checked)
            a.setLast(False)
        ElseIf Panel1.Controls.Count >= 7 Then
            Panel2.Visible = False
            Panel1.Controls.SetChildIndex(Panel2, Panel1.Controls.Count - 1)
            Return
        Else
            Dim Temp As Control = Panel1.Controls(Panel1.Controls.Count - 1)
            a.Location = New System.Drawing.Point(0, Temp.Location.Y + a.Height)
            a.isFirst(False, CheckBox3.Checked)
            a.setLast(False)

        End If

        ' Count is read before Add and includes Panel2, so the label is the 1-based position: with
        ' two blocks present the new one gets 3.
        a.setLabel1(Panel1.Controls.Count)

        ' Every block, whether created here, in delete_Click or in ReadValue, is wired to the same
        ' two handlers.
        AddHandler a.DeleteItem, AddressOf Delete_Item
        AddHandler a.myButton1_Click, AddressOf delete_Click

        Panel1.Controls.Add(a)
        Panel1.ScrollControlIntoView(a)
        Panel2.Visible = False
        ' Moves Panel2 back behind the block just added so it stays last.
        Panel1.Controls.SetChildIndex(Panel2, Panel1.Controls.Count - 1)

        Dim b As DXU
        ' Only the final block carries the last mark, and only while CheckBox3 is checked.
        For I = 0 To Panel1.Controls.Count - 2
            b = New DXU
            b = Panel1.Controls(I)
            If CheckBox3.Checked And I = Panel1.Controls.Count - 2 Then
                b.setLast(True)
            Else
                b.setLast(False)
            End If

        Next

        ' Count 4 is three blocks plus Panel2; CheckBox3 is offered only from three blocks up, the
        ' same threshold as ReadValue's Temp >= 3.
        If Panel1.Controls.Count >= 4 Then
            CheckBox3.Enabled = True
        Else
            CheckBox3.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' sender is the block whose button was clicked; its items' BoolList flags are cleared before
    ''' the block is removed.
    ''' </summary>
    Private Sub delete_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim a As DXU = sender
        ' The clicked block is the only one left, so it is replaced by an empty first block and
        ' Panel1 never ends up without one.
        If Panel1.Controls.Count <= 2 Then
            For I = 0 To a.getItem.Count - 1
                If a.getItem(I).mType = 0 Then
                    BoolList(a.getItem(I).mId) = False
                ElseIf a.getItem(I).mType = 1 Then
                    BoolList(a.getItem(I).mId + 16) = False
                ElseIf a.getItem(I).mType = 2 Then
                    BoolList(a.getItem(I).mId + 16 + 4) = False
                End If
            Next

            Panel1.Controls.Remove(a)

            Dim D As New DXU
            D.Location = New System.Drawing.Point(0, 0)
            D.isFirst(True, CheckBox3.Checked)
            D.setLast(False)
            ' Panel2 is the only child at this point, so the replacement is labelled 1.
            D.setLabel1(Panel1.Controls.Count)
            AddHandler D.DeleteItem, AddressOf Delete_Item
            AddHandler D.myButton1_Click, AddressOf delete_Click
            Panel1.Controls.Add(D)
            Panel1.ScrollControlIntoView(D)
            Panel2.Visible = False
            Panel1.Controls.SetChildIndex(Panel2, Panel1.Controls.Count - 1)

            Dim c As DXU
            For I = 0 To Panel1.Controls.Count - 2
                c = New DXU
                c = Panel1.Controls(I)
                If CheckBox3.Checked And I = Panel1.Controls.Count - 2 Then
                    c.setLast(True)
                Else
                    c.setLast(False)
                End If
            Next

        Else

            For I = 0 To a.getItem.Count - 1
                If a.getItem(I).mType = 0 Then
                    BoolList(a.getItem(I).mId) = False
                ElseIf a.getItem(I).mType = 1 Then
                    BoolList(a.getItem(I).mId + 16) = False
                ElseIf a.getItem(I).mType = 2 Then
                    BoolList(a.getItem(I).mId + 16 + 4) = False
                End If
            Next

            Panel1.Controls.Remove(a)

            ' Renumbers the remaining blocks from 1 and restacks them, each one its own height
            ' below the previous block.
            For I = 0 To Panel1.Controls.Count - 2
                Dim d As DXU
                d = Panel1.Controls(I)
                d.setLabel1(I + 1)
                If I = 0 Then
                    d.Location = New System.Drawing.Point(0, 0)
                    d.isFirst(True, CheckBox3.Checked)
                Else
                    Dim Temp As Control = Panel1.Controls(I - 1)
                    d.Location = New System.Drawing.Point(0, Temp.Location.Y + d.Height)
                End If

                If CheckBox3.Checked And I = Panel1.Controls.Count - 2 Then
                    d.setLast(True)
                Else
                    d.setLast(False)
                End If
            Next
            If Panel1.Controls.Count >= 4 Then
                CheckBox3.Enabled = True
            Else
                ' This branch also unchecks CheckBox3 when fewer than three blocks remain; the
                ' single-block branch above leaves CheckBox3 as it was.
                CheckBox3.Checked = False
                CheckBox3.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Asks each block in order to find and delete the target item and stops at the first block
    ''' that reports success.
    ''' </summary>
    Private Sub Delete_Item()
        Dim a As DXU
        For I = 0 To Panel1.Controls.Count - 2
            a = Panel1.Controls(I)
            If a.FindAndDelete Then
                Return
            End If
        Next
    End Sub


    Private Sub Panel2_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel2.DragLeave, Panel1.DragLeave
        Panel2.Visible = False
    End Sub


    Private Sub ReadValue()
        ' Any exception ends the load silently, leaving whatever blocks and flags were built so
        ' far.
        Try
            CheckBox1.Checked = readLevel(BigConfig_2400, 91, BigConfig_5000, 95)
            CheckBox2.Checked = readLevel(BigConfig_2400, 91, BigConfig_5500, 95)
            ' Word 91 holds the number of blocks.
            Dim Temp As UInt16 = BigConfig_2400.ConfigList(91).IndataValue
            If Temp >= 3 Then
                CheckBox3.Enabled = True
                CheckBox3.Checked = IIf(BigConfig_2400.ConfigList(97).IndataValue = 1, True, False)
            Else
                CheckBox3.Enabled = False
                CheckBox3.Checked = False
            End If
            CheckBox4.Checked = IIf(BigConfig_2400.ConfigList(113).IndataValue = 1, True, False)
            ' At most six blocks are created, whatever the count in word 91.
            For I As Integer = 1 To 6
                If Temp >= I Then

                    Dim Temp4 As DXU = New DXU
                    Temp4.Location = New System.Drawing.Point(0, Dxu1.Height * (I - 1))
                    If I = 1 Then
                        Temp4.isFirst(True, CheckBox3.Checked)
                    End If

                    Temp4.selfCount = I - 1
                    Temp4.setLabel1(Panel1.Controls.Count)
                    ' In Visual Basic + binds tighter than >>, so this shifts by 3 + I: block 1
                    ' reads bit 4 and block 6 reads bit 9, matching WriteValue's bit I + 4 for
                    ' zero-based I.
                    Temp4.setOut((BigConfig_2400.ConfigList(146).IndataValue >> 3 + I) Mod 2)

                    AddHandler Temp4.DeleteItem, AddressOf Delete_Item
                    AddHandler Temp4.myButton1_Click, AddressOf delete_Click
                    Panel1.Controls.Add(Temp4)
                    Panel1.ScrollControlIntoView(Temp4)

                    ' Words 110-112 hold two combo values each: odd blocks take the low byte, even
                    ' blocks the high byte, so 110 = &H0302 gives block 1 the value 2 and block 2
                    ' the value 3.
                    Dim Temp3 As Integer = 0
                    If I = 2 Then
                        Temp3 = BigConfig_2400.ConfigList(110).IndataValue >> 8
                    ElseIf I = 4 Then
                        Temp3 = BigConfig_2400.ConfigList(111).IndataValue >> 8
                    ElseIf I = 6 Then
                        Temp3 = BigConfig_2400.ConfigList(112).IndataValue >> 8
                    ElseIf I = 1 Then
                        Temp3 = BigConfig_2400.ConfigList(110).IndataValue Mod 256
                    ElseIf I = 3 Then
                        Temp3 = BigConfig_2400.ConfigList(111).IndataValue Mod 256
                    ElseIf I = 5 Then
                        Temp3 = BigConfig_2400.ConfigList(112).IndataValue Mod 256
                    End If
                    Temp4.setComboBox(Temp3)

                End If

            Next
            ' Panel2 is still at index 0, so the last child is the last block created.
            If CheckBox3.Checked Then
                Dim c As DXU = New DXU
                c = Panel1.Controls(Panel1.Controls.Count - 1)
                c.setLast(True)
            End If

            ' Moving Panel2 to the end shifts the blocks to indices 0 to Temp - 1, which the item
            ' loop below relies on.
            Panel1.Controls.SetChildIndex(Panel2, Panel1.Controls.Count - 1)
            Dim Temp1 As Control = Panel1.Controls(Panel1.Controls.Count - 1)
            Panel2.Location = New System.Drawing.Size(3, Temp1.Location.Y + Dxu1.Height)


            For I As Integer = 0 To 23
                BoolList(I) = False
            Next

            ' For block I, word 98 + 2I is a 16-bit mask of type 0 ids and word 99 + 2I holds type
            ' 1 ids in bits 0-3 and type 2 ids in bits 4-7; GenId = &H21 adds type 1 id 0 (flag
            ' 16) and type 2 id 1 (flag 21).
            For I As Integer = 0 To Temp - 1
                Dim BusId As UInt16 = BigConfig_2400.ConfigList(98 + I * 2).IndataValue
                Dim GenId As UInt16 = BigConfig_2400.ConfigList(99 + I * 2).IndataValue
                For J As Integer = 0 To 15
                    If ((BusId >> J) And &H1) = 1 Then

                        ' Declared As Object, so these member calls are resolved late at run time.
                        Dim Temp2 As Object = New ItemDXU
                        Temp2.mType = 0
                        Temp2.mId = J
                        Dim Temp6 As DXU = Panel1.Controls(I)
                        ' The new item's index is the block's current number of child controls.
                        Temp2.selfCount = Temp6.Controls.Count
                        Temp2.setContent(Temp2.mType, Temp2.mId)
                        Temp6 = Panel1.Controls(I)
                        Temp6.addItem(Temp2)
                        BoolList(Temp2.mId) = True
                    End If
                Next

                For J As Integer = 0 To 3
                    If ((GenId >> J) And &H1) = 1 Then

                        Dim Temp2 As Object = New ItemDXU
                        Temp2.mType = 1
                        Temp2.mId = J
                        Dim Temp6 As DXU = Panel1.Controls(I)
                        Temp2.selfCount = Temp6.Controls.Count
                        Temp2.setContent(Temp2.mType, Temp2.mId)
                        Temp6 = Panel1.Controls(I)
                        Temp6.addItem(Temp2)
                        BoolList(Temp2.mId + 16) = True

                    End If
                Next

                For J As Integer = 0 To 3
                    If ((GenId >> (J + 4)) And &H1) = 1 Then

                        Dim Temp2 As Object = New ItemDXU
                        Temp2.mType = 2
                        Temp2.mId = J
                        Dim Temp6 As DXU = Panel1.Controls(I)
                        Temp2.selfCount = Temp6.Controls.Count
                        Temp2.setContent(Temp2.mType, Temp2.mId)
                        Temp6 = Panel1.Controls(I)
                        Temp6.addItem(Temp2)
                        BoolList(Temp2.mId + 16 + 4) = True

                    End If
                Next

            Next
            ' The first block shows its switch only while the ring bus option is checked, as in
            ' CheckBox3_CheckedChanged.
            Dim D As DXU = Panel1.Controls(0)
            If CheckBox3.Checked = True Then
                D.setSwitchVis(True)
            Else
                D.setSwitchVis(False)
            End If

        Catch ex As Exception
        End Try
    End Sub


    Private Sub WriteValue()
        ' Any exception stops the save silently, leaving words written up to that point.
        Try

            ' The level settings are written only when UserQX is 9; other users leave them as they
            ' were.
            If NorleNix.Common.UserQX = 9 Then
                writeLevel(BigConfig_2400, 91, BigConfig_5000, 95, CheckBox1.Checked, 23)
                writeLevel(BigConfig_2400, 91, BigConfig_5500, 95, CheckBox2.Checked, 23)
            End If
            BigConfig_2400.ConfigList(97).IndataValue = IIf(CheckBox3.Checked, 1, 0)
            BigConfig_2400.ConfigList(113).IndataValue = IIf(CheckBox4.Checked, 1, 0)

            ' Clears all block words first, so slots of blocks no longer present read as zero, and
            ' a block without type 0 items keeps 0 in its 98 + 2I word.
            For I As Integer = 98 To 112
                BigConfig_2400.ConfigList(I).IndataValue = 0
            Next
            Dim Temp As UInt16
            Dim Temp2 As Integer
            Dim Temp1 As DXU
            ' Block count excluding Panel2; it becomes word 91, which ReadValue uses as its loop
            ' bound.
            Temp2 = Panel1.Controls.Count - 1
            Temp = 0
            BigConfig_2400.ConfigList(91).IndataValue = Temp2
            For I As Integer = 0 To Temp2 - 1
                Temp1 = Panel1.Controls(I)
                Dim Temp4 As UInt16 = BigConfig_2400.ConfigList(146).IndataValue
                ' Sets or clears bit I + 4 of word 146 from the block's out state and keeps every
                ' other bit; And &HF keeps the shift in the 0-15 range of a UInt16.
                Temp4 = IIf(Temp1.getOut(), Temp4 Or (1 << ((I + 4) And &HF)), Temp4 And (Not (1 << ((I + 4) And &HF))))
                BigConfig_2400.ConfigList(146).IndataValue = Temp4
                Dim a As List(Of ItemDXU) = Temp1.getList
                Dim Temp5 As UInt16 = 0
                Dim Temp6 As UInt16 = 0
                ' Bit I + 8 marks a block whose out state is off; for the first block it is set
                ' only with the ring bus checked.
                If Temp1.getOut = False Then
                    If I = 0 Then
                        If CheckBox3.Checked Then
                            Temp6 = Temp6 Or (1 << ((I + 8) And &HF))
                        End If
                    Else
                        Temp6 = Temp6 Or (1 << ((I + 8) And &HF))
                    End If
                End If

                BigConfig_2400.ConfigList(99 + I * 2).IndataValue = Temp6
                ' Item ids become bits: in block 1 with out off, a type 1 item with id 2 gives
                ' word 100 = &H0200 Or &H0004 = &H0204.
                For J As Integer = 0 To a.Count - 1
                    If a.Item(J).mType = 0 Then
                        Dim Temp7 As UInt16 = a.Item(J).mId
                        Temp5 = Temp5 Or (1 << (Temp7 And &HF))
                        BigConfig_2400.ConfigList(98 + I * 2).IndataValue = Temp5
                    ElseIf a.Item(J).mType = 1 Then
                        Dim Temp8 As UInt16 = a.Item(J).mId
                        Temp6 = Temp6 Or (1 << (Temp8 And &HF))
                        BigConfig_2400.ConfigList(99 + I * 2).IndataValue = Temp6
                    ElseIf a.Item(J).mType = 2 Then
                        Dim Temp9 As UInt16 = a.Item(J).mId
                        Temp6 = Temp6 Or (1 << ((Temp9 + 4) And &HF))
                        BigConfig_2400.ConfigList(99 + I * 2).IndataValue = Temp6
                    End If
                Next
            Next

            ' Packs combo values in pairs, the first of each pair in the low byte and the second
            ' shifted into the high byte; ReadValue returns them unchanged only for values 0-255.
            If Temp2 >= 1 Then
                Temp1 = Panel1.Controls(0)
                BigConfig_2400.ConfigList(110).IndataValue = Temp1.getComboBox
            End If

            If Temp2 >= 2 Then
                Temp1 = Panel1.Controls(1)
                BigConfig_2400.ConfigList(110).IndataValue = (Temp1.getComboBox << 8) + BigConfig_2400.ConfigList(110).IndataValue
            End If

            If Temp2 >= 3 Then
                Temp1 = Panel1.Controls(2)
                BigConfig_2400.ConfigList(111).IndataValue = Temp1.getComboBox
            End If

            If Temp2 >= 4 Then
                Temp1 = Panel1.Controls(3)
                BigConfig_2400.ConfigList(111).IndataValue = (Temp1.getComboBox << 8) + BigConfig_2400.ConfigList(111).IndataValue
            End If

            If Temp2 >= 5 Then
                Temp1 = Panel1.Controls(4)
                BigConfig_2400.ConfigList(112).IndataValue = Temp1.getComboBox
            End If

            If Temp2 >= 6 Then
                Temp1 = Panel1.Controls(5)
                BigConfig_2400.ConfigList(112).IndataValue = (Temp1.getComboBox << 8) + BigConfig_2400.ConfigList(112).IndataValue
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Closing the form always saves, whatever ReadValueFlag holds.
    ''' </summary>
    Private Sub SinglePic_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    ''' <summary>
    ''' Picks the captions from NorleNix.Common.Language, with English used for any language other
    ''' than the two Chinese variants.
    ''' </summary>
    Sub Linguister()
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then

            CheckBox1.Text = "技术员"
            CheckBox2.Text = "操作员"
            CheckBox4.Text = "自动环网合闸使能"
            CheckBox3.Text = "环形母排使能"
            Label2.Text = "母排" & vbCrLf & "(拖动添加)"
            Label3.Text = "机组" & vbCrLf & "(拖动添加)"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then

            CheckBox1.Text = "技術員"
            CheckBox2.Text = "操作員"
            CheckBox4.Text = "自動環網合閘使能"
            CheckBox3.Text = "環形母排使能"
            Label2.Text = "母排" & vbCrLf & "(拖動添加)"
            Label3.Text = "機組" & vbCrLf & "(拖動添加)"
        Else

            CheckBox1.Text = "Technician"
            CheckBox2.Text = "Operator"
            CheckBox4.Text = "Auto Ring Close"
            CheckBox3.Text = "Ring Bus"
            Label2.Text = "Bus" & vbCrLf & "(Drag to Add)"
            Label3.Text = "Gens" & vbCrLf & "(Drag to Add)"

        End If

    End Sub

    ''' <summary>
    ''' Reapplies the ring bus state to every block: the first-block mode, the last-block mark and
    ''' the switch visibility.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        ' Count above 1 means at least one block exists besides Panel2.
        If Panel1.Controls.Count > 1 Then
            Dim a As DXU = Panel1.Controls(0)
            a.isFirst(True, CheckBox3.Checked)
        End If
        For I As Integer = 0 To Panel1.Controls.Count - 2
            Dim b As New DXU
            b = Panel1.Controls(I)
            If CheckBox3.Checked And I = Panel1.Controls.Count - 2 Then
                b.setLast(True)
            Else
                b.setLast(False)
            End If
            ' Only the first block's switch follows the check box; every other block always shows
            ' its switch.
            If I = 0 Then
                If CheckBox3.Checked Then
                    b.setSwitchVis(True)
                Else
                    b.setSwitchVis(False)
                End If
            Else
                b.setSwitchVis(True)
            End If


        Next
    End Sub
End Class
