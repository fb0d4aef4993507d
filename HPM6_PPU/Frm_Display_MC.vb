' Drives a remote-control display form. Timer handlers blink two indicator picture boxes, and the
' LedDisplayN_ helpers set a picture box to a lit or unlit lamp image based on BitDataN. Eight
' command labels share one set of hover, leave and click handlers: hovering shows a tooltip in the
' current Language, and clicking stores a numeric command code in ComCmd.RemoteControl. The two
' buttons store 41 the same way, so commands leave this form as values written to
' ComCmd.RemoteControl and RemoteContorlFlag.
Imports NorleNix.Common

Partial Public Class Frm_Display_MC
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Selects red or green in Timer1_Tick. It defaults to False, so Timer1 shows the green lamp
    ''' until something sets it True.
    ''' </summary>
    Dim AlarmRed As Boolean
    ''' <summary>
    ''' Each tick flips PictureBox14's visibility, so one full on-off blink takes two Timer1
    ''' intervals. The image is reassigned on every tick, even while the box is hidden, so a change
    ''' to AlarmRed shows on the next tick.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If PictureBox14.Visible = True Then
            PictureBox14.Visible = False
        Else
            PictureBox14.Visible = True
        End If
        If AlarmRed = True Then
            PictureBox14.Image = My.Resources.Red_Light
        Else
            PictureBox14.Image = My.Resources.Green_Light
        End If
    End Sub

    ''' <summary>
    ''' Blinks PictureBox14 like Timer1 but always with the yellow image. Since Timer1 also assigns
    ''' PictureBox14's image, whichever timer ticked last decides the colour shown.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If PictureBox14.Visible = True Then
            PictureBox14.Visible = False
        Else
            PictureBox14.Visible = True
        End If
        PictureBox14.Image = My.Resources.Yellow_Light
    End Sub

    ''' <summary>
    ''' Same toggle-every-tick blink as Timer1, applied to PictureBox17 with a fixed green image.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        If PictureBox17.Visible = True Then
            PictureBox17.Visible = False
        Else
            PictureBox17.Visible = True
        End If
        PictureBox17.Image = My.Resources.Green_Light
    End Sub
    ''' <summary>
    ''' Shows the lit red image when BitDataN(Bit, bit1) is True, otherwise the unlit one. Only
    ''' Pbox.Image is changed; the reference itself is never reassigned.
    ''' </summary>
    Public Sub LedDisplayN_Red(ByRef Pbox As PictureBox, ByVal Bit As UInt16, bit1 As UInt16)
        If BitDataN(Bit, bit1) = True Then
            Pbox.Image = My.Resources.Red_Light
        Else
            Pbox.Image = My.Resources.Red_Ulight
        End If
    End Sub
    Public Sub LedDisplayN_Yellow(ByRef Pbox As PictureBox, ByVal Bit As UInt16, bit1 As UInt16)
        If BitDataN(Bit, bit1) = True Then
            Pbox.Image = My.Resources.Yellow_Light
        Else
            Pbox.Image = My.Resources.Yellow_Ulight
        End If
    End Sub
    Public Sub LedDisplayN_Green(ByRef Pbox As PictureBox, ByVal Bit As UInt16, bit1 As UInt16)
        If BitDataN(Bit, bit1) = True Then
            Pbox.Image = My.Resources.Green_Light
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub
    ''' <summary>
    ''' Inverted form of LedDisplayN_Green: a False result from BitDataN gives the lit green image,
    ''' and True gives the unlit one.
    ''' </summary>
    Public Sub LedDisplayN_UGreen(ByRef Pbox As PictureBox, ByVal Bit As UInt16, bit1 As UInt16)
        If BitDataN(Bit, bit1) = False Then
            Pbox.Image = My.Resources.Green_Light
        Else
            Pbox.Image = My.Resources.Green_Ulight
        End If
    End Sub

    ''' <summary>
    ''' Shared by all eight command labels; sender is cast to Label, so any other control added to
    ''' Handles would throw here.
    ''' </summary>
    Private Sub Multicontrols_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseEnter, Label1.MouseEnter, Label7.MouseEnter, Label6.MouseEnter, Label5.MouseEnter, Label4.MouseEnter, Label3.MouseEnter, Label19.MouseEnter

        ' Stays empty if the label's name matches no case, which would set an empty tooltip.
        Dim url As String = ""
        Dim MyLabel As Label
        MyLabel = CType(sender, Label)
        MyLabel.Cursor = System.Windows.Forms.Cursors.Hand
        ' Picks the tooltip text by Language. Any value other than the two tested ones falls
        ' through to the Else branch with the traditional-character texts.
        If Language = _Language.简体中文 Then
            Select Case MyLabel.Name
                Case "Label1"
                    url = "分闸"
                Case "Label2"
                    url = "合闸"
                Case "Label3"
                    url = "停机"
                Case "Label4"
                    url = "自动"
                Case "Label5"
                    url = "半自动"
                Case "Label6"
                    url = "最高优先级"
                Case "Label7"
                    url = "起动"
                Case "Label19"
                    url = "应答"

            End Select
        ElseIf Language = _Language.英文 Then
            Select Case MyLabel.Name
                Case "Label1"
                    url = "Open"
                Case "Label2"
                    url = "Close"
                Case "Label3"
                    url = "Stop"
                Case "Label4"
                    url = "Auto"
                Case "Label5"
                    url = "Semi Auto"
                Case "Label6"
                    url = "1st Prior"
                Case "Label7"
                    url = "Start"
                Case "Label19"
                    url = "Answer"

            End Select
        Else
            Select Case MyLabel.Name
                Case "Label1"
                    url = "分閘"
                Case "Label2"
                    url = "合閘"
                Case "Label3"
                    url = "停機"
                Case "Label4"
                    url = "自動"
                Case "Label5"
                    url = "半自動"
                Case "Label6"
                    url = "最高優先級"
                Case "Label7"
                    url = "起動"
                Case "Label19"
                    url = "應答"

            End Select
        End If

        ' The tooltip is assigned on each hover, so a change to Language takes effect the next
        ' time the pointer enters a label.
        ToolTip1.SetToolTip(MyLabel, url)
    End Sub

    ''' <summary>
    ''' Hides the tooltip when the pointer leaves, so it doesn't stay on screen after its label is
    ''' left.
    ''' </summary>
    Private Sub Multicontrols_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseLeave, Label1.MouseLeave, Label7.MouseLeave, Label6.MouseLeave, Label5.MouseLeave, Label4.MouseLeave, Label3.MouseLeave, Label19.MouseLeave
        Dim MyLabel As Label
        MyLabel = CType(sender, Label)
        MyLabel.Cursor = System.Windows.Forms.Cursors.Hand
        ToolTip1.Hide(MyLabel)
    End Sub

    Private Sub Multicontrols_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.Click, Label1.Click, Label7.Click, Label6.Click, Label5.Click, Label4.Click, Label3.Click, Label19.Click
        Dim MyLabel As Label
        MyLabel = CType(sender, Label)
        MyLabel.Cursor = System.Windows.Forms.Cursors.Hand

        ' Maps the clicked label's name to a command code. A name with no case leaves
        ' ComCmd.RemoteControl unchanged.
        Select Case MyLabel.Name
            Case Is = "Label1"
                ComCmd.RemoteControl = 7  '分闸
            Case Is = "Label2"
                ComCmd.RemoteControl = 6  '合闸
            Case Is = "Label3"
                ComCmd.RemoteControl = 2  '停机
            Case Is = "Label4"
                ComCmd.RemoteControl = 4  '自动
            Case Is = "Label5"
                ComCmd.RemoteControl = 5  '半自动
            Case Is = "Label6"
                ComCmd.RemoteControl = 13  '最高优先级
            Case Is = "Label7"
                ComCmd.RemoteControl = 1  '起动
            Case Is = "Label19"
                ComCmd.RemoteControl = 14 '应答
        End Select
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint

    End Sub

    ''' <summary>
    ''' Writes code 41 without touching RemoteContorlFlag.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ComCmd.RemoteControl = 41

    End Sub

    ''' <summary>
    ''' Same code as Button1, but RemoteContorlFlag is cleared first, so both values change together
    ''' on one click.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        RemoteContorlFlag = 0
        ComCmd.RemoteControl = 41

    End Sub
End Class
