' Shows two rows of DargLabel tiles, Panel1 with UpList and Panel2 with DownList, each row holding
' at most three tiles, and each tile carries a type (0, 1 or 2) and an ID picked in a Frm_Selet
' dialog. A drop, or a row click after PlaceOnClick is set, opens the dialog and rejects a type/ID
' pair already on either row, then appends the tile. Clicking a tile's button reopens the dialog
' to change or delete that tile, and the row is then rebuilt. The chosen pair passes through the
' shared Define_HPM6_PPU.mTypeIndex and mIDIndex, which are read right after ShowDialog returns. A
' combo box keeps a switch count of 0 to 2, and a PictureBox2 click is passed on as
' myButton1_Click.
Imports NorleNix.Common
Public Class DragMain


    Dim l As DargLabel

    ''' <summary>
    ''' Mirrors the tiles of Panel1 in display order; the edit handler finds a tile here by its
    ''' mIndex, so the two must stay in step.
    ''' </summary>
    Public UpList As New List(Of DargLabel)


    ''' <summary>
    ''' Same role as UpList for Panel2; both lists are scanned together when checking for duplicate
    ''' pairs.
    ''' </summary>
    Public DownList As New List(Of DargLabel)

    Dim ZhuC As UInt16
    Dim ZhouC As UInt16
    Dim AnC As UInt16

    ''' <summary>
    ''' Scratch lists refilled on every drop, with the IDs of all tiles of type 0, 1 or 2 across
    ''' both rows; they are only valid during that drop.
    ''' </summary>
    Public ZhuList As New List(Of UInt16)
    Public ZhouList As New List(Of UInt16)

    Public AnList As New List(Of UInt16)

    Public deleCount As UInt16 = 0

    ''' <summary>
    ''' Raised by OnMyButton1_Click when PictureBox2 is clicked, with this control as sender.
    ''' </summary>
    Public Event myButton1_Click As EventHandler


    Public Sub New()
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Mirrors ComboBox1.SelectedIndex; the combo offers only 0, 1 and 2.
    ''' </summary>
    Public SwitchCount As UInt16 = 0


    Private Sub DragMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Add("0")

        ComboBox1.Items.Add("1")

        ComboBox1.Items.Add("2")


        ' Applies a SwitchCount set before loading, once the three items exist to select from.
        ComboBox1.SelectedIndex = SwitchCount

    End Sub

    ''' <summary>
    ''' Accepts a drag into either row only when it carries a DargLabel; anything else shows the
    ''' no-drop cursor.
    ''' </summary>
    Private Sub Panel1_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragEnter, Panel2.DragEnter
        If e.Data.GetDataPresent(GetType(DargLabel)) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Set by a click on a palette item of the layout page (Frm_DrawPic): the next click on a row
    ''' places a tile there as a drop does, since Mono starts no drag and drop.
    ''' </summary>
    Public Shared PlaceOnClick As Boolean

    ''' <summary>
    ''' Click placement for a row: it works only once per PlaceOnClick, and it runs the same code as
    ''' a drop.
    ''' </summary>
    Private Sub Panel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel1.Click, Panel2.Click
        If Not PlaceOnClick Then Exit Sub
        ' Cleared before the dialog opens, so a second row click does not place a second tile.
        PlaceOnClick = False
        ' The drop handlers never read e, so passing Nothing is enough.
        If sender Is Panel1 Then Panel1_DragDrop(sender, Nothing) Else Panel2_DragDrop(sender, Nothing)
    End Sub

    Private Sub Panel1_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel1.DragDrop
        Try
            l = New DargLabel
            ' With three tiles already present (Count = 3 > 2), the drop is refused before the
            ' dialog is shown.
            If Panel1.Controls.Count > 2 Then
                MsgBox("max is 3")
                Exit Sub
            End If

            ' Rebuilds the per-type ID lists from both rows, so a pair is unique across the whole
            ' control and not just within one row.
            ZhuList.Clear()
            ZhouList.Clear()
            AnList.Clear()
            For i As Integer = 0 To UpList.Count - 1
                Dim dl As DargLabel = UpList(i)
                If dl.mType = 0 Then
                    ZhuList.Add(dl.mID)
                ElseIf dl.mType = 1 Then
                    ZhouList.Add(dl.mID)
                ElseIf dl.mType = 2 Then
                    AnList.Add(dl.mID)
                Else

                End If
            Next

            For i As Integer = 0 To DownList.Count - 1
                Dim dl As DargLabel = DownList(i)
                If dl.mType = 0 Then
                    ZhuList.Add(dl.mID)
                ElseIf dl.mType = 1 Then
                    ZhouList.Add(dl.mID)
                ElseIf dl.mType = 2 Then
                    AnList.Add(dl.mID)
                Else

                End If
            Next


            Dim ddl As New Frm_Selet
            Dim dr As DialogResult = ddl.ShowDialog
            ddl.Dispose()

            ' Cancel or No adds nothing. A type outside 0 to 2 falls through without any duplicate
            ' check.
            If dr = DialogResult.OK Then
                If Define_HPM6_PPU.mTypeIndex = 0 Then
                    If ZhuList.Contains(Define_HPM6_PPU.mIDIndex) Then
                        MsgBox("already has")
                        Exit Sub
                    End If
                ElseIf Define_HPM6_PPU.mTypeIndex = 1 Then
                    If ZhouList.Contains(Define_HPM6_PPU.mIDIndex) Then
                        MsgBox("already has")
                        Exit Sub
                    End If
                ElseIf Define_HPM6_PPU.mTypeIndex = 2 Then
                    If AnList.Contains(Define_HPM6_PPU.mIDIndex) Then
                        MsgBox("already has")
                        Exit Sub
                    End If
                Else

                End If

                l.mType = Define_HPM6_PPU.mTypeIndex
                l.mID = Define_HPM6_PPU.mIDIndex

                ' New tiles go at the end: with two tiles present, mIndex becomes 2 and the tile
                ' sits at x = 2 * 90 = 180.
                l.mIndex = Panel1.Controls.Count
                l.setContent()

                l.Location = New System.Drawing.Point(Panel1.Controls.Count * 90, 0)
                Panel1.Controls.Add(l)

                UpList.Add(l)
                ' Edits on this tile route to btClick, which works only on UpList and Panel1.
                AddHandler l.myButton1_Click, AddressOf btClick
            ElseIf dr = DialogResult.No Then

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Edits or deletes one top-row tile. OK keeps the new pair unless another tile already holds
    ''' it, No removes the tile, and every outcome rebuilds Panel1.
    ''' </summary>
    Private Sub btClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myb As DargLabel = CType(sender, DargLabel)
        Dim k As UInt16 = myb.mIndex

        Dim ss As New Frm_Selet
        Dim Index As Integer = 0
        ' Finds the list position whose mIndex matches the clicked tile; if none matches, Index
        ' stays 0 and the first tile is edited.
        For i As Integer = 0 To UpList.Count - 1
            Dim l As DargLabel = UpList(i)
            If myb.mIndex = l.mIndex Then
                Index = i
            End If
        Next
        ' Seeds the shared selection with the tile's current pair before the dialog opens, so an
        ' OK with no change keeps that pair.
        Define_HPM6_PPU.mTypeIndex = UpList(Index).mType
        Define_HPM6_PPU.mIDIndex = UpList(Index).mID
        Dim dr As DialogResult = ss.ShowDialog
        ss.Dispose()

        If dr = DialogResult.OK Then
            ' The tile itself is excluded, so confirming its own pair is not reported as a
            ' duplicate.
            If PairUsedElsewhere(UpList(Index)) Then
                MsgBox("already has")
                Exit Sub
            End If
            UpList(Index).mType = Define_HPM6_PPU.mTypeIndex
            UpList(Index).mID = Define_HPM6_PPU.mIDIndex
        ElseIf dr = DialogResult.No Then
            ' The handler is detached first so the removed tile cannot call back into this
            ' control.
            Dim gone As DargLabel = UpList(Index)
            RemoveHandler gone.myButton1_Click, AddressOf btClick
            UpList.RemoveAt(Index)
            ' Disposal is queued until after this handler, which runs inside the tile's own click
            ' event, has returned.
            Me.BeginInvoke(New MethodInvoker(AddressOf gone.Dispose))
        End If

        ' Re-adds the remaining tiles in list order and renumbers mIndex to match. After deleting
        ' the middle of three tiles, the last one moves to mIndex 1 at x = 90.
        Panel1.Controls.Clear()
        For i As Integer = 0 To UpList.Count - 1
            UpList(i).mIndex = i
            UpList(i).Location = New System.Drawing.Point(Panel1.Controls.Count * 90, 0)
            UpList(i).setContent()
            Panel1.Controls.Add(UpList(i))
        Next
    End Sub


    ''' <summary>
    ''' True when any tile other than self in either row already holds the dialog's type/ID pair.
    ''' Types outside 0 to 2 never count as taken.
    ''' </summary>
    Private Function PairUsedElsewhere(ByVal self As DargLabel) As Boolean
        If Define_HPM6_PPU.mTypeIndex <> 0 AndAlso Define_HPM6_PPU.mTypeIndex <> 1 AndAlso Define_HPM6_PPU.mTypeIndex <> 2 Then Return False
        For Each dl As DargLabel In UpList
            If dl IsNot self AndAlso dl.mType = Define_HPM6_PPU.mTypeIndex AndAlso dl.mID = Define_HPM6_PPU.mIDIndex Then Return True
        Next
        For Each dl As DargLabel In DownList
            If dl IsNot self AndAlso dl.mType = Define_HPM6_PPU.mTypeIndex AndAlso dl.mID = Define_HPM6_PPU.mIDIndex Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Same flow as Panel1_DragDrop, applied to Panel2 and DownList, with the duplicate check still
    ''' spanning both rows.
    ''' </summary>
    Private Sub Panel2_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Panel2.DragDrop
        Try
            l = New DargLabel
            If Panel2.Controls.Count > 2 Then
                MsgBox("max is 3")
                Exit Sub
            End If
            ZhuList.Clear()
            ZhouList.Clear()
            AnList.Clear()
            For i As Integer = 0 To UpList.Count - 1
                Dim dl As DargLabel = UpList(i)
                If dl.mType = 0 Then
                    ZhuList.Add(dl.mID)
                ElseIf dl.mType = 1 Then
                    ZhouList.Add(dl.mID)
                ElseIf dl.mType = 2 Then
                    AnList.Add(dl.mID)
                Else

                End If
            Next

            For i As Integer = 0 To DownList.Count - 1
                Dim dl As DargLabel = DownList(i)
                If dl.mType = 0 Then
                    ZhuList.Add(dl.mID)
                ElseIf dl.mType = 1 Then
                    ZhouList.Add(dl.mID)
                ElseIf dl.mType = 2 Then
                    AnList.Add(dl.mID)
                Else

                End If
            Next

            Dim ddl As New Frm_Selet
            Dim dr As DialogResult = ddl.ShowDialog
            ddl.Dispose()

            If dr = DialogResult.OK Then
                If Define_HPM6_PPU.mTypeIndex = 0 Then
                    If ZhuList.Contains(Define_HPM6_PPU.mIDIndex) Then
                        MsgBox("already has")
                        Exit Sub
                    End If
                ElseIf Define_HPM6_PPU.mTypeIndex = 1 Then
                    If ZhouList.Contains(Define_HPM6_PPU.mIDIndex) Then
                        MsgBox("already has")
                        Exit Sub
                    End If
                ElseIf Define_HPM6_PPU.mTypeIndex = 2 Then
                    If AnList.Contains(Define_HPM6_PPU.mIDIndex) Then
                        MsgBox("already has")
                        Exit Sub
                    End If
                Else

                End If

                l.mType = Define_HPM6_PPU.mTypeIndex
                l.mID = Define_HPM6_PPU.mIDIndex
                l.mIndex = Panel2.Controls.Count
                l.setContent()

                l.Location = New System.Drawing.Point(Panel2.Controls.Count * 90, 0)
                Panel2.Controls.Add(l)

                DownList.Add(l)

                ' Bottom-row tiles route to btClickDown, so each row's edit handler touches only
                ' its own list and panel.
                AddHandler l.myButton1_Click, AddressOf btClickDown
            ElseIf dr = DialogResult.No Then

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Bottom-row counterpart of btClick, working on DownList and Panel2.
    ''' </summary>
    Private Sub btClickDown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myb As DargLabel = CType(sender, DargLabel)
        Dim k As UInt16 = myb.mIndex

        Dim ss As New Frm_Selet
        Dim Index As Integer = 0
        For i As Integer = 0 To DownList.Count - 1
            Dim l As DargLabel = DownList(i)
            If myb.mIndex = l.mIndex Then
                Index = i
            End If
        Next
        Define_HPM6_PPU.mTypeIndex = DownList(Index).mType
        Define_HPM6_PPU.mIDIndex = DownList(Index).mID
        Dim dr As DialogResult = ss.ShowDialog
        ss.Dispose()

        If dr = DialogResult.OK Then
            If PairUsedElsewhere(DownList(Index)) Then
                MsgBox("already has")
                Exit Sub
            End If
            DownList(Index).mType = Define_HPM6_PPU.mTypeIndex
            DownList(Index).mID = Define_HPM6_PPU.mIDIndex
        ElseIf dr = DialogResult.No Then
            Dim gone As DargLabel = DownList(Index)
            RemoveHandler gone.myButton1_Click, AddressOf btClickDown
            DownList.RemoveAt(Index)
            Me.BeginInvoke(New MethodInvoker(AddressOf gone.Dispose))
        End If

        ' Rebuilds Panel2 from DownList and renumbers mIndex to each tile's position, as btClick
        ' does for the top row.
        Panel2.Controls.Clear()
        For i As Integer = 0 To DownList.Count - 1
            DownList(i).mIndex = i
            DownList(i).Location = New System.Drawing.Point(Panel2.Controls.Count * 90, 0)
            DownList(i).setContent()
            Panel2.Controls.Add(DownList(i))
        Next
    End Sub


    ''' <summary>
    ''' Shows or hides the switch-count picture and combo box together.
    ''' </summary>
    Public Sub KaiGuanShow(ByVal show As Boolean)
        PictureBox1.Visible = show
        ComboBox1.Visible = show
    End Sub

    Public Sub setDeleCount(ByVal count As UInt16)
        deleCount = count
    End Sub

    ''' <summary>
    ''' Passes this control as sender, so a listener handling several instances can tell which one
    ''' was clicked.
    ''' </summary>
    Protected Overridable Sub OnMyButton1_Click(ByRef e As System.EventArgs)
        RaiseEvent myButton1_Click(Me, e)
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        OnMyButton1_Click(e)
    End Sub
    ''' <summary>
    ''' Creates new tiles copying type, ID and mIndex from the given lists and appends them to the
    ''' rows; it clears nothing, checks no three-tile limit and no duplicates, and swallows any
    ''' exception.
    ''' </summary>
    Public Sub fullContent(ByVal UL As List(Of DargLabel), ByVal DList As List(Of DargLabel))
        Dim dl As DargLabel
        Try
            For i As Integer = 0 To UL.Count - 1
                dl = New DargLabel
                dl.mType = UL(i).mType
                dl.mIndex = UL(i).mIndex
                dl.mID = UL(i).mID
                dl.setContent()

                ' Position comes from the current control count, while mIndex is copied from the
                ' source tile, so the edit handlers match tiles correctly only when the source
                ' mIndex values are 0, 1, 2 in order.
                dl.Location = New System.Drawing.Point(Panel1.Controls.Count * 90, 0)
                Panel1.Controls.Add(dl)

                UpList.Add(dl)
                AddHandler dl.myButton1_Click, AddressOf btClick
            Next

            For i As Integer = 0 To DList.Count - 1
                dl = New DargLabel
                dl.mType = DList(i).mType
                dl.mIndex = DList(i).mIndex
                dl.mID = DList(i).mID
                dl.setContent()
                dl.Location = New System.Drawing.Point(Panel2.Controls.Count * 90, 0)

                Panel2.Controls.Add(dl)
                DownList.Add(dl)
                AddHandler dl.myButton1_Click, AddressOf btClickDown
            Next
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Keeps SwitchCount in step with user changes.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        SwitchCount = ComboBox1.SelectedIndex
    End Sub

    Public Function getSwitchCount() As UInt16
        Return SwitchCount
    End Function

    ''' <summary>
    ''' Setting SelectedIndex also fires SelectedIndexChanged, which stores the same value; the
    ''' explicit assignment keeps SwitchCount right even if the index does not change.
    ''' </summary>
    Public Sub setSwitchCount(ByVal index As UInt16)
        ComboBox1.SelectedIndex = index
        SwitchCount = index
    End Sub


    Private Sub ComboBox1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.MouseEnter
        Dim mstring As String = ""
        Dim me1 As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
        me1.Cursor = System.Windows.Forms.Cursors.Hand
        ' The tooltip text follows the global Language setting. For any other language the string
        ' stays empty.
        If Language = _Language.简体中文 Then
            mstring = "母排串联开关数"
        ElseIf Language = _Language.英文 Then
            mstring = "Switch Number"
        End If
        ToolTip1.SetToolTip(me1, mstring)



    End Sub

    ''' <summary>
    ''' Hides the tooltip as the pointer leaves, so it does not linger over the row.
    ''' </summary>
    Private Sub ComboBox1_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox1.MouseLeave
        Dim me1 As System.Windows.Forms.ComboBox = CType(sender, System.Windows.Forms.ComboBox)
        me1.Cursor = System.Windows.Forms.Cursors.Hand
        ToolTip1.Hide(me1)
    End Sub

End Class
