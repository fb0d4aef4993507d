' Shows a live view of PLC debug memory on this test form. Each timer tick reads the shared
' PLC_Debug_Data word array. Words 0–2 drive 40 bit LEDs, and words 3–62 fill counter and timer
' labels. Word pairs starting at 63 make 40 32-bit values for VarLbls. LedDisplayN1 draws each LED
' using the bit test in BitDataN, and DisplayData decides whether a value is shown as a number or
' replaced by its picture box.
Option Explicit On
Imports NorleNix
Imports HPM6_PPU.TagConfig

#Region "PLC测试FROM"
Partial Public Class PLC_Test2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs every tick and only reads PLC_Debug_Data, so the screen follows whatever fills that
    ''' array. Bits 0–15 of words 0 and 1 and bits 0–7 of word 2 go to 40 LEDs, so the PictureBox
    ''' numbers do not run in bit order.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As System.EventArgs) Handles Timer1.Tick
        Call LedDisplayN1(PictureBox1, PLC_Debug_Data(0), 0)
        Call LedDisplayN1(PictureBox2, PLC_Debug_Data(0), 1)
        Call LedDisplayN1(PictureBox3, PLC_Debug_Data(0), 2)
        Call LedDisplayN1(PictureBox4, PLC_Debug_Data(0), 3)
        Call LedDisplayN1(PictureBox5, PLC_Debug_Data(0), 4)
        Call LedDisplayN1(PictureBox6, PLC_Debug_Data(0), 5)
        Call LedDisplayN1(PictureBox7, PLC_Debug_Data(0), 6)
        Call LedDisplayN1(PictureBox8, PLC_Debug_Data(0), 7)
        Call LedDisplayN1(PictureBox9, PLC_Debug_Data(0), 8)
        Call LedDisplayN1(PictureBox10, PLC_Debug_Data(0), 9)
        Call LedDisplayN1(PictureBox20, PLC_Debug_Data(0), 10)
        Call LedDisplayN1(PictureBox19, PLC_Debug_Data(0), 11)
        Call LedDisplayN1(PictureBox18, PLC_Debug_Data(0), 12)
        Call LedDisplayN1(PictureBox17, PLC_Debug_Data(0), 13)
        Call LedDisplayN1(PictureBox16, PLC_Debug_Data(0), 14)
        Call LedDisplayN1(PictureBox15, PLC_Debug_Data(0), 15)

        Call LedDisplayN1(PictureBox14, PLC_Debug_Data(1), 0)
        Call LedDisplayN1(PictureBox13, PLC_Debug_Data(1), 1)
        Call LedDisplayN1(PictureBox12, PLC_Debug_Data(1), 2)
        Call LedDisplayN1(PictureBox11, PLC_Debug_Data(1), 3)
        Call LedDisplayN1(PictureBox30, PLC_Debug_Data(1), 4)
        Call LedDisplayN1(PictureBox29, PLC_Debug_Data(1), 5)
        Call LedDisplayN1(PictureBox28, PLC_Debug_Data(1), 6)
        Call LedDisplayN1(PictureBox27, PLC_Debug_Data(1), 7)
        Call LedDisplayN1(PictureBox26, PLC_Debug_Data(1), 8)
        Call LedDisplayN1(PictureBox25, PLC_Debug_Data(1), 9)
        Call LedDisplayN1(PictureBox24, PLC_Debug_Data(1), 10)
        Call LedDisplayN1(PictureBox23, PLC_Debug_Data(1), 11)
        Call LedDisplayN1(PictureBox22, PLC_Debug_Data(1), 12)
        Call LedDisplayN1(PictureBox21, PLC_Debug_Data(1), 13)
        Call LedDisplayN1(PictureBox40, PLC_Debug_Data(1), 14)
        Call LedDisplayN1(PictureBox39, PLC_Debug_Data(1), 15)

        Call LedDisplayN1(PictureBox38, PLC_Debug_Data(2), 0)
        Call LedDisplayN1(PictureBox37, PLC_Debug_Data(2), 1)
        Call LedDisplayN1(PictureBox36, PLC_Debug_Data(2), 2)
        Call LedDisplayN1(PictureBox35, PLC_Debug_Data(2), 3)
        Call LedDisplayN1(PictureBox34, PLC_Debug_Data(2), 4)
        Call LedDisplayN1(PictureBox33, PLC_Debug_Data(2), 5)
        Call LedDisplayN1(PictureBox32, PLC_Debug_Data(2), 6)
        Call LedDisplayN1(PictureBox31, PLC_Debug_Data(2), 7)
        Dim i As Byte = 0
        ' Words 3–22 hold the 20 counters and are shown as plain integers.
        For i = 0 To 19    ' #06- - - 用于调试PLC的参数内存

            DisplayData(PLC_Debug_Data(3 + i), CounterLbls(i), CounterPics(i))

        Next
        ' Words 23–32 (timers 0–9) are shown in tenths, while words 33–42 (timers 10–19) are shown
        ' raw.
        For i = 0 To 9
            DisplayData(PLC_Debug_Data(23 + i), TimerLbls(i), TimerPics(i), True)

        Next

        For i = 10 To 19
            DisplayData(PLC_Debug_Data(23 + i), TimerLbls(i), TimerPics(i), False)

        Next

        ' Words 43–52 are shown in tenths and words 53–62 raw, using the same split as above.
        For i = 0 To 9
            DisplayData(PLC_Debug_Data(43 + i), TimerLblsC(i), TimerPicsC(i), True)

        Next

        For i = 10 To 19
            DisplayData(PLC_Debug_Data(43 + i), TimerLblsC(i), TimerPicsC(i), False)

        Next

        ' Each value is built from the word at 64+2i as the high half and the word at 63+2i as the
        ' low half. For i=0 with word 64=1 and word 63=5, the value is 1*65536+5 = 65541. The last
        ' pair read is words 142 and 141.
        For i = 0 To 39
            VarLbls(i).Text = Cint32(PLC_Debug_Data(64 + i * 2) * Convert.ToUInt32(65536) + PLC_Debug_Data(63 + i * 2))
        Next
    End Sub
    Private Sub LedDisplayN1(ByRef Pbox As PictureBox, ByVal Bit As UShort, ByVal bit1 As UShort)   'submodel
        If BitDataN(Bit, bit1) Then

            Pbox.Image = My.Resources.LED亮

        Else
            Pbox.Image = My.Resources.ULight

        End If
    End Sub
    ''' <summary>
    ''' Shifts D right by d1 through integer division by 2^d1, then keeps the lowest bit. For D=5
    ''' and d1=2, 5\4=1 and 1 And 1 = 1, so the result is True. The And 15 keeps the shift within
    ''' 0–15.
    ''' </summary>
    Private Function BitDataN(ByVal D As UShort, ByVal d1 As UShort) As Boolean
        BitDataN = IIf((CType(D \ 2 ^ (d1 And 15), UShort) And 1) = 1, True, False)
    End Function
    Private Sub DisplayData(ByVal Data As UShort, ByVal Lbl As Label, ByVal Pic As PictureBox, Optional ByVal isTimer As Boolean = False)
        ' &HFFFF marks a slot with no value, so the label is hidden and the picture box is shown
        ' instead.
        If Data = &HFFFF Then
            Lbl.Visible = False : Pic.Visible = True
        Else
            Lbl.Visible = True : Pic.Visible = False
            If isTimer = False Then
                Lbl.Text = CStr(Data)
            Else
                ' Timer values count tenths: 123 is shown as "12.3".
                Lbl.Text = Format(Data / 10, "0.0")
            End If
        End If

    End Sub

End Class
#End Region
