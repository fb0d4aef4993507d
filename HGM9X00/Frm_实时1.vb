#Region " imports "
Imports NorleNix.Panel
#End Region
Partial Public Class Frm_实时1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' PictureBox6, PictureBox7, PictureBox18 and PictureBox19 are made visible only when the
    ''' configuration was read, and InputOutput never hides them.
    ''' </summary>
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' PictureBox8 goes with Label50 for input 8 and is shown or hidden together with it.
    ''' </summary>
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label52 and Label51 caption inputs 6 and 7, while Label56, Label66, Label55, Label54 and
    ''' Label53 caption inputs 1 to 5 in that order.
    ''' </summary>
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    ''' <summary>
    ''' Label90 is shown under the same rule as GroupBox3, so after InputOutput the two appear or
    ''' disappear together.
    ''' </summary>
    Friend WithEvents Label90 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox11 is disabled on load, which in Windows Forms also disables every control placed
    ''' inside it.
    ''' </summary>
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Label42, Label21, Label22, Label23, Label24 and Label82 caption outputs 1 to 6 in that
    ''' order.
    ''' </summary>
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TmrDisplay As System.Windows.Forms.Timer
    ''' <summary>
    ''' Button1 to Button12 form six pairs, one pair per output, and a pair is shown only when its
    ''' output's function word equals 26.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' GroupBox4 is visible only for the four model strings tested on load.
    ''' </summary>
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label

#Region " Private Variables "
    ''' <summary>
    ''' Both hold configuration words as unsigned 16-bit values and are rewritten on each
    ''' InputOutput call.
    ''' </summary>
    Private MainsACSystem, GensACSystem As UInt16

#End Region

#Region " Form Events "

    ''' <summary>
    ''' Enables the display timer and disables GroupBox11 before labelling the inputs and outputs.
    ''' GroupBox4 is shown only when InitValue(0) names one of the four listed models.
    ''' </summary>
    Private Sub Frm_实时1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The flag is raised first, before the timer starts and before any labelling runs.
        ComCmd.RModeConfig = True

        ' A Windows Forms timer ticks on the UI thread, so no tick can run until this handler
        ' returns, by which time the labels below are in place.
        TmrDisplay.Enabled = True
        GroupBox11.Enabled = False
        Initial_Value.HGM_Action_Init()
        Initial_Value.AlarmName(False)
        InputOutput()
        ' The match is against the whole string, so "HGM9520" shows the group while "HGM9120" or
        ' "HGM95" hides it. Or evaluates all four comparisons every time.
        If InitValue(0) = "HGM9510" Or InitValue(0) = "HGM9520" Or InitValue(0) = "HGM9530" Or InitValue(0) = "HGM9540" Then
            GroupBox4.Visible = True
        Else
            GroupBox4.Visible = False
        End If
    End Sub

#End Region

#Region " Methods in ToolBar "
    'View Input/Output
    Private Sub InputOutput()

        ' Labels inputs 1-8 and outputs 1-6 and sets manual-button visibility. If either
        ' communication flag is set, numbered default names are used instead. Configured names are
        ' prefixed with the port number and two spaces.
        Common.Check_MonitoringControl()
        ' The mains and generator AC system values come from configuration words 0 and 77.
        MainsACSystem = ModConfig(0)
        GensACSystem = ModConfig(77)
        ' The group and Label90 show only when ModConfig(267) is exactly 1.
        GroupBox3.Visible = IIf(ModConfig(267) = 1, True, False)
        ' The plain comparison yields the same Boolean as the IIf above. With ModConfig(267) = 2,
        ' both the group and the label are hidden.
        Label90.Visible = (ModConfig(267) = 1)
        ' This test is made twice. The second test, further down, decides inputs 1-5, outputs 1-4
        ' and the buttons. Or reads both flags every time.
        If NorleNix.Common.ComData_Err Or NorleNix.Common.Com_Err Then
            ' The Select matches on the value, not on position, so listing case 2 before case 1
            ' changes nothing.
            Select Case InitValue(1)
                ' InitValue(1) picks the default-name language: 0 simplified Chinese, 2
                ' traditional Chinese, 1 English. Any other value leaves the label texts
                ' unchanged.
                Case 0
                    Label52.Text = "输入口 6"
                    Label51.Text = "输入口 7"
                    Label24.Text = "输出口 5"
                    Label82.Text = "输出口 6"
                Case 2
                    Label52.Text = "輸入口 6"
                    Label51.Text = "輸入口 7"
                    Label24.Text = "輸出口 5"
                    Label82.Text = "輸出口 6"

                Case 1
                    Label52.Text = "Input 6"
                    Label51.Text = "Input 7"
                    Label24.Text = "Output 5"
                    Label82.Text = "Output 6"

            End Select
        Else
            '6#――23
            Label52.Text = "6  " & DInItemStr(ModConfig(579))
            '7#――40
            Label51.Text = "7  " & DInItemStr(ModConfig(594))
            '5#――49
            Label24.Text = "5  " & OutItemStr(ModConfig(693))
            '6#――50
            Label82.Text = "6  " & OutItemStr(ModConfig(695))
            '8#
            If RealTimeData(170) > 9510 Or RealTimeData(170) = 9311 Or RealTimeData(170) = 9321 Then
                ' Input 8 is shown only when RealTimeData(170) is above 9510 or equals 9311 or
                ' 9321. The communication-error path never touches Label50 or PictureBox8, so they
                ' keep their previous state.
                Label50.Text = "8  " & DInItemStr(ModConfig(609))
                ' Input 8's name comes from word 609, continuing the stride of 15 used by every
                ' input: input n reads word 504 + 15(n-1), so input 6 reads 579.
                Label50.Visible = True
                PictureBox8.Visible = True

            Else
                ' This branch is taken, for example, for 9510 itself, since the test is strictly
                ' greater than, or for 9320.
                Label50.Visible = False
                PictureBox8.Visible = False
            End If

        End If
        ' These labels are set visible on both paths, so inputs 6-7 and outputs 5-6 always show,
        ' with either default or configured names.
        Label52.Visible = True
        Label51.Visible = True
        Label24.Visible = True
        Label82.Visible = True

        ' Reads the same two flags again to pick default or configured captions for the remaining
        ' ports and the button pairs.
        If NorleNix.Common.ComData_Err Or NorleNix.Common.Com_Err Then
            Select Case InitValue(1)
                Case 0
                    Label56.Text = "输入口 1"
                    Label66.Text = "输入口 2"
                    Label55.Text = "输入口 3"
                    Label54.Text = "输入口 4"
                    Label53.Text = "输入口 5"
                    Label42.Text = "输出口 1"
                    Label21.Text = "输出口 2"
                    Label22.Text = "输出口 3"
                    Label23.Text = "输出口 4"
                Case 2
                    Label56.Text = "輸入口 1"
                    Label66.Text = "輸入口 2"
                    Label55.Text = "輸入口 3"
                    Label54.Text = "輸入口 4"
                    Label53.Text = "輸入口 5"
                    Label42.Text = "輸出口 1"
                    Label21.Text = "輸出口 2"
                    Label22.Text = "輸出口 3"
                    Label23.Text = "輸出口 4"
                ' As in the first Select, an InitValue(1) outside 0, 1 and 2 leaves these nine
                ' captions as they were.
                Case 1
                    Label56.Text = "Input 1"
                    Label66.Text = "Input 2"
                    Label55.Text = "Input 3"
                    Label54.Text = "Input 4"
                    Label53.Text = "Input 5"
                    Label42.Text = "Output 1"
                    Label21.Text = "Output 2"
                    Label22.Text = "Output 3"
                    Label23.Text = "Output 4"
            End Select

            ' Without configuration no output can be known to have the manual function, so every
            ' manual button is hidden.
            Button1.Visible = False
            Button2.Visible = False
            Button3.Visible = False
            Button4.Visible = False
            Button5.Visible = False
            Button6.Visible = False
            Button7.Visible = False
            Button8.Visible = False
            Button9.Visible = False
            Button10.Visible = False
            Button11.Visible = False
            Button12.Visible = False

        Else
            ' 1#――80
            Label56.Text = "1  " & DInItemStr(ModConfig(504))
            '2#――81
            Label66.Text = "2  " & DInItemStr(ModConfig(519))
            '3#――82
            Label55.Text = "3  " & DInItemStr(ModConfig(534))
            '4#――83
            Label54.Text = "4  " & DInItemStr(ModConfig(549))
            '5#――84
            Label53.Text = "5  " & DInItemStr(ModConfig(564))

            '1#――45
            Label42.Text = "1  " & OutItemStr(ModConfig(685))
            '2#――46
            Label21.Text = "2  " & OutItemStr(ModConfig(687))
            '3#――47
            Label22.Text = "3  " & OutItemStr(ModConfig(689))
            '4#――48
            Label23.Text = "4  " & OutItemStr(ModConfig(691))

            ' Output function code 26 shows that output's pair of manual buttons. Output n maps to
            ' Button(2n-1) and Button(2n), so output 1 uses Button1/Button2 and output 6 uses
            ' Button11/Button12.
            If ModConfig(685) = 26 Then
                ' Each test reads the same word as the output's caption: output n uses word 685 +
                ' 2(n-1), so output 4 reads 691 and output 6 reads 695.
                Button1.Visible = True
                Button2.Visible = True
            Else
                ' Both states are set explicitly, so the result depends only on the current word
                ' and not on any earlier visibility.
                Button1.Visible = False
                Button2.Visible = False
            End If

            ' For example, ModConfig(687) = 26 shows Button3 and Button4, while 25 or 0 hides
            ' them.
            If ModConfig(687) = 26 Then
                Button3.Visible = True
                Button4.Visible = True
            Else
                Button3.Visible = False
                Button4.Visible = False
            End If

            If ModConfig(689) = 26 Then
                Button5.Visible = True
                Button6.Visible = True
            Else
                Button5.Visible = False
                Button6.Visible = False
            End If

            If ModConfig(691) = 26 Then
                Button7.Visible = True
                Button8.Visible = True
            Else
                Button7.Visible = False
                Button8.Visible = False
            End If

            ' Word 693 also supplies Label24's caption, so output 5's name and its buttons come
            ' from one setting.
            If ModConfig(693) = 26 Then
                Button9.Visible = True
                Button10.Visible = True
            Else
                Button9.Visible = False
                Button10.Visible = False
            End If

            ' Output 6 uses word 695, the same word read for Label82's caption.
            If ModConfig(695) = 26 Then
                Button11.Visible = True
                Button12.Visible = True
            Else
                Button11.Visible = False
                Button12.Visible = False
            End If

            ' Only this path makes these picture boxes visible. On a communication error they keep
            ' their current state.
            PictureBox6.Visible = True
            ' This method never hides any of these four, so once shown here they stay shown
            ' through any later call.
            PictureBox7.Visible = True
            PictureBox18.Visible = True
            PictureBox19.Visible = True
        End If

    End Sub

#End Region
End Class
