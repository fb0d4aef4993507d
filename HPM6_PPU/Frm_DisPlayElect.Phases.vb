' Reads phase values for the generator, mains and bus into three shared Phase values, then shows
' or hides the diagram's shapes and labels to suit the wiring mode and draws each phasor. Without
' a live link it loads fixed values instead, including magnitudes. GetPhase writes GensUI_Phase,
' BusU_Phase and GensBusU_Phase, and Phase_Display only reads them, so GetPhase must run first for
' a drawing to match current data. Phase_Display gives DrawLine a slot index for each value: 0 to
' 5 for generator voltages and currents, 6 to 8 for mains voltages, and 9 and 10 for the bus pair.
' getString picks a text table by the current language.
Imports System.Math
Imports NorleNix
Partial Public Class Frm_DisPlayElect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These labels are switched on or off per wiring mode by Phase_Display.
    ''' </summary>
    Friend WithEvents Lab6 As System.Windows.Forms.Label
    Friend WithEvents Lab5 As System.Windows.Forms.Label
    Friend WithEvents Lab4 As System.Windows.Forms.Label
    Friend WithEvents Lab3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label

    ''' <summary>
    ''' The fields are Int16, so each value read from RealTimeData is passed through
    ''' SharedFun.Cint16 first. P fields are what Phase_Display hands to DrawLine, while V fields
    ''' are only written, in the offline branch of GetPhase.
    ''' </summary>
    Structure Phase
        Dim P1 As Int16
        Dim P2 As Int16
        Dim P3 As Int16
        Dim P4 As Int16   'Ia
        Dim P5 As Int16
        Dim P6 As Int16
        Dim P7 As Int16
        Dim V1 As Int16
        Dim V2 As Int16
        Dim V3 As Int16
        Dim V4 As Int16
        Dim V5 As Int16
        Dim V6 As Int16
        Dim V7 As Int16
    End Structure

    Structure xld
        Dim xx1 As Integer 'Ubc、Ub、Ia、St1
        Dim yy1 As Integer
        Dim xx2 As Integer  'Uca、Uc、Ib、St2
        Dim yy2 As Integer
        Dim xx3 As Integer  'Uab、Ua、Ic、St3
        Dim yy3 As Integer
        Dim xx4 As Integer  'In、St4、dAN,dV,Q,f
        Dim yy4 As Integer
        Dim ss As String
    End Structure
    ''' <summary>
    ''' GetPhase writes these three values and Phase_Display reads them.
    ''' </summary>
    Public GensUI_Phase As Phase
    Public BusU_Phase As Phase
    Public GensBusU_Phase As Phase

    ''' <summary>
    ''' With no As clause the function returns Object. Common.Language picks the table, and any
    ''' language other than the two Chinese settings falls through to MoniInput_E. index is passed
    ''' unchanged, so it must be valid for whichever table is picked.
    ''' </summary>
    Public Function getString(ByVal index As UShort)

        Dim str As Object = ""
        If Common.Language = Common._Language.简体中文 Then
            str = MoniInput_C(index)
        ElseIf Common.Language = Common._Language.繁体中文 Then
            str = MoniInput_TW(index)
        Else
            str = MoniInput_E(index)
        End If
        Return str
    End Function
    Sub SG_Select() 'SG选择



    End Sub

    Sub GetPhase()
        ' Live data is read when UsbConn is 1 or 3 or when MainConn is True. Or evaluates all
        ' three tests, not stopping at the first match.
        If (Common.UsbConn = 1 Or Common.MainConn = True Or Common.UsbConn = 3) Then

            ' Only phase values are read in this branch; the V fields keep whatever they last
            ' held.
            GensUI_Phase.P1 = SharedFun.Cint16(RealTimeData(40)) 'Ga_UL1_OL1_BL9
            GensUI_Phase.P2 = SharedFun.Cint16(RealTimeData(41)) 'Ga_UL2_OL2
            GensUI_Phase.P3 = SharedFun.Cint16(RealTimeData(42)) 'Ga_UL3_OL3_BL10

            GensUI_Phase.P4 = SharedFun.Cint16(RealTimeData(62)) 'Ga_IL1_5
            GensUI_Phase.P5 = SharedFun.Cint16(RealTimeData(63)) 'Ga_IL2_5
            GensUI_Phase.P6 = SharedFun.Cint16(RealTimeData(64)) 'Ga_IL3_5




            BusU_Phase.P1 = SharedFun.Cint16(RealTimeData(12))  'BB_UL1
            BusU_Phase.P2 = SharedFun.Cint16(RealTimeData(13))
            BusU_Phase.P3 = SharedFun.Cint16(RealTimeData(14))
            'bus
            GensBusU_Phase.P1 = SharedFun.Cint16(RealTimeData(12))  'BB_UL1
            ' GensBusU_Phase.P1 reuses index 12, the same source as BusU_Phase.P1, so bus slot 9
            ' and mains slot 6 get the same value. P7 comes from index 51.
            GensBusU_Phase.P7 = SharedFun.Cint16(RealTimeData(51))   'Busbar frquenct
        Else
            ' Fixed values let the diagram draw with no connection. Generator voltages sit at 0,
            ' 1200 and 2400, and the currents sit 300 past each, at 300, 1500 and 2700.
            GensUI_Phase.P1 = 0
            GensUI_Phase.P2 = 1200
            GensUI_Phase.P3 = 2400
            GensUI_Phase.P4 = 300
            GensUI_Phase.P5 = 1500
            GensUI_Phase.P6 = 2700

            GensUI_Phase.V1 = 220
            GensUI_Phase.V2 = 220
            GensUI_Phase.V3 = 220          '发电机电压
            GensUI_Phase.V4 = 500
            GensUI_Phase.V5 = 500
            GensUI_Phase.V6 = 500
            'mains
            BusU_Phase.P1 = 0
            BusU_Phase.P2 = 1200
            BusU_Phase.P3 = 2400
            BusU_Phase.V1 = 220
            BusU_Phase.V2 = 220
            BusU_Phase.V3 = 220
            'bus
            GensBusU_Phase.P1 = 0
            GensBusU_Phase.P7 = 300

            GensBusU_Phase.V1 = 220
            GensBusU_Phase.V7 = 220
        End If
    End Sub

    ''' <summary>
    ''' The branch is chosen by BigConfig_1150.ConfigList(0).ModValue: 2, 3, or any other value.
    ''' Each branch sets the visibility of the same controls and then calls DrawLine for its own
    ''' slots. Voltage phasors are drawn with length 100 and currents with 70.
    ''' </summary>
    Sub Phase_Display()
        ' Mode 2 shows the second generator and mains set (slots 2, 3 and 7) and hides the third
        ' (slots 4, 5 and 8). The result is only Ua/Ia, Ub/Ib and mains Ua/Ub.
        If (BigConfig_1150.ConfigList(0).ModValue = 2) Then     '单相
            LineL3.Visible = True   'Gen Voltage
            LineR3.Visible = True
            Line3.Visible = True
            LineL4.Visible = True
            LineR4.Visible = True
            Line4.Visible = True
            LineL5.Visible = False
            LineR5.Visible = False
            Line5.Visible = False
            LineL6.Visible = False
            LineR6.Visible = False
            Line6.Visible = False

            LineShape18.Visible = True
            LineShape17.Visible = True
            LineShape16.Visible = True
            LineShape12.Visible = False
            LineShape11.Visible = False
            LineShape10.Visible = False
            Lab3.Visible = True      '第一行
            Lab4.Visible = True      '第一行
            Lab5.Visible = False    '第一行
            Lab6.Visible = False  '第一行

            Label14.Visible = True 'Bus
            Label15.Visible = False 'Bus
            'generator
            DrawLine(0, GensUI_Phase.P1, 100, "Ua")          'GensUI_Phase.P1
            DrawLine(1, GensUI_Phase.P4, 70, "Ia")       'GensUI_Phase.P4
            DrawLine(2, GensUI_Phase.P2, 100, "Ub")
            DrawLine(3, GensUI_Phase.P5, 70, "Ib")
            'mains
            DrawLine(6, BusU_Phase.P1, 100, "Ua")
            DrawLine(7, BusU_Phase.P2, 100, "Ub")
        ElseIf (BigConfig_1150.ConfigList(0).ModValue = 3) Then  'Three-phase two-line
            LineL3.Visible = False   'Gen Voltage
            LineR3.Visible = False
            Line3.Visible = False
            LineL4.Visible = False
            LineR4.Visible = False
            Line4.Visible = False
            LineL5.Visible = False
            LineR5.Visible = False
            Line5.Visible = False
            LineL6.Visible = False
            LineR6.Visible = False
            Line6.Visible = False

            LineShape18.Visible = False
            LineShape17.Visible = False
            LineShape16.Visible = False
            LineShape12.Visible = False
            LineShape11.Visible = False
            LineShape10.Visible = False
            Lab3.Visible = False      '第一行
            Lab4.Visible = False      '第一行
            Lab5.Visible = False    '第一行
            Lab6.Visible = False  '第一行

            Label14.Visible = False 'Bus
            Label15.Visible = False 'Bus
            'generator
            DrawLine(0, GensUI_Phase.P1, 100, "Ua")          'GensUI_Phase.P1
            DrawLine(1, GensUI_Phase.P4, 70, "Ia")       'GensUI_Phase.P4
            'mains
            DrawLine(6, BusU_Phase.P1, 100, "Ua")
        Else
            ' Any other ModValue, unexpected codes included, shows every shape and label and draws
            ' slots 0 through 8.
            LineL3.Visible = True   'Gen Voltage
            LineR3.Visible = True
            Line3.Visible = True
            LineL4.Visible = True
            LineR4.Visible = True
            Line4.Visible = True
            LineL5.Visible = True
            LineR5.Visible = True
            Line5.Visible = True
            LineL6.Visible = True
            LineR6.Visible = True
            Line6.Visible = True

            LineShape18.Visible = True
            LineShape17.Visible = True
            LineShape16.Visible = True
            LineShape12.Visible = True
            LineShape11.Visible = True
            LineShape10.Visible = True
            Lab3.Visible = True      '第一行
            Lab4.Visible = True      '第一行
            Lab5.Visible = True    '第一行
            Lab6.Visible = True  '第一行

            Label14.Visible = True 'Bus
            Label15.Visible = True 'Bus
            'generator
            DrawLine(0, GensUI_Phase.P1, 100, "Ua")          'GensUI_Phase.P1
            DrawLine(1, GensUI_Phase.P4, 70, "Ia")       'GensUI_Phase.P4
            DrawLine(2, GensUI_Phase.P2, 100, "Ub")
            DrawLine(3, GensUI_Phase.P5, 70, "Ib")
            DrawLine(4, GensUI_Phase.P3, 100, "Uc")
            DrawLine(5, GensUI_Phase.P6, 70, "Ic")
            'mains
            DrawLine(6, BusU_Phase.P1, 100, "Ua")
            DrawLine(7, BusU_Phase.P2, 100, "Ub")
            DrawLine(8, BusU_Phase.P3, 100, "Uc")

        End If
        'bus
        DrawLine(9, GensBusU_Phase.P1, 100, "B")
        ' Both bus slots sit after the mode If, so they are drawn in every mode. The G entry uses
        ' length 70, like the current phasors, while B uses 100.
        DrawLine(10, GensBusU_Phase.P7, 70, "G")

    End Sub


End Class
