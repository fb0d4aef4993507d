''' <summary>Small helpers of the PLC editor: selection, marks and the insertion marker.</summary>
Module CommonFun
    ''' <summary>Scratch counter of the rung code (reset when a rung is deleted).</summary>
    Public tempi As Integer

    Public Sub DelayTime(ByVal num As Long)
        NorleNix.Common.DelayTime(num)
    End Sub

    ''' <summary>Clears the selected rung, condition, output and label.</summary>
    Public Sub SetCurrentNodeNothing()
        If PLC_Condition_Node.CurrentPNL IsNot Nothing Then
            If Not PLC_Condition_Node.CurrentPNL.IsDisposed Then PLC_Condition_Node.CurrentPNL.BackColor = Color.Transparent
            PLC_Condition_Node.CurrentPNL = Nothing
        End If
        If PLC_Condition_Node.CurrentNode IsNot Nothing Then
            If Not PLC_Condition_Node.CurrentNode.IsDisposed Then PLC_Condition_Node.CurrentNode.SetNodeColor(Enum_NodeColor.Blank)
            PLC_Condition_Node.CurrentNode = Nothing
        End If
        If PLC_OUT_Node.CurrentOUT IsNot Nothing Then
            If Not PLC_OUT_Node.CurrentOUT.IsDisposed Then PLC_OUT_Node.CurrentOUT.SetNodeColor(Enum_NodeColor.Blank)
            PLC_OUT_Node.CurrentOUT = Nothing
        End If
        If PLC_Label.Current_Label IsNot Nothing Then
            PLC_Label.Current_Label.SetLabelShow()
            PLC_Label.Current_Label = Nothing
        End If
    End Sub

    ''' <summary>Selects the rung PNL (shown with a light background).</summary>
    Public Sub SetGridBackground(ByVal PNL As Control)
        SetCurrentNodeNothing()
        Dim p As Panel = TryCast(PNL, Panel)
        If p Is Nothing Then Exit Sub
        PLC_Condition_Node.CurrentPNL = p
        p.BackColor = Color.FromArgb(232, 240, 250)
    End Sub

    ''' <summary>
    ''' Shows the insertion marker at the edge of ctl in the program list: Side 0 above it, 1 below.
    ''' </summary>
    Public Sub SetPicLineLocation(ByVal ctl As Control, ByVal Side As Integer)
        Dim mark As PictureBox = PLC_Define.MarkLine
        If mark Is Nothing OrElse ctl Is Nothing Then Exit Sub
        Dim y As Integer = If(Side = 0, ctl.Top - 2, ctl.Bottom + 1)
        mark.Location = New Point(5, Math.Max(0, y))
        mark.Visible = True
        mark.BringToFront()
    End Sub
End Module
