Imports NorleNix.Common

''' <summary>
''' One output of a rung (the coil at the right end). PLC_Information keeps a rung's outputs in
''' PLC_OUT_NodeList and places them one below the other.
''' </summary>
Public Class PLC_OUT_Node
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Shared by every output of every rung, so only one output is the current selection at a time;
    ''' OUT_MouseDown sets it.
    ''' </summary>
    Public Shared CurrentOUT As PLC_OUT_Node   '当前选中的输出

    ''' <summary>
    ''' Only the value field that belongs to OUTType is meaningful. FromRow fills it and SetText
    ''' reads it, and CommRT reuses CounterValue.
    ''' </summary>
    Public OUTType As Enum_OutType
    Public FlagValue As UShort
    Public CounterValue As Byte
    Public TimerValue As Byte
    Public FunValue As Byte
    Public AlarmValue As UShort
    Public ParaAddress As UShort
    Public ParaValue As UShort

    Public WithEvents LblTop As New Label
    Public WithEvents PicCoil As New PictureBox

    Public Sub New()
        Me.Size = New Size(150, 79)
        Me.BackColor = Color.Transparent
        LblTop.AutoSize = False
        LblTop.TextAlign = ContentAlignment.BottomLeft
        LblTop.SetBounds(30, 0, 120, 24)
        LblTop.Font = New Font("宋体", 9.0!)
        PicCoil.SetBounds(0, 24, 60, 28)
        Me.Controls.Add(LblTop)
        Me.Controls.Add(PicCoil)
    End Sub

    Private Sub PicCoil_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles PicCoil.Paint
        Using pen As New Pen(Color.Black, 3)
            ' With PicCoil.Top at 24 this gives y = 14 inside PicCoil, which is 38 in the node's
            ' own coordinates, so the lead-in wire sits at a fixed height on the node.
            Dim y As Integer = 37 + 1 - PicCoil.Top
            e.Graphics.DrawLine(pen, 0, y, 28, y)
            ' Two 16-pixel-wide arcs form the coil. Start 90 with sweep 180 draws the left half
            ' from x 28, and start 270 draws the right half from x 40. Their height is
            ' PicCoil.Height - 4, which is 24 for the 28-pixel box.
            e.Graphics.DrawArc(pen, 28, 2, 16, PicCoil.Height - 4, 90, 180)
            e.Graphics.DrawArc(pen, 40, 2, 16, PicCoil.Height - 4, 270, 180)
        End Using
    End Sub

    ''' <summary>The text shown above the coil: the output type and its number.</summary>
    Public Sub SetText()
        Dim name As String = Common_HPM6.GetLanString(OUTType, PLC_Define.Str_OUTType_C, PLC_Define.Str_OUTType_TW, PLC_Define.Str_OUTType_E)
        Select Case OUTType
            Case Enum_OutType.SetFlag, Enum_OutType.ResetFlag, Enum_OutType.ToggleFlag, Enum_OutType.DriveFlag
                ' Flag, counter, timer and function numbers are stored 0-based and shown 1-based;
                ' for example, FlagValue 0 shows as "Set Flag 1" in English.
                LblTop.Text = name & " " & (FlagValue + 1)
            Case Enum_OutType.IncrementCounter, Enum_OutType.DecrementCounter, Enum_OutType.ResetCounter, Enum_OutType.CommRT
                LblTop.Text = name & " " & (CounterValue + 1)
            Case Enum_OutType.TimerDelay, Enum_OutType.CycleTimer
                LblTop.Text = name & " " & (TimerValue + 1)
            Case Enum_OutType.TriggerFunction
                LblTop.Text = name & " " & (FunValue + 1)
            Case Enum_OutType.ResetAlarm
                ' The alarm code is shown as stored, without the +1.
                LblTop.Text = name & " " & AlarmValue
            Case Enum_OutType.Parameter
                ' A parameter output shows address and value, such as "P12->300", with no type
                ' name.
                LblTop.Text = "P" & ParaAddress & "->" & ParaValue
            Case Else
                LblTop.Text = name
        End Select
    End Sub

    Public Sub SetNodeColor(ByVal c As Enum_NodeColor)
        Select Case c
            Case Enum_NodeColor.Red
                Me.BackColor = Color.LightCoral
            Case Enum_NodeColor.Blue
                Me.BackColor = Color.LightSkyBlue
            Case Else
                Me.BackColor = Color.Transparent
        End Select
    End Sub

    ''' <summary>Takes this output out of its rung and redraws the rung.</summary>
    Public Sub DeleteMyself()
        ' When the parent is not a Panel, the node is only disposed and no rung list is updated.
        Dim pnl As Panel = TryCast(Me.Parent, Panel)
        If pnl IsNot Nothing Then
            ' The rung is looked up by its panel first, then the node is removed from the panel
            ' and then from the rung's output list. The rung is redrawn from the root of its first
            ' leaf so the remaining outputs are placed again; a rung with no leaf is not redrawn.
            Dim info = PLC_Information.FindInfoClass(pnl)
            pnl.Controls.Remove(Me)
            If info IsNot Nothing Then
                info.DeleteFromOUTList(Me)
                Dim first = info.FirstLeafNode
                If first IsNot Nothing Then PLC_Condition_Node.DrawRung(info, first.RootNode)
            End If
        End If
        ' Runs in every case, after the node has left its rung.
        Me.Dispose()
    End Sub

    Private Sub OUT_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown, LblTop.MouseDown, PicCoil.MouseDown
        ' Clears the previous selection before this output becomes CurrentOUT and is coloured
        ' blue.
        CommonFun.SetCurrentNodeNothing()
        CurrentOUT = Me
        SetNodeColor(Enum_NodeColor.Blue)
    End Sub

    Private Sub OUT_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DoubleClick, LblTop.DoubleClick, PicCoil.DoubleClick
        ' The editor receives the node through EditNode. Using disposes the dialog once the modal
        ' call returns.
        Using frm As New Frm_PLC_OUT
            frm.EditNode = Me
            frm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Fills the output from a rung row (byte 3 = 8): byte 4 is the category and byte 7 the mode
    ''' within it, as Frm_PLC.WriteValue writes them.
    ''' </summary>
    Public Sub FromRow(ByVal d(,) As Byte, ByVal i As Integer)
        ' The row uses byte 4 for the category, bytes 5 and 6 for a 16-bit value with the low byte
        ' first, byte 7 for the mode, and bytes 8 and 9 for the parameter value. For example, byte
        ' 5 = 44 and byte 6 = 1 give 300.
        Dim cat As Byte = d(i, 4)
        Dim mode As Byte = d(i, 7)
        Dim v16 As UShort = CUShort(d(i, 6) * 256 + d(i, 5))
        Select Case cat
            Case 0
                ' Modes 0 to 3 map to the four flag types in order, and any larger mode becomes
                ' the fourth. This requires the flag types to be consecutive in Enum_OutType,
                ' starting at SetFlag.
                OUTType = Enum_OutType.SetFlag + Math.Min(mode, 3)
                FlagValue = v16
            Case 1
                ' Modes 0 to 2 give increment, decrement and reset, and larger modes are clamped
                ' to reset. Counter, timer, function and CommRT numbers use only byte 5.
                OUTType = Enum_OutType.IncrementCounter + Math.Min(mode, 2)
                CounterValue = d(i, 5)
            Case 2
                OUTType = Enum_OutType.TimerDelay
                TimerValue = d(i, 5)
            Case 3
                OUTType = Enum_OutType.TriggerFunction
                FunValue = d(i, 5)
            Case 4
                OUTType = Enum_OutType.ResetAlarm
                AlarmValue = v16
            Case 5
                OUTType = Enum_OutType.Parameter
                ParaAddress = v16
                ParaValue = CUShort(d(i, 9) * 256 + d(i, 8))
            Case 6
                OUTType = Enum_OutType.CycleTimer
                TimerValue = d(i, 5)
            Case 7
                OUTType = Enum_OutType.CommRT
                CounterValue = d(i, 5)
        End Select
        ' Refreshes the caption so the node shows the values just loaded.
        SetText()
    End Sub
End Class
