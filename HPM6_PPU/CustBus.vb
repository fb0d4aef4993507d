' A bus diagram control that shows up to six units on one busbar. Each slot has a panel, a switch
' drawn as a closed or open line, and labels for ID, alarm light, active and reactive power,
' voltage, frequency, system mode and start mode. Parallel arrays index these controls by slot
' number, and init must rebuild them once the designer controls exist. The host calls setNum to
' choose how many slots show, then fillContent with a list whose entry i feeds slot i. The text
' follows Common.Language: simplified Chinese, traditional Chinese, or English for any other
' value.
Imports NorleNix

Public Class CustBus
    Public SwitchLP As Boolean
    ''' <summary>
    ''' Slot count last passed to setNum.
    ''' </summary>
    Public Num As UInt16
    ''' <summary>
    ''' These per-slot value arrays start with six entries (indices 0 to 5). The ReDim in setNum
    ''' clears them and resizes them to realNum entries.
    ''' </summary>
    Public SwitchStates(5) As Boolean
    Public IDS(5) As UInt16
    Public States(5) As UInt16
    Public YGS(5) As Integer
    Public WGS(5) As Integer
    Public Volts(5) As Integer
    Public Fres(5) As Integer
    ''' <summary>
    ''' setNum does not resize Sys and Start, so they keep six entries whatever the slot count.
    ''' </summary>
    Public Sys(5) As String
    Public Start(5) As String
    ''' <summary>
    ''' Field initializers run before the constructor body calls InitializeComponent, so each
    ''' control reference here is still Nothing. These arrays only become usable after init rebuilds
    ''' them.
    ''' </summary>
    Public PanelList() As Panel = New Panel() {Panel1, Panel2, Panel3, Panel4, Panel5, Panel6}
    ''' <summary>
    ''' Each slot has two line shapes, one for closed and one for open. fillContent makes exactly
    ''' one of the pair visible for each slot it updates.
    ''' </summary>
    Public SwitchColse() As PowerPacks.LineShape = New PowerPacks.LineShape() {LineShape2, LineShape6, LineShape10, LineShape14, LineShape18, LineShape22}
    Public SwitchOpen() As PowerPacks.LineShape = New PowerPacks.LineShape() {LineShape1, LineShape5, LineShape9, LineShape13, LineShape17, LineShape21}
    Public IDLabel() As Label = New Label() {ID1, ID2, ID3, ID4, ID5, ID6}
    Public StatesLabel() As Label = New Label() {Alarm1, Alarm2, Alarm3, Alarm4, Alarm5, Alarm6}
    Public YGLabel() As Label = New Label() {YG1, YG2, YG3, YG4, YG5, YG6}
    Public WGLabel() As Label = New Label() {WG1, WG2, WG3, WG4, WG5, WG6}
    Public VoltLabel() As Label = New Label() {Volt1, Volt2, Volt3, Volt4, Volt5, Volt6}
    Public FreLabel() As Label = New Label() {Fre1, Fre2, Fre3, Fre4, Fre5, Fre6}
    Public SysLabel() As Label = New Label() {SysMode1, SysMode2, SysMode3, SysMode4, SysMode5, SysMode6}
    Public StartLabel() As Label = New Label() {StartMode1, StartMode2, StartMode3, StartMode4, StartMode5, StartMode6}
    Public Pic() As PictureBox = New PictureBox() {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6}
    Public GDGLLabel() As Label = New Label() {GDGL1, GDGL2, GDGL3, GDGL4, GDGL5, GDGL6}
    ''' <summary>
    ''' Builds the designer controls first, then calls init last so every slot array refers to the
    ''' created controls and not to the Nothing values captured by the field initializers.
    ''' </summary>
    Public Sub New()

        '调用Windows窗体设计器所必需的
        InitializeComponent()

        ' 在InitializeComponent()调用之后添加任何初始化代码。
        Me.SuspendLayout()
        Refresh()
        Me.ResumeLayout()

        Refresh()
        Me.ResumeLayout()
        init()
    End Sub
    ''' <summary>
    ''' Rebuilds every slot array from the current control fields. Element i of each array belongs
    ''' to slot i, so the six names in each list must stay in the same slot order across all arrays.
    ''' </summary>
    Public Sub init()
        PanelList = New Panel() {Panel1, Panel2, Panel3, Panel4, Panel5, Panel6}
        SwitchColse = New PowerPacks.LineShape() {LineShape2, LineShape6, LineShape10, LineShape14, LineShape18, LineShape22}
        SwitchOpen = New PowerPacks.LineShape() {LineShape1, LineShape5, LineShape9, LineShape13, LineShape17, LineShape21}
        IDLabel = New Label() {ID1, ID2, ID3, ID4, ID5, ID6}
        StatesLabel = New Label() {Alarm1, Alarm2, Alarm3, Alarm4, Alarm5, Alarm6}
        YGLabel = New Label() {YG1, YG2, YG3, YG4, YG5, YG6}
        WGLabel = New Label() {WG1, WG2, WG3, WG4, WG5, WG6}
        VoltLabel = New Label() {Volt1, Volt2, Volt3, Volt4, Volt5, Volt6}
        FreLabel = New Label() {Fre1, Fre2, Fre3, Fre4, Fre5, Fre6}
        SysLabel = New Label() {SysMode1, SysMode2, SysMode3, SysMode4, SysMode5, SysMode6}
        StartLabel = New Label() {StartMode1, StartMode2, StartMode3, StartMode4, StartMode5, StartMode6}
        Pic = New PictureBox() {PictureBox1, PictureBox2, PictureBox3, PictureBox4, PictureBox5, PictureBox6}
        GDGLLabel = New Label() {GDGL1, GDGL2, GDGL3, GDGL4, GDGL5, GDGL6}
    End Sub
    ''' <summary>
    ''' Shows the first realNum slots and hides the rest. For example, realNum 3 shows slots 0 to 2
    ''' and hides 3 to 5. realNum 0 gives empty arrays and hides every slot. realNum 7 shows the six
    ''' slots, and the seventh index then raises an exception that the Catch absorbs, so the method
    ''' returns quietly.
    ''' </summary>
    Public Sub setNum(ByVal realNum As UInt16)
        Try
            ' init runs on every call so the arrays match the current controls before any
            ' visibility is changed.
            init()
            Num = realNum
            ' The method hides all six slots first, so a smaller count than before leaves no
            ' leftover slots showing.
            For i As Integer = 0 To 5
                PanelList(i).Visible = False
                SwitchColse(i).Visible = False
                SwitchOpen(i).Visible = False
                IDLabel(i).Visible = False
                StatesLabel(i).Visible = False
                YGLabel(i).Visible = False
                WGLabel(i).Visible = False
                VoltLabel(i).Visible = False
                FreLabel(i).Visible = False
                SysLabel(i).Visible = False
                StartLabel(i).Visible = False
                Pic(i).Visible = False
                GDGLLabel(i).Visible = False
            Next
            ' realNum - 1 is evaluated as Integer, so realNum 0 gives an upper bound of -1, which
            ' is an empty array.
            ReDim SwitchStates(realNum - 1)
            ReDim IDS(realNum - 1)
            ReDim States(realNum - 1)
            ReDim YGS(realNum - 1)
            ReDim WGS(realNum - 1)
            ReDim Volts(realNum - 1)
            ReDim Fres(realNum - 1)
            For i As Integer = 0 To realNum - 1
                Me.PanelList(i).Visible = True
                Me.SwitchColse(i).Visible = True
                Me.SwitchOpen(i).Visible = True
                Me.IDLabel(i).Visible = True
                Me.StatesLabel(i).Visible = True
                Me.YGLabel(i).Visible = True
                Me.WGLabel(i).Visible = True
                Me.VoltLabel(i).Visible = True
                Me.FreLabel(i).Visible = True
                Me.SysLabel(i).Visible = True
                Me.StartLabel(i).Visible = True
                Me.Pic(i).Visible = True
                Me.GDGLLabel(i).Visible = True
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fills the bus title and the switch picture, then fills one slot per list entry by position.
    ''' Entry i always writes slot i, so the list should hold no more than six entries; a seventh
    ''' would index past the arrays, and no exception handler here catches that. Slots with no entry
    ''' keep their previous text.
    ''' </summary>
    Public Sub fillContent(ByVal Name As String, ByVal isOpen As Boolean, ByVal DataList As List(Of DataShow))
        Me.Label1.Text = Name
        ' When isOpen is True the method shows Line_Closed and hides Line_Opened, and the reverse
        ' when it is False.
        If isOpen Then
            Me.Line_Closed.Visible = True
            Me.Line_Opened.Visible = False

        Else
            Me.Line_Closed.Visible = False
            Me.Line_Opened.Visible = True
        End If
        For i As Integer = 0 To DataList.Count - 1
            If DataList(i).mType = enumComType.hpm Then
                ' When outCtrl is set, moutCorO alone picks the switch drawing and every reading
                ' shows dashes. getAlarm still sets the light image, but the picture is then
                ' hidden.
                If DataList(i).outCtrl Then
                    If DataList(i).moutCorO Then
                        Me.SwitchColse(i).Visible = True
                        Me.SwitchOpen(i).Visible = False
                    Else
                        Me.SwitchColse(i).Visible = False
                        Me.SwitchOpen(i).Visible = True
                    End If
                    If Common.Language = Common._Language.简体中文 Then
                        Me.StatesLabel(i).Text = "报警状态:"
                        getAlarm(DataList(i).mState, i)
                        Me.Pic(i).Visible = False
                        Me.YGLabel(i).Text = "有功:" & "---"
                        Me.WGLabel(i).Text = "无功:" & "---"
                        Me.VoltLabel(i).Text = "电压:" & "---"
                        Me.FreLabel(i).Text = "频率:" & "---"
                        Me.GDGLLabel(i).Text = "固定功率模式"
                        Me.GDGLLabel(i).Visible = False
                        Me.SysLabel(i).Text = "系统:" & "---"
                        Me.StartLabel(i).Text = "开机:" & "----"
                    ElseIf Common.Language = Common._Language.繁体中文 Then
                        Me.StatesLabel(i).Text = "報警狀態:"
                        getAlarm(DataList(i).mState, i)
                        Me.Pic(i).Visible = False
                        Me.YGLabel(i).Text = "有功:" & "---"
                        Me.WGLabel(i).Text = "無功:" & "---"
                        Me.VoltLabel(i).Text = "電壓:" & "---"
                        Me.FreLabel(i).Text = "頻率:" & "---"
                        Me.GDGLLabel(i).Text = "固定功率模式"
                        Me.GDGLLabel(i).Visible = False
                        Me.SysLabel(i).Text = "系统:" & "---"
                        Me.StartLabel(i).Text = "開機:" & "----"
                    Else
                        Me.StatesLabel(i).Text = "Alarm:"
                        getAlarm(DataList(i).mState, i)
                        Me.Pic(i).Visible = False
                        Me.YGLabel(i).Text = "Active:" & "---"
                        Me.WGLabel(i).Text = "Reactive:" & "---"
                        Me.VoltLabel(i).Text = "Volt:" & "---"
                        Me.FreLabel(i).Text = "Freq:" & "---"
                        Me.GDGLLabel(i).Text = "Constant power"
                        Me.GDGLLabel(i).Visible = False
                        Me.SysLabel(i).Text = "System:" & "---"
                        Me.StartLabel(i).Text = "Start:" & "----"
                    End If
                Else
                    ' Without outCtrl, the state word's flag at position 0, as read by
                    ' SharedFun.BitUshortN, picks closed or open.
                    If SharedFun.BitUshortN(DataList(i).mState, 0) Then
                        Me.SwitchColse(i).Visible = True
                        Me.SwitchOpen(i).Visible = False
                    Else
                        Me.SwitchColse(i).Visible = False
                        Me.SwitchOpen(i).Visible = True
                    End If

                    If Common.Language = Common._Language.简体中文 Then
                        Me.StatesLabel(i).Text = "报警状态:"
                        getAlarm(DataList(i).mState, i)
                        ' Raw power and voltage values are in tenths. For example, mYG 1234
                        ' becomes 123.4 and shows as "123.4kWh".
                        Me.YGLabel(i).Text = "有功:" & Format(DataList(i).mYG / 10, "0.0") & "kWh"
                        Me.WGLabel(i).Text = "无功:" & Format(DataList(i).mWG / 10, "0.0") & "kvar"
                        Me.VoltLabel(i).Text = "电压:" & Format(DataList(i).mVolt / 10, "0.0") & "V"
                        ' Frequency is in hundredths. For example, mFre 5000 becomes 50.00 and
                        ' shows as "50.00Hz".
                        Me.FreLabel(i).Text = "频率:" & Format(DataList(i).mFre / 100, "0.00") & "Hz"
                        Me.GDGLLabel(i).Text = "固定功率模式"
                        ' Position 2 of the state word decides whether the constant-power label is
                        ' shown.
                        If SharedFun.BitUshortN(DataList(i).mState, 2) Then
                            Me.GDGLLabel(i).Visible = True
                        Else
                            Me.GDGLLabel(i).Visible = False
                        End If

                    ElseIf Common.Language = Common._Language.繁体中文 Then
                        Me.StatesLabel(i).Text = "報警狀態:"
                        getAlarm(DataList(i).mState, i)
                        Me.YGLabel(i).Text = "有功:" & Format(DataList(i).mYG / 10, "0.0") & "kWh"
                        Me.WGLabel(i).Text = "無功:" & Format(DataList(i).mWG / 10, "0.0") & "kvar"
                        Me.VoltLabel(i).Text = "電壓:" & Format(DataList(i).mVolt / 10, "0.0") & "V"
                        Me.FreLabel(i).Text = "頻率:" & Format(DataList(i).mFre / 100, "0.00") & "Hz"
                        Me.GDGLLabel(i).Text = "固定功率模式"
                        If SharedFun.BitUshortN(DataList(i).mState, 2) Then
                            Me.GDGLLabel(i).Visible = True
                        Else
                            Me.GDGLLabel(i).Visible = False
                        End If

                    Else
                        Me.StatesLabel(i).Text = "Alarm:"
                        getAlarm(DataList(i).mState, i)
                        Me.YGLabel(i).Text = "Active:" & Format(DataList(i).mYG / 10, "0.0") & "kWh"
                        Me.WGLabel(i).Text = "Reactive:" & Format(DataList(i).mWG / 10, "0.0") & "kvar"
                        Me.VoltLabel(i).Text = "Volt:" & Format(DataList(i).mVolt / 10, "0.0") & "V"
                        Me.FreLabel(i).Text = "Freq:" & Format(DataList(i).mFre / 100, "0.00") & "Hz"
                        Me.GDGLLabel(i).Text = "Constant power"
                        If SharedFun.BitUshortN(DataList(i).mState, 2) Then
                            Me.GDGLLabel(i).Visible = True
                        Else
                            Me.GDGLLabel(i).Visible = False
                        End If
                    End If
                    ' The system and start labels are filled from the state word after the
                    ' language branch, so every language uses the same decoding.
                    Me.SysLabel(i).Text = getSysMode(DataList(i).mState, i)
                    Me.StartLabel(i).Text = getStartMode(DataList(i).mState, i)

                End If
                ' Configuration entry 149 with ModValue 1 selects the "TR" prefix; any other value
                ' selects "SC".
                If Define_HPM6_PPU.BigConfig_2400.ConfigList(149).ModValue = 1 Then
                    ' Units of this type show their ID offset by 20. For example, mId 21 with mPri
                    ' 2 shows "TR ID:1(2)" or "SC ID:1(2)".
                    Me.IDLabel(i).Text = "TR ID:" & DataList(i).mId - 20 & "(" & DataList(i).mPri & ")"
                Else
                    Me.IDLabel(i).Text = "SC ID:" & DataList(i).mId - 20 & "(" & DataList(i).mPri & ")"
                End If
            ElseIf DataList(i).mType = enumComType.dse Then

            ElseIf DataList(i).mType = enumComType.dg Then
                ' Units of type dg always take the switch drawing from state position 0; they have
                ' no outCtrl branch.
                If SharedFun.BitUshortN(DataList(i).mState, 0) Then
                    Me.SwitchColse(i).Visible = True
                    Me.SwitchOpen(i).Visible = False
                Else
                    Me.SwitchColse(i).Visible = False
                    Me.SwitchOpen(i).Visible = True
                End If
                ' Units of type dg show mId unchanged. For example, mId 3 with mPri 1 shows "DG
                ' ID:3(1)".
                Me.IDLabel(i).Text = "DG ID:" & DataList(i).mId - 0 & "(" & DataList(i).mPri & ")"
                If Common.Language = Common._Language.简体中文 Then
                    Me.StatesLabel(i).Text = "报警状态:"
                    getAlarm(DataList(i).mState, i)
                    Me.YGLabel(i).Text = "有功:" & Format(DataList(i).mYG / 10, "0.0") & "kWh"
                    Me.WGLabel(i).Text = "无功:" & Format(DataList(i).mWG / 10, "0.0") & "kvar"
                    Me.VoltLabel(i).Text = "电压:" & Format(DataList(i).mVolt / 10, "0.0") & "V"
                    Me.FreLabel(i).Text = "频率:" & Format(DataList(i).mFre / 100, "0.00") & "Hz"
                    Me.GDGLLabel(i).Text = "固定功率模式"
                    If SharedFun.BitUshortN(DataList(i).mState, 2) Then
                        Me.GDGLLabel(i).Visible = True
                    Else
                        Me.GDGLLabel(i).Visible = False
                    End If
                ElseIf Common.Language = Common._Language.繁体中文 Then
                    Me.StatesLabel(i).Text = "報警狀態:"
                    getAlarm(DataList(i).mState, i)
                    Me.YGLabel(i).Text = "有功:" & Format(DataList(i).mYG / 10, "0.0") & "kWh"
                    Me.WGLabel(i).Text = "無功:" & Format(DataList(i).mWG / 10, "0.0") & "kvar"
                    Me.VoltLabel(i).Text = "電壓:" & Format(DataList(i).mVolt / 10, "0.0") & "V"
                    Me.FreLabel(i).Text = "頻率:" & Format(DataList(i).mFre / 100, "0.00") & "Hz"
                    Me.GDGLLabel(i).Text = "固定功率模式"
                    If SharedFun.BitUshortN(DataList(i).mState, 2) Then
                        Me.GDGLLabel(i).Visible = True
                    Else
                        Me.GDGLLabel(i).Visible = False
                    End If
                Else
                    Me.StatesLabel(i).Text = "Alarm:"
                    getAlarm(DataList(i).mState, i)
                    Me.YGLabel(i).Text = "Active:" & Format(DataList(i).mYG / 10, "0.0") & "kWh"
                    Me.WGLabel(i).Text = "Reactive:" & Format(DataList(i).mWG / 10, "0.0") & "kvar"
                    Me.VoltLabel(i).Text = "Volt:" & Format(DataList(i).mVolt / 10, "0.0") & "V"
                    Me.FreLabel(i).Text = "Freq:" & Format(DataList(i).mFre / 100, "0.00") & "Hz"
                    Me.GDGLLabel(i).Text = "Constant power"
                    If SharedFun.BitUshortN(DataList(i).mState, 2) Then
                        Me.GDGLLabel(i).Visible = True
                    Else
                        Me.GDGLLabel(i).Visible = False
                    End If
                End If
                Me.SysLabel(i).Text = getSysMode(DataList(i).mState, i)
                Me.StartLabel(i).Text = getStartMode(DataList(i).mState, i)

            End If
        Next
    End Sub
    ''' <summary>
    ''' Sets the slot's light image from state position 1: red when that flag is set, green
    ''' otherwise. Only the image changes; the picture's visibility is left as setNum or fillContent
    ''' set it.
    ''' </summary>
    Public Sub getAlarm(ByVal value As Integer, ByVal index As UInt16)
        If SharedFun.BitUshortN(value, 1) Then
            Me.Pic(index).Image = My.Resources.Red_Light
        Else
            Me.Pic(index).Image = My.Resources.Green_Light
        End If
    End Sub
    ''' <summary>
    ''' Tests state positions 3, 4 and 5 in that order, and the first one set picks entry 0, 1 or 2
    ''' of the mode name table for the current language. If none is set the result is an empty
    ''' string, so the system label goes blank rather than showing dashes.
    ''' </summary>
    Public Function getSysMode(ByVal value As Integer, ByVal index As UInt16) As String
        Dim ret As String = ""
        If Common.Language = Common._Language.简体中文 Then
            If SharedFun.BitUshortN(value, 3) Then
                ret = "系统:" & ParaSet_HPM6_PPU.SysMode_C(0)
            ElseIf SharedFun.BitUshortN(value, 4) Then
                ret = "系统:" & ParaSet_HPM6_PPU.SysMode_C(1)
            ElseIf SharedFun.BitUshortN(value, 5) Then
                ret = "系统:" & ParaSet_HPM6_PPU.SysMode_C(2)
            End If
        ElseIf Common.Language = Common._Language.繁体中文 Then
            If SharedFun.BitUshortN(value, 3) Then
                ret = "系統:" & ParaSet_HPM6_PPU.SysMode_TW(0)
            ElseIf SharedFun.BitUshortN(value, 4) Then
                ret = "系統:" & ParaSet_HPM6_PPU.SysMode_TW(1)
            ElseIf SharedFun.BitUshortN(value, 5) Then
                ret = "系統:" & ParaSet_HPM6_PPU.SysMode_TW(2)
            End If
        Else
            If SharedFun.BitUshortN(value, 3) Then
                ret = "System:" & ParaSet_HPM6_PPU.SysMode_E(0)
            ElseIf SharedFun.BitUshortN(value, 4) Then
                ret = "System:" & ParaSet_HPM6_PPU.SysMode_E(1)
            ElseIf SharedFun.BitUshortN(value, 5) Then
                ret = "System:" & ParaSet_HPM6_PPU.SysMode_E(2)
            End If
        End If
        Return ret
    End Function
    ''' <summary>
    ''' Decodes the start mode from the upper byte of the state word.
    ''' </summary>
    Public Function getStartMode(ByVal value As Integer, ByVal index As UInt16) As String
        Dim ret As String = ""
        ' The shift and Mod 256 keep bits 8 to 15. For example, 259 (hex 0103) gives 1, which is
        ' duty start. 3 gives 0, which is linear start. Any value from 2 to 255 shows dashes.
        value = (value >> 8) Mod 256
        If Common.Language = Common._Language.简体中文 Then
            If value = 0 Then
                ret = "开机:线性开机"
            ElseIf value = 1 Then
                ret = "开机:值班开机"
            Else
                ret = "开机:----"
            End If
        ElseIf Common.Language = Common._Language.繁体中文 Then
            If value = 0 Then
                ret = "開機:綫性開機"
            ElseIf value = 1 Then
                ret = "開機:值班開機"
            Else
                ret = "開機:----"
            End If
        Else
            If value = 0 Then
                ret = "Start:Linear Start"
            ElseIf value = 1 Then
                ret = "Start:On Duty On"
            Else
                ret = "Start:----"
            End If
        End If
        Return ret
    End Function

    ''' <summary>
    ''' enable True shows PictureBox7 and hides Panel8; False does the reverse. The two are never
    ''' visible together.
    ''' </summary>
    Public Sub setFirstInVis(ByVal enable As Boolean)
        If enable Then
            Me.Panel8.Visible = False
            Me.PictureBox7.Visible = True
        Else
            Me.Panel8.Visible = True
            Me.PictureBox7.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' PictureBox8's visibility follows the argument directly, so passing True shows it.
    ''' </summary>
    Public Sub setLastInVis(ByVal hide As Boolean)
        Me.PictureBox8.Visible = hide
    End Sub
    ''' <summary>
    ''' Only a False argument changes anything: it hides all six slot panels. True leaves the panels
    ''' as they are and does not bring them back; setNum does that.
    ''' </summary>
    Public Sub setInVis(ByVal hide As Boolean)
        If hide = False Then
            Me.Panel1.Visible = False
            Me.Panel2.Visible = False
            Me.Panel3.Visible = False
            Me.Panel4.Visible = False
            Me.Panel5.Visible = False
            Me.Panel6.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Writes fixed placeholder text for the bus name and the six IDs straight to the controls,
    ''' then resets every slot's readings to dashes and hides the alarm and constant-power
    ''' indicators. The switch drawings and slot visibility are left unchanged.
    ''' </summary>
    Public Sub getDefault()
        Me.Label1.Text = "母排1"
        Me.ID1.Text = "DG:0"
        Me.ID2.Text = "DG:1"
        Me.ID3.Text = "DG:2"
        Me.ID4.Text = "DG:3"
        Me.ID5.Text = "SG:0"
        Me.ID6.Text = "SC:0"
        ' The loop runs over all six slots, whatever count setNum last set.
        For i As Integer = 0 To 5
            If Common.Language = Common._Language.简体中文 Then
                Me.StatesLabel(i).Text = "报警状态:"
                Me.Pic(i).Visible = False
                Me.YGLabel(i).Text = "有功:" & "---"
                Me.WGLabel(i).Text = "无功:" & "---"
                Me.VoltLabel(i).Text = "电压:" & "---"
                Me.FreLabel(i).Text = "频率:" & "---"
                Me.GDGLLabel(i).Text = "固定功率模式"
                Me.GDGLLabel(i).Visible = False
                Me.SysLabel(i).Text = "系统:" & "---"
                Me.StartLabel(i).Text = "开机:" & "----"
            ElseIf Common.Language = Common._Language.繁体中文 Then
                Me.StatesLabel(i).Text = "報警狀態:"
                Me.Pic(i).Visible = False
                Me.YGLabel(i).Text = "有功:" & "---"
                Me.WGLabel(i).Text = "無功:" & "---"
                Me.VoltLabel(i).Text = "電壓:" & "---"
                Me.FreLabel(i).Text = "頻率:" & "---"
                Me.GDGLLabel(i).Text = "固定功率模式"
                Me.GDGLLabel(i).Visible = False
                Me.SysLabel(i).Text = "系统:" & "---"
                Me.StartLabel(i).Text = "開機:" & "----"
            Else
                Me.StatesLabel(i).Text = "Alarm:"
                Me.Pic(i).Visible = False
                Me.YGLabel(i).Text = "Active:" & "---"
                Me.WGLabel(i).Text = "Reactive:" & "---"
                Me.VoltLabel(i).Text = "Volt:" & "---"
                Me.FreLabel(i).Text = "Freq:" & "---"
                Me.GDGLLabel(i).Text = "Constant power"
                Me.GDGLLabel(i).Visible = False
                Me.SysLabel(i).Text = "System:" & "---"
                Me.StartLabel(i).Text = "Start:" & "----"
            End If
        Next
    End Sub

End Class
