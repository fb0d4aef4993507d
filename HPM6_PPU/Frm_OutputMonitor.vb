' Shows and controls the states of twenty numbered outputs. Load sets the captions, builds two
' parallel button arrays and turns on Timer1 and the ComCmd monitor-read flags. Closing turns them
' off again. While a connection is up, each timer tick fills the labels from BigConfig_1950
' through getString, passes status values to SetOutputPic and shows an output's buttons only when
' its configured value is 509. The buttons write RemoteContorlFlag and then a command code into
' ComCmd.RemoteControl.
Imports System.Windows.Forms
Imports NorleNix.Common

Public Class Frm_OutputMonitor

    ''' <summary>
    ''' Holds the buttons that send flag 1, one per output: index i belongs to output i+1. This is
    ''' the same i the timer uses for ConfigList(1 + i*4).
    ''' </summary>
    Private but1() As Button
    ''' <summary>
    ''' Holds the buttons that send flag 0, lined up with but1. The pair but1(i)/but2(i) always
    ''' sends the same command code.
    ''' </summary>
    Private but2() As Button

    ''' <summary>
    ''' Sets the captions and the button arrays before the timer starts, because Timer1_Tick indexes
    ''' but1 and but2 and would fail on unset arrays.
    ''' </summary>
    Private Sub Frm_OutputMonitor_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' The order follows output numbering, not button numbers. Outputs 11–20 use Button48 down
        ' to Button30, so output 11 is Button48 and output 20 is Button30.
        but1 = New Button() {Button1, Button4, Button6, Button8, Button10, Button12, Button14, Button16, Button18, Button20, _
                            Button48, Button46, Button44, Button42, Button40, Button38, Button36, Button34, Button32, Button30}
        but2 = New Button() {Button2, Button3, Button5, Button7, Button9, Button11, Button13, Button15, Button17, Button19, _
                            Button47, Button45, Button43, Button41, Button39, Button37, Button35, Button33, Button31, Button29}
        ' The timer and the two ComCmd read flags go on together, and FormClosing clears all
        ' three.
        Timer1.Enabled = True
        ComCmd.ReadMonitorData = True
        ComCmd.ReadMonitorString = True
    End Sub
    ''' <summary>
    ''' Undoes what Load switched on, so monitor reads stop once the form is gone.
    ''' </summary>
    Private Sub Frm_OutputMonitor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Timer1.Enabled = False
        ComCmd.ReadMonitorData = False
        ComCmd.ReadMonitorString = False
    End Sub
    ''' <summary>
    ''' Refreshes the whole form from shared state on each tick. Any exception, for example an index
    ''' outside a text table in getString, is swallowed, and the rest of that tick's updates are
    ''' skipped.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The refresh runs only when UsbConn is 1 or 3 or MainConn is True. Otherwise the
            ' controls keep their last values.
            If UsbConn = 1 Or MainConn = True Or UsbConn = 3 Then
                ' Each output's value is at ConfigList(1 + 4*(n-1)) for output n, so the indices
                ' step by 4 from 1 to 77. These texts replace the fixed captions that Linguister
                ' set.
                Label1.Text = getString((BigConfig_1950.ConfigList(1).ModValue))
                Label2.Text = getString((BigConfig_1950.ConfigList(5).ModValue))
                Label3.Text = getString((BigConfig_1950.ConfigList(9).ModValue))
                Label4.Text = getString((BigConfig_1950.ConfigList(13).ModValue))
                Label5.Text = getString((BigConfig_1950.ConfigList(17).ModValue))
                Label6.Text = getString((BigConfig_1950.ConfigList(21).ModValue))
                Label7.Text = getString((BigConfig_1950.ConfigList(25).ModValue))
                Label8.Text = getString((BigConfig_1950.ConfigList(29).ModValue))
                Label9.Text = getString((BigConfig_1950.ConfigList(33).ModValue))
                Label10.Text = getString((BigConfig_1950.ConfigList(37).ModValue))
                Label24.Text = getString((BigConfig_1950.ConfigList(41).ModValue))
                Label23.Text = getString((BigConfig_1950.ConfigList(45).ModValue))
                Label22.Text = getString((BigConfig_1950.ConfigList(49).ModValue))
                Label21.Text = getString((BigConfig_1950.ConfigList(53).ModValue))
                Label20.Text = getString((BigConfig_1950.ConfigList(57).ModValue))
                Label19.Text = getString((BigConfig_1950.ConfigList(61).ModValue))
                Label18.Text = getString((BigConfig_1950.ConfigList(65).ModValue))
                Label17.Text = getString((BigConfig_1950.ConfigList(69).ModValue))
                Label16.Text = getString((BigConfig_1950.ConfigList(73).ModValue))
                Label15.Text = getString((BigConfig_1950.ConfigList(77).ModValue))

                ' The first sixteen outputs read positions 0–15 of RealTimeByteData(144). Outputs
                ' 17–20 read positions 0–3 of RealTimeByteData(145). The picture boxes follow the
                ' same label order as the captions.
                SetOutputPic(RealTimeByteData(144), 0, PictureBox1)
                SetOutputPic(RealTimeByteData(144), 1, PictureBox2)
                SetOutputPic(RealTimeByteData(144), 2, PictureBox3)
                SetOutputPic(RealTimeByteData(144), 3, PictureBox4)
                SetOutputPic(RealTimeByteData(144), 4, PictureBox5)
                SetOutputPic(RealTimeByteData(144), 5, PictureBox6)
                SetOutputPic(RealTimeByteData(144), 6, PictureBox7)
                SetOutputPic(RealTimeByteData(144), 7, PictureBox8)
                SetOutputPic(RealTimeByteData(144), 8, PictureBox9)
                SetOutputPic(RealTimeByteData(144), 9, PictureBox10)
                SetOutputPic(RealTimeByteData(144), 10, PictureBox24)
                SetOutputPic(RealTimeByteData(144), 11, PictureBox23)
                SetOutputPic(RealTimeByteData(144), 12, PictureBox22)
                SetOutputPic(RealTimeByteData(144), 13, PictureBox21)
                SetOutputPic(RealTimeByteData(144), 14, PictureBox20)
                SetOutputPic(RealTimeByteData(144), 15, PictureBox19)
                SetOutputPic(RealTimeByteData(145), 0, PictureBox18)
                SetOutputPic(RealTimeByteData(145), 1, PictureBox17)
                SetOutputPic(RealTimeByteData(145), 2, PictureBox16)
                SetOutputPic(RealTimeByteData(145), 3, PictureBox15)

                ' An output's pair of buttons is visible only when its value is exactly 509.
                ' Example: i = 10 checks ConfigList(41), the value behind Label24, and shows or
                ' hides Button48 and Button47.
                For i As Integer = 0 To 19
                    If (BigConfig_1950.ConfigList(1 + i * 4).ModValue = 509) Then
                        but1(i).Visible = True
                        but2(i).Visible = True
                    Else
                        but1(i).Visible = False
                        but2(i).Visible = False
                    End If
                Next
            Else

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Turns a configured value into display text from one of two table families for the current
    ''' language. Values of 500 and up index the Output tables, shifted down by 500. Lower values
    ''' index the OutputAlarm tables directly.
    ''' </summary>
    Public Function getString(ByVal index As Integer) As String
        Dim myString As String = ""
        If Language = _Language.简体中文 Then
            ' Example: 509 reads Output_C(9), while 9 reads OutputAlarm_C(9).
            If index >= 500 Then
                myString = Output_C(index - 500)
            Else
                myString = OutputAlarm_C(index)
            End If
        ElseIf Language = _Language.繁体中文 Then
            If index >= 500 Then
                myString = Output_TW(index - 500)
            Else
                myString = OutputAlarm_TW(index)
            End If
        Else
            ' Any language other than the two Chinese variants uses the English tables.
            If index >= 500 Then
                myString = Output_E(index - 500)
            Else
                myString = OutputAlarm_E(index)
            End If
        End If
        Return myString
    End Function
    ''' <summary>
    ''' Sets the fixed captions for the current language, choosing simplified Chinese, traditional
    ''' Chinese or English. Output numbers follow the same label order as the timer, so Label24 is
    ''' output 11 and Label15 is output 20. The timer overwrites these label captions once data
    ''' arrives.
    ''' </summary>
    Public Sub Linguister()
        If Language = _Language.简体中文 Then
            GroupBox1.Text = "输出口(1-10)"
            GroupBox2.Text = "输出口(11-20)"
            Label1.Text = "输出口1"
            Label2.Text = "输出口2"
            Label3.Text = "输出口3"
            Label4.Text = "输出口4"
            Label5.Text = "输出口5"
            Label6.Text = "输出口6"
            Label7.Text = "输出口7"
            Label8.Text = "输出口8"
            Label9.Text = "输出口9"
            Label10.Text = "输出口10"
            Label24.Text = "输出口11"
            Label23.Text = "输出口12"
            Label22.Text = "输出口13"
            Label21.Text = "输出口14"
            Label20.Text = "输出口15"
            Label19.Text = "输出口16"
            Label18.Text = "输出口17"
            Label17.Text = "输出口18"
            Label16.Text = "输出口19"
            Label15.Text = "输出口20"
        ElseIf Language = _Language.繁体中文 Then
            GroupBox1.Text = "輸出口(1-10)"
            GroupBox2.Text = "輸出口(11-20)"
            Label1.Text = "輸出口1"
            Label2.Text = "輸出口2"
            Label3.Text = "輸出口3"
            Label4.Text = "輸出口4"
            Label5.Text = "輸出口5"
            Label6.Text = "輸出口6"
            Label7.Text = "輸出口7"
            Label8.Text = "輸出口8"
            Label9.Text = "輸出口9"
            Label10.Text = "輸出口10"
            Label24.Text = "輸出口11"
            Label23.Text = "輸出口12"
            Label22.Text = "輸出口13"
            Label21.Text = "輸出口14"
            Label20.Text = "輸出口15"
            Label19.Text = "輸出口16"
            Label18.Text = "輸出口17"
            Label17.Text = "輸出口18"
            Label16.Text = "輸出口19"
            Label15.Text = "輸出口20"
        Else
            GroupBox1.Text = "Output(1-10)"
            GroupBox2.Text = "Output(11-20)"
            Label1.Text = "Output 1"
            Label2.Text = "Output 2"
            Label3.Text = "Output 3"
            Label4.Text = "Output 4"
            Label5.Text = "Output 5"
            Label6.Text = "Output 6"
            Label7.Text = "Output 7"
            Label8.Text = "Output 8"
            Label9.Text = "Output 9"
            Label10.Text = "Output 10"
            Label24.Text = "Output 11"
            Label23.Text = "Output 12"
            Label22.Text = "Output 13"
            Label21.Text = "Output 14"
            Label20.Text = "Output 15"
            Label19.Text = "Output 16"
            Label18.Text = "Output 17"
            Label17.Text = "Output 18"
            Label16.Text = "Output 19"
            Label15.Text = "Output 20"
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all forty buttons. It tells them apart by control name, so renaming a
    ''' button without changing its Case stops it from doing anything.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click, Button47.Click, Button46.Click, Button45.Click, Button44.Click, Button43.Click, Button42.Click, Button41.Click, Button40.Click, Button39.Click, Button38.Click, Button37.Click, Button36.Click, Button35.Click, Button34.Click, Button33.Click, Button32.Click, Button31.Click, Button30.Click, Button29.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, Button4.Click, Button3.Click, Button20.Click, Button2.Click, Button19.Click, Button18.Click, Button17.Click, Button16.Click, Button15.Click, Button14.Click, Button13.Click, Button12.Click, Button11.Click, Button10.Click, Button1.Click
        Dim b As Button
        b = sender
        ' Command codes are 20 plus the output number: output 1 (Button1/Button2) sends 21, and
        ' output 20 (Button30/Button29) sends 40. The button in but1 sets flag 1 and its partner
        ' in but2 sets flag 0.
        Select Case b.Name
            Case "Button1"
                ' The flag is assigned before the command code, so it is already in place when
                ' ComCmd.RemoteControl changes.
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 21
            Case "Button2"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 21
            Case "Button4"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 22
            Case "Button3"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 22
            Case "Button6"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 23
            Case "Button5"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 23
            Case "Button8"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 24
            Case "Button7"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 24
            Case "Button10"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 25
            Case "Button9"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 25
            Case "Button12"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 26
            Case "Button11"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 26
            Case "Button14"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 27
            Case "Button13"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 27
            Case "Button16"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 28
            Case "Button15"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 28
            Case "Button18"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 29
            Case "Button17"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 29
            Case "Button20"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 30
            Case "Button19"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 30
            Case "Button48"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 31
            Case "Button47"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 31
            Case "Button46"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 32
            Case "Button45"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 32
            Case "Button44"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 33
            Case "Button43"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 33
            Case "Button42"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 34
            Case "Button41"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 34
            Case "Button40"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 35
            Case "Button39"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 35
            Case "Button38"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 36
            Case "Button37"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 36
            Case "Button36"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 37
            Case "Button35"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 37
            Case "Button34"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 38
            Case "Button33"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 38
            Case "Button32"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 39
            Case "Button31"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 39
            Case "Button30"
                RemoteContorlFlag = 1
                ComCmd.RemoteControl = 40
            Case "Button29"
                RemoteContorlFlag = 0
                ComCmd.RemoteControl = 40
        End Select
    End Sub

End Class
