''' <summary>
''' Builds a horizontal strip of DragMain cards inside Panel1, either from configuration values when
''' the form loads or from drag-and-drop, and offers test buttons that call ReadWriteData over UDP.
''' Each card's deleCount is kept equal to its index in Panel1.Controls, because delete_Click
''' removes by that index and then renumbers every remaining card. Panel1 grows by 395 for each card
''' added and shrinks by 395 for each card deleted. MouseIsDown is shared by both label drag
''' starters, so a press on one label and a move on the other can start a drag.
''' </summary>
Public Class Frm_Test
    Dim MouseIsDown As Boolean = False

    Private Sub Panel1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragEnter
        ' Only a DragMain payload is accepted; any other dragged data gets no drop effect.
        If Not e.Data.GetDataPresent(GetType(DragMain)) Then
            'data not in right format, so not allow drop操作
            e.Effect = DragDropEffects.None
        Else
            e.Effect = DragDropEffects.Copy 'allow drop 操作
        End If
    End Sub

    Private Sub Panel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragDrop
        Dim m As New DragMain
        ' Cards dropped here sit 390 apart, e.g. the third card (count 2) lands at x = 780.
        m.Location = New System.Drawing.Point(Panel1.Controls.Count * 390, 0)
        ' The count is read before Add, so the new card's index equals its future position in
        ' Controls.
        m.setDeleCount(Panel1.Controls.Count)
        ' The first card in the strip is shown with KaiGuanShow(False) and every later card with
        ' True.
        If Panel1.Controls.Count = 0 Then
            m.KaiGuanShow(False)
        Else
            m.KaiGuanShow(True)
        End If

        AddHandler m.myButton1_Click, AddressOf delete_Click

        Panel1.Controls.Add(m)
        Panel1.Width += 395
    End Sub

    Private Sub delete_Click(sender As Object, e As System.EventArgs)
        Dim d As DragMain = CType(sender, DragMain)
        ' This works only while deleCount matches the card's position, which the loop below
        ' restores after each removal.
        Panel1.Controls.RemoveAt(d.deleCount)
        RemoveHandler d.myButton1_Click, AddressOf delete_Click
        d.Dispose()

        For i = 0 To Panel1.Controls.Count - 1 Step 1
            Dim m As DragMain = CType(Panel1.Controls(i), DragMain)
            m.setDeleCount(i)
            m.Location = New System.Drawing.Point(i * 390, 0)
            ' After a delete, whichever card is now first switches to KaiGuanShow(False); the
            ' other cards keep their earlier setting.
            If i = 0 Then
                m.KaiGuanShow(False)
            End If
        Next

        Panel1.Width -= 395

    End Sub

    Private Sub Label1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseDown
        MouseIsDown = True
    End Sub

    Private Sub Label1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label1.MouseMove
        If MouseIsDown = True Then
            DargLabel1.DoDragDrop(DargLabel1, DragDropEffects.Copy) 'begin drag
        End If
        ' The flag is cleared on any move, so only the first move after a press starts a drag.
        MouseIsDown = False
    End Sub

    Private Sub DargLabel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown
        MouseIsDown = True
    End Sub

    Private Sub DargLabel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove
        If MouseIsDown = True Then
            DragMain1.DoDragDrop(DragMain1, DragDropEffects.Copy) 'begin drag
        End If
        MouseIsDown = False
    End Sub

    Private Sub DargLabel1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DargLabel1.DoubleClick
        MsgBox("aaa")
    End Sub

    Private Sub DargLabel1_myButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DargLabel1.myButton1_Click
        MsgBox("bbb")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Writes the values 0 to 499 to addresses 3000 to 3499 with code 6, reporting each failed
        ' address before the closing message.
        For i = 0 To 499 Step 1
            If False = ReadWriteData(HPMPort.UDP, 6, i + 3000, i, Nothing, -1, -1) Then
                MsgBox("failed" & (3000 + i))
            End If
        Next
        MsgBox("Success")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim d As String = TextBox1.Text
        ' On success the first InData entry is copied to TextBox3.
        If True = ReadWriteData(HPMPort.UDP, 3, d, 1, Nothing, -1, -1) Then
            TextBox3.Text = InData(0)
        End If
    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim d As String = TextBox1.Text
        Dim s As String = TextBox2.Text
        Call ReadWriteData(HPMPort.UDP, 6, d, s, Nothing, -1, -1)
    End Sub

    Private Sub Frm_Test_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadValue()
    End Sub
    Public Sub ReadValue()
        ' ConfigList(91) holds the card count, so a count of 0 gives -1 and the loop does not run.
        Dim CardCount As Integer = BigConfig_2400.ConfigList(91).IndataValue - 1
        For tgIndex = 0 To CardCount Step 1
            Dim tgLabelList As New List(Of DargLabel)
            Dim tgDinLabelList As New List(Of DargLabel)
            Dim tgNewTarget As New DragMain
            ' Each card has two config entries, so card tgIndex 1 reads entries 100 and 101.
            Dim Fg As UShort = BigConfig_2400.ConfigList(98 + tgIndex * 2).IndataValue
            Dim DinFg As UShort = BigConfig_2400.ConfigList(99 + tgIndex * 2).IndataValue
            For i = 0 To 15 Step 1
                ' Each set bit of Fg makes a type-0 label with mID equal to the bit number, e.g.
                ' Fg = &H0005 gives mID 0 and 2 with mIndex 0 and 1.
                If ((Fg >> (i And &HF)) And &H1) = 1 Then
                    Dim indarr As New DargLabel()
                    indarr.mID = i
                    indarr.mType = 0
                    indarr.mIndex = tgLabelList.Count
                    tgLabelList.Add(indarr)
                End If
            Next
            For i = 0 To 3 Step 1
                ' Bits 0 to 3 of DinFg make type-1 labels and bits 4 to 7 make type-2 labels with
                ' mID rebased to 0; e.g. &H12 gives type 1 mID 1, then type 2 mID 0.
                If ((DinFg >> (i And &HF)) And &H1) = 1 Then
                    Dim outarr As New DargLabel()
                    outarr.mID = i
                    outarr.mType = 1
                    ' mIndex counts along one shared list, so type-2 labels continue the numbering
                    ' after the type-1 labels.
                    outarr.mIndex = tgDinLabelList.Count
                    tgDinLabelList.Add(outarr)
                End If
            Next
            For i = 4 To 7 Step 1
                If ((DinFg >> (i And &HF)) And &H1) = 1 Then
                    Dim outarr As New DargLabel()
                    outarr.mID = i - 4
                    outarr.mType = 2
                    outarr.mIndex = tgDinLabelList.Count
                    tgDinLabelList.Add(outarr)
                End If
            Next
            ''根据数量绘制图形

            tgNewTarget.fullContent(tgDinLabelList, tgLabelList)
            ' Placement and numbering follow the same rules as a dropped card, so cards from
            ' configuration and dropped cards share one index sequence.
            tgNewTarget.Location = New System.Drawing.Point(Panel1.Controls.Count * 390, 0)
            tgNewTarget.setDeleCount(Panel1.Controls.Count)
            If Panel1.Controls.Count = 0 Then
                tgNewTarget.KaiGuanShow(False)
            Else
                tgNewTarget.KaiGuanShow(True)
            End If
            Panel1.Controls.Add(tgNewTarget)

            AddHandler tgNewTarget.myButton1_Click, AddressOf delete_Click

            Panel1.Width += 395

        Next

    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Val reads an empty or non-numeric TextBox5 as 0, a level without rights.
        NorleNix.Common.UserQX = Val(TextBox5.Text)
    End Sub

End Class
