''' <summary>
''' A form that reveals up to six panels one at a time, each holding a lower row of three picture
''' boxes and an upper row of three more, which fill and empty like bar indicators as buttons are
''' clicked. Button1 and Button2 call showPanel or hidePanel with the current count before they
''' change it, so count always equals the number of panels left visible. Each panel n has its own
''' pair of counters, MPnDown and MPnUp, each held between 0 and 3. The boxes shown in a row must
''' always be the first ones, as many as its counter says, and showPanel and hidePanel zero a
''' panel's counters and hide its boxes together to keep that true. Five combo boxes only copy their
''' selected index into the MSC fields.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Number of panels currently visible, from 0 to 6. It starts at 0 to match Form1_Load hiding
    ''' every panel, and it is changed only by the Button1 and Button2 handlers, after the panel
    ''' change has been made.
    ''' </summary>
    Dim count = 0
    Dim MouseIsDown As Boolean = False
    ''' <summary>
    ''' Panel1 to Panel6 in that order, so index i is panel i+1. showPanel and hidePanel loop over
    ''' index ranges, which only works while this order is kept.
    ''' </summary>
    Dim PanelsList As New List(Of Panel)
    Dim ComboxList As New List(Of ComboBox)
    Dim selectSwitch As UInt16
    ''' <summary>
    ''' MSC1 to MSC5 take the SelectedIndex of ComboBox2 to ComboBox6 respectively, so a value of -1
    ''' means that box has no selection.
    ''' </summary>
    Dim MSC1, MSC2, MSC3, MSC4, MSC5, MSC6 As Integer
    ''' <summary>
    ''' Number of visible boxes in each panel's lower row (PictureBoxn1 to n3), kept between 0 and 3
    ''' by clamps after every change.
    ''' </summary>
    Dim MP1Down, MP2Down, MP3Down, MP4Down, MP5Down, MP6Down As Integer
    ''' <summary>
    ''' Number of visible boxes in each panel's upper row (PictureBoxn_1 to n_3), kept between 0 and
    ''' 3. It is shared by that row's two add buttons and its one remove button.
    ''' </summary>
    Dim MP1Up, MP2Up, MP3Up, MP4Up, MP5Up, MP6Up As Integer
    ''' <summary>
    ''' Registers the panels and combo boxes in fixed order, then hides all six panels so the screen
    ''' agrees with count being 0.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        count = 0
        PanelsList.Add(Panel1)
        PanelsList.Add(Panel2)
        PanelsList.Add(Panel3)
        PanelsList.Add(Panel4)
        PanelsList.Add(Panel5)
        PanelsList.Add(Panel6)
        ComboxList.Add(ComboBox2)
        ComboxList.Add(ComboBox3)
        ComboxList.Add(ComboBox4)
        ComboxList.Add(ComboBox5)
        ComboxList.Add(ComboBox6)
        ' Every panel starts hidden whatever the designer set, so the first Button1 click always
        ' shows Panel1 alone.
        For i = 0 To 5
            PanelsList(i).Visible = False
        Next

    End Sub

    ''' <summary>
    ''' Shows the next panel, then bumps count. showPanel reads the old value: with count = 2 it
    ''' shows indexes 0 to 2 and clears panel 3's boxes, and count becomes 3.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        showPanel()
        count = count + 1
        ' At count 6 showPanel matches no branch, so further clicks change nothing and this clamp
        ' keeps count at 6.
        If count > 6 Then
            count = 6
        End If

    End Sub

    ''' <summary>
    ''' For count = c from 0 to 5, makes panels 0 to c visible (panels already shown are set again)
    ''' and then empties panel c+1. That means setting its two counters to 0 and hiding all six of
    ''' its boxes, so a newly shown panel always starts blank even if it was filled before it was
    ''' last hidden. For count 6 no branch runs.
    ''' </summary>
    Public Sub showPanel()
        Dim i, j, k, l, m As Integer
        ' Only one branch runs, chosen by count. Its loop bound always equals count, so the panel
        ' it resets is the one it has just made visible.
        If count = 0 Then
            PanelsList(0).Visible = True
            MP1Down = 0
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            MP1Up = 0
            PictureBox1_1.Visible = False
            PictureBox1_2.Visible = False
            PictureBox1_3.Visible = False
        ElseIf count = 1 Then
            For i = 0 To 1
                PanelsList(i).Visible = True
            Next
            MP2Down = 0
            PictureBox21.Visible = False
            PictureBox22.Visible = False
            PictureBox23.Visible = False
            MP2Up = 0
            PictureBox2_1.Visible = False
            PictureBox2_2.Visible = False
            PictureBox2_3.Visible = False
        ElseIf count = 2 Then
            For j = 0 To 2
                PanelsList(j).Visible = True
            Next
            MP3Down = 0
            PictureBox31.Visible = False
            PictureBox32.Visible = False
            PictureBox33.Visible = False
            MP3Up = 0
            PictureBox3_1.Visible = False
            PictureBox3_2.Visible = False
            PictureBox3_3.Visible = False
        ElseIf count = 3 Then
            For k = 0 To 3
                PanelsList(k).Visible = True
            Next
            MP4Down = 0
            PictureBox41.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = False
            MP4Up = 0
            PictureBox4_1.Visible = False
            PictureBox4_2.Visible = False
            PictureBox4_3.Visible = False
        ElseIf count = 4 Then
            For l = 0 To 4
                PanelsList(l).Visible = True
            Next
            MP5Down = 0
            PictureBox51.Visible = False
            PictureBox52.Visible = False
            PictureBox53.Visible = False
            MP5Up = 0
            PictureBox5_1.Visible = False
            PictureBox5_2.Visible = False
            PictureBox5_3.Visible = False
        ElseIf count = 5 Then
            ' With count 5 this reveals the last panel, so all six are now visible and count will
            ' reach its limit of 6.
            For m = 0 To 5
                PanelsList(m).Visible = True
            Next
            MP6Down = 0
            PictureBox61.Visible = False
            PictureBox62.Visible = False
            PictureBox63.Visible = False
            MP6Up = 0
            PictureBox6_1.Visible = False
            PictureBox6_2.Visible = False
            PictureBox6_3.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Hides the last visible panel, then lowers count. hidePanel reads the old value: with count =
    ''' 3 it hides indexes 5 down to 2 and clears panel 3, and count becomes 2.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        hidePanel()
        count = count - 1
        ' At count 0 hidePanel matches no branch, so nothing happens and this clamp keeps count
        ' from going negative.
        If count < 0 Then
            count = 0
        End If

    End Sub

    ''' <summary>
    ''' For count = c from 1 to 6, hides every panel from index 5 down to c-1, which covers the
    ''' panel being removed and any already hidden after it. It then zeroes panel c's two counters
    ''' and hides its boxes. The next showPanel clears the panel again, so it is blank either way.
    ''' For count 0 no branch runs.
    ''' </summary>
    Public Sub hidePanel()
        Dim i, j, k, l, m As Integer
        ' With all six panels visible only the last one needs hiding, so this branch has no loop.
        If count = 6 Then
            PanelsList(5).Visible = False
            MP6Down = 0
            PictureBox61.Visible = False
            PictureBox62.Visible = False
            PictureBox63.Visible = False
            MP6Up = 0
            PictureBox6_1.Visible = False
            PictureBox6_2.Visible = False
            PictureBox6_3.Visible = False

        ElseIf count = 5 Then
            ' Step -1 is required because the start is above the end. Without it a Visual Basic
            ' For loop would run zero times and no panel would be hidden.
            For i = 5 To 4 Step -1
                PanelsList(i).Visible = False
            Next
            MP5Down = 0
            PictureBox51.Visible = False
            PictureBox52.Visible = False
            PictureBox53.Visible = False
            MP5Up = 0
            PictureBox5_1.Visible = False
            PictureBox5_2.Visible = False
            PictureBox5_3.Visible = False
        ElseIf count = 4 Then
            For j = 5 To 3 Step -1
                PanelsList(j).Visible = False
            Next
            MP4Down = 0
            PictureBox41.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = False
            MP4Up = 0
            PictureBox4_1.Visible = False
            PictureBox4_2.Visible = False
            PictureBox4_3.Visible = False
        ElseIf count = 3 Then
            For k = 5 To 2 Step -1
                PanelsList(k).Visible = False
            Next
            MP3Down = 0
            PictureBox31.Visible = False
            PictureBox32.Visible = False
            PictureBox33.Visible = False
            MP3Up = 0
            PictureBox3_1.Visible = False
            PictureBox3_2.Visible = False
            PictureBox3_3.Visible = False
        ElseIf count = 2 Then
            For l = 5 To 1 Step -1
                PanelsList(l).Visible = False
            Next
            MP2Down = 0
            PictureBox21.Visible = False
            PictureBox22.Visible = False
            PictureBox23.Visible = False
            MP2Up = 0
            PictureBox2_1.Visible = False
            PictureBox2_2.Visible = False
            PictureBox2_3.Visible = False
        ElseIf count = 1 Then
            ' With count 1 the loop runs over every index, which hides all panels and leaves the
            ' form as it was after loading.
            For m = 5 To 0 Step -1
                PanelsList(m).Visible = False
            Next
            MP1Down = 0
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False
            MP1Up = 0
            PictureBox1_1.Visible = False
            PictureBox1_2.Visible = False
            PictureBox1_3.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Adds one box to panel 1's lower row. With MP1Down = k, boxes 1 to k+1 are made visible, for
    ''' example 1 shows PictureBox11 and PictureBox12, and the counter then becomes 2.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' Each branch sets every box up to the new one visible, rather than only the new one. The
        ' row is therefore correct even if a box had been hidden some other way.
        If MP1Down = 0 Then
            PictureBox11.Visible = True
        ElseIf MP1Down = 1 Then
            PictureBox11.Visible = True
            PictureBox12.Visible = True
        ElseIf MP1Down = 2 Then
            PictureBox11.Visible = True
            PictureBox12.Visible = True
            PictureBox13.Visible = True

        End If
        ' At 3 no branch matches, so the row stays full and this clamp holds the counter at 3.
        MP1Down = MP1Down + 1
        If MP1Down > 3 Then
            MP1Down = 3
        End If

    End Sub


    ''' <summary>
    ''' Removes the highest visible box from panel 1's lower row. With MP1Down = k, exactly k-1
    ''' boxes stay visible, for example 2 leaves only PictureBox11.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click

        ' Each branch sets all three boxes, so the visible set is fully restated to match the
        ' lowered count, not just the top box switched off.
        If MP1Down = 3 Then
            PictureBox11.Visible = True
            PictureBox12.Visible = True
            PictureBox13.Visible = False
        ElseIf MP1Down = 2 Then
            PictureBox11.Visible = True
            PictureBox12.Visible = False
            PictureBox13.Visible = False
        ElseIf MP1Down = 1 Then
            PictureBox11.Visible = False
            PictureBox12.Visible = False
            PictureBox13.Visible = False

        End If
        ' At 0 no branch matched and nothing was hidden. The clamp stops the counter from going to
        ' -1, which would make the next add click match no branch.
        MP1Down = MP1Down - 1
        If MP1Down < 0 Then
            MP1Down = 0
        End If


    End Sub

    ''' <summary>
    ''' The same add step as for panel 1, applied to PictureBox21 to 23 through MP2Down. The counter
    ''' is capped at 3 after three clicks.
    ''' </summary>
    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        If MP2Down = 0 Then
            PictureBox21.Visible = True
        ElseIf MP2Down = 1 Then
            PictureBox21.Visible = True
            PictureBox22.Visible = True
        ElseIf MP2Down = 2 Then
            PictureBox21.Visible = True
            PictureBox22.Visible = True
            PictureBox23.Visible = True

        End If
        MP2Down = MP2Down + 1
        If MP2Down > 3 Then
            MP2Down = 3
        End If

    End Sub

    ''' <summary>
    ''' Removes panel 2's top lower box. With MP2Down = 3 only PictureBox21 and 22 stay visible and
    ''' the counter drops to 2.
    ''' </summary>
    Private Sub Button5_Click(sender As System.Object, e As System.EventArgs) Handles Button5.Click

        If MP2Down = 3 Then
            PictureBox21.Visible = True
            PictureBox22.Visible = True
            PictureBox23.Visible = False
        ElseIf MP2Down = 2 Then
            PictureBox21.Visible = True
            PictureBox22.Visible = False
            PictureBox23.Visible = False
        ElseIf MP2Down = 1 Then
            PictureBox21.Visible = False
            PictureBox22.Visible = False
            PictureBox23.Visible = False

        End If
        MP2Down = MP2Down - 1
        If MP2Down < 0 Then
            MP2Down = 0
        End If


    End Sub

    ''' <summary>
    ''' Adds the next lower box on panel 3, driven by MP3Down. At 0 only PictureBox31 appears.
    ''' </summary>
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        If MP3Down = 0 Then
            PictureBox31.Visible = True
        ElseIf MP3Down = 1 Then
            PictureBox31.Visible = True
            PictureBox32.Visible = True
        ElseIf MP3Down = 2 Then
            PictureBox31.Visible = True
            PictureBox32.Visible = True
            PictureBox33.Visible = True

        End If
        MP3Down = MP3Down + 1
        If MP3Down > 3 Then
            MP3Down = 3
        End If

    End Sub

    ''' <summary>
    ''' Removes panel 3's top lower box. At MP3Down = 1 all three boxes end hidden and the counter
    ''' reaches 0.
    ''' </summary>
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click

        If MP3Down = 3 Then
            PictureBox31.Visible = True
            PictureBox32.Visible = True
            PictureBox33.Visible = False
        ElseIf MP3Down = 2 Then
            PictureBox31.Visible = True
            PictureBox32.Visible = False
            PictureBox33.Visible = False
        ElseIf MP3Down = 1 Then
            PictureBox31.Visible = False
            PictureBox32.Visible = False
            PictureBox33.Visible = False

        End If
        MP3Down = MP3Down - 1
        If MP3Down < 0 Then
            MP3Down = 0
        End If


    End Sub

    ''' <summary>
    ''' Lower-row add for panel 4 using MP4Down, with the same clamp at 3 so extra clicks do
    ''' nothing.
    ''' </summary>
    Private Sub Button10_Click(sender As System.Object, e As System.EventArgs) Handles Button10.Click
        If MP4Down = 0 Then
            PictureBox41.Visible = True
        ElseIf MP4Down = 1 Then
            PictureBox41.Visible = True
            PictureBox42.Visible = True
        ElseIf MP4Down = 2 Then
            PictureBox41.Visible = True
            PictureBox42.Visible = True
            PictureBox43.Visible = True

        End If
        MP4Down = MP4Down + 1
        If MP4Down > 3 Then
            MP4Down = 3
        End If

    End Sub

    ''' <summary>
    ''' Lower-row remove for panel 4. Clicking at MP4Down = 0 leaves the boxes alone and keeps the
    ''' counter at 0.
    ''' </summary>
    Private Sub Button9_Click(sender As System.Object, e As System.EventArgs) Handles Button9.Click

        If MP4Down = 3 Then
            PictureBox41.Visible = True
            PictureBox42.Visible = True
            PictureBox43.Visible = False
        ElseIf MP4Down = 2 Then
            PictureBox41.Visible = True
            PictureBox42.Visible = False
            PictureBox43.Visible = False
        ElseIf MP4Down = 1 Then
            PictureBox41.Visible = False
            PictureBox42.Visible = False
            PictureBox43.Visible = False

        End If
        MP4Down = MP4Down - 1
        If MP4Down < 0 Then
            MP4Down = 0
        End If


    End Sub

    ''' <summary>
    ''' Lower-row add for panel 5 through MP5Down. The boxes show in order PictureBox51, 52 and then
    ''' 53.
    ''' </summary>
    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        If MP5Down = 0 Then
            PictureBox51.Visible = True
        ElseIf MP5Down = 1 Then
            PictureBox51.Visible = True
            PictureBox52.Visible = True
        ElseIf MP5Down = 2 Then
            PictureBox51.Visible = True
            PictureBox52.Visible = True
            PictureBox53.Visible = True

        End If
        MP5Down = MP5Down + 1
        If MP5Down > 3 Then
            MP5Down = 3
        End If

    End Sub

    ''' <summary>
    ''' Lower-row remove for panel 5. The boxes hide in reverse order, 53, 52 and then 51.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click

        If MP5Down = 3 Then
            PictureBox51.Visible = True
            PictureBox52.Visible = True
            PictureBox53.Visible = False
        ElseIf MP5Down = 2 Then
            PictureBox51.Visible = True
            PictureBox52.Visible = False
            PictureBox53.Visible = False
        ElseIf MP5Down = 1 Then
            PictureBox51.Visible = False
            PictureBox52.Visible = False
            PictureBox53.Visible = False

        End If
        MP5Down = MP5Down - 1
        If MP5Down < 0 Then
            MP5Down = 0
        End If


    End Sub

    ''' <summary>
    ''' Lower-row add for panel 6 through MP6Down. hidePanel with count 6 resets this counter to 0.
    ''' </summary>
    Private Sub Button14_Click(sender As System.Object, e As System.EventArgs) Handles Button14.Click
        If MP6Down = 0 Then
            PictureBox61.Visible = True
        ElseIf MP6Down = 1 Then
            PictureBox61.Visible = True
            PictureBox62.Visible = True
        ElseIf MP6Down = 2 Then
            PictureBox61.Visible = True
            PictureBox62.Visible = True
            PictureBox63.Visible = True

        End If
        MP6Down = MP6Down + 1
        If MP6Down > 3 Then
            MP6Down = 3
        End If

    End Sub

    ''' <summary>
    ''' Lower-row remove for panel 6, the counterpart of Button14_Click on the same MP6Down counter.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click

        If MP6Down = 3 Then
            PictureBox61.Visible = True
            PictureBox62.Visible = True
            PictureBox63.Visible = False
        ElseIf MP6Down = 2 Then
            PictureBox61.Visible = True
            PictureBox62.Visible = False
            PictureBox63.Visible = False
        ElseIf MP6Down = 1 Then
            PictureBox61.Visible = False
            PictureBox62.Visible = False
            PictureBox63.Visible = False

        End If
        MP6Down = MP6Down - 1
        If MP6Down < 0 Then
            MP6Down = 0
        End If


    End Sub

    ''' <summary>
    ''' Adds the next box to panel 1's upper row and gives only that new box the zhoufa image. Boxes
    ''' shown earlier keep whichever image they got when they were added.
    ''' </summary>
    Private Sub Button16_Click(sender As System.Object, e As System.EventArgs) Handles Button16.Click
        ' The image is set just when a box is revealed. A box that was hidden keeps its old image
        ' until it is revealed again and overwritten, so a stale image is never visible.
        If MP1Up = 0 Then
            PictureBox1_1.Visible = True
            PictureBox1_1.Image = My.Resources.zhoufa
        ElseIf MP1Up = 1 Then
            PictureBox1_1.Visible = True
            PictureBox1_2.Visible = True
            PictureBox1_2.Image = My.Resources.zhoufa
        ElseIf MP1Up = 2 Then
            PictureBox1_1.Visible = True
            PictureBox1_2.Visible = True
            PictureBox1_3.Visible = True
            PictureBox1_3.Image = My.Resources.zhoufa
        End If
        ' Button15_Click shares this counter, so the two add buttons fill the same three slots in
        ' click order. At 3 neither adds anything more.
        MP1Up = MP1Up + 1
        If MP1Up > 3 Then
            MP1Up = 3
        End If

    End Sub

    ''' <summary>
    ''' Like Button16_Click but with the andian image. For example, Button16 then Button15 then
    ''' Button16 gives a row of zhoufa, andian, zhoufa with MP1Up = 3.
    ''' </summary>
    Private Sub Button15_Click(sender As System.Object, e As System.EventArgs) Handles Button15.Click
        If MP1Up = 0 Then
            PictureBox1_1.Visible = True
            PictureBox1_1.Image = My.Resources.andian
        ElseIf MP1Up = 1 Then
            PictureBox1_1.Visible = True
            PictureBox1_2.Visible = True
            PictureBox1_2.Image = My.Resources.andian
        ElseIf MP1Up = 2 Then
            PictureBox1_1.Visible = True
            PictureBox1_2.Visible = True
            PictureBox1_3.Visible = True
            PictureBox1_3.Image = My.Resources.andian
        End If
        MP1Up = MP1Up + 1
        If MP1Up > 3 Then
            MP1Up = 3
        End If

    End Sub

    ''' <summary>
    ''' Removes panel 1's top upper box whichever image it has. The image stays assigned to the
    ''' hidden box and is replaced on the next add.
    ''' </summary>
    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click

        ' The remove step only changes visibility. Image choice belongs entirely to the two add
        ' buttons.
        If MP1Up = 3 Then
            PictureBox1_1.Visible = True
            PictureBox1_2.Visible = True
            PictureBox1_3.Visible = False
        ElseIf MP1Up = 2 Then
            PictureBox1_1.Visible = True
            PictureBox1_2.Visible = False
            PictureBox1_3.Visible = False
        ElseIf MP1Up = 1 Then
            PictureBox1_1.Visible = False
            PictureBox1_2.Visible = False
            PictureBox1_3.Visible = False
        End If
        ' Clamped at 0 so that a later add click matches the first branch and starts again at
        ' PictureBox1_1.
        MP1Up = MP1Up - 1
        If MP1Up < 0 Then
            MP1Up = 0
        End If

    End Sub

    ''' <summary>
    ''' Upper-row add with the zhoufa image for panel 2, sharing MP2Up with Button17_Click.
    ''' </summary>
    Private Sub Button18_Click(sender As System.Object, e As System.EventArgs) Handles Button18.Click
        If MP2Up = 0 Then
            PictureBox2_1.Visible = True
            PictureBox2_1.Image = My.Resources.zhoufa
        ElseIf MP2Up = 1 Then
            PictureBox2_1.Visible = True
            PictureBox2_2.Visible = True
            PictureBox2_2.Image = My.Resources.zhoufa
        ElseIf MP2Up = 2 Then
            PictureBox2_1.Visible = True
            PictureBox2_2.Visible = True
            PictureBox2_3.Visible = True
            PictureBox2_3.Image = My.Resources.zhoufa
        End If
        MP2Up = MP2Up + 1
        If MP2Up > 3 Then
            MP2Up = 3
        End If


    End Sub

    ''' <summary>
    ''' Upper-row add with the andian image for panel 2. After Button18 and Button17 the row shows
    ''' zhoufa then andian.
    ''' </summary>
    Private Sub Button17_Click(sender As System.Object, e As System.EventArgs) Handles Button17.Click
        If MP2Up = 0 Then
            PictureBox2_1.Visible = True
            PictureBox2_1.Image = My.Resources.andian
        ElseIf MP2Up = 1 Then
            PictureBox2_1.Visible = True
            PictureBox2_2.Visible = True
            PictureBox2_2.Image = My.Resources.andian
        ElseIf MP2Up = 2 Then
            PictureBox2_1.Visible = True
            PictureBox2_2.Visible = True
            PictureBox2_3.Visible = True
            PictureBox2_3.Image = My.Resources.andian
        End If
        MP2Up = MP2Up + 1
        If MP2Up > 3 Then
            MP2Up = 3
        End If

    End Sub

    ''' <summary>
    ''' Upper-row remove for panel 2. With MP2Up = 2 only PictureBox2_1 stays visible.
    ''' </summary>
    Private Sub Button28_Click(sender As System.Object, e As System.EventArgs) Handles Button28.Click

        If MP2Up = 3 Then
            PictureBox2_1.Visible = True
            PictureBox2_2.Visible = True
            PictureBox2_3.Visible = False
        ElseIf MP2Up = 2 Then
            PictureBox2_1.Visible = True
            PictureBox2_2.Visible = False
            PictureBox2_3.Visible = False
        ElseIf MP2Up = 1 Then
            PictureBox2_1.Visible = False
            PictureBox2_2.Visible = False
            PictureBox2_3.Visible = False
        End If
        MP2Up = MP2Up - 1
        If MP2Up < 0 Then
            MP2Up = 0
        End If


    End Sub

    ''' <summary>
    ''' Upper-row add with the zhoufa image for panel 3, through MP3Up.
    ''' </summary>
    Private Sub Button20_Click(sender As System.Object, e As System.EventArgs) Handles Button20.Click
        If MP3Up = 0 Then
            PictureBox3_1.Visible = True
            PictureBox3_1.Image = My.Resources.zhoufa
        ElseIf MP3Up = 1 Then
            PictureBox3_1.Visible = True
            PictureBox3_2.Visible = True
            PictureBox3_2.Image = My.Resources.zhoufa
        ElseIf MP3Up = 2 Then
            PictureBox3_1.Visible = True
            PictureBox3_2.Visible = True
            PictureBox3_3.Visible = True
            PictureBox3_3.Image = My.Resources.zhoufa
        End If
        MP3Up = MP3Up + 1
        If MP3Up > 3 Then
            MP3Up = 3
        End If


    End Sub

    ''' <summary>
    ''' Upper-row add with the andian image for panel 3. It is capped with Button20_Click at three
    ''' boxes in total.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        If MP3Up = 0 Then
            PictureBox3_1.Visible = True
            PictureBox3_1.Image = My.Resources.andian
        ElseIf MP3Up = 1 Then
            PictureBox3_1.Visible = True
            PictureBox3_2.Visible = True
            PictureBox3_2.Image = My.Resources.andian
        ElseIf MP3Up = 2 Then
            PictureBox3_1.Visible = True
            PictureBox3_2.Visible = True
            PictureBox3_3.Visible = True
            PictureBox3_3.Image = My.Resources.andian
        End If
        MP3Up = MP3Up + 1
        If MP3Up > 3 Then
            MP3Up = 3
        End If


    End Sub

    ''' <summary>
    ''' Upper-row remove for panel 3. It leaves the hidden box's image in place and lowers MP3Up by
    ''' one, never below 0.
    ''' </summary>
    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click

        If MP3Up = 3 Then
            PictureBox3_1.Visible = True
            PictureBox3_2.Visible = True
            PictureBox3_3.Visible = False
        ElseIf MP3Up = 2 Then
            PictureBox3_1.Visible = True
            PictureBox3_2.Visible = False
            PictureBox3_3.Visible = False
        ElseIf MP3Up = 1 Then
            PictureBox3_1.Visible = False
            PictureBox3_2.Visible = False
            PictureBox3_3.Visible = False
        End If
        MP3Up = MP3Up - 1
        If MP3Up < 0 Then
            MP3Up = 0
        End If
    End Sub

    ''' <summary>
    ''' Upper-row add with the zhoufa image for panel 4, through MP4Up.
    ''' </summary>
    Private Sub Button22_Click(sender As System.Object, e As System.EventArgs) Handles Button22.Click
        If MP4Up = 0 Then
            PictureBox4_1.Visible = True
            PictureBox4_1.Image = My.Resources.zhoufa
        ElseIf MP4Up = 1 Then
            PictureBox4_1.Visible = True
            PictureBox4_2.Visible = True
            PictureBox4_2.Image = My.Resources.zhoufa
        ElseIf MP4Up = 2 Then
            PictureBox4_1.Visible = True
            PictureBox4_2.Visible = True
            PictureBox4_3.Visible = True
            PictureBox4_3.Image = My.Resources.zhoufa
        End If
        MP4Up = MP4Up + 1
        If MP4Up > 3 Then
            MP4Up = 3
        End If


    End Sub

    ''' <summary>
    ''' Upper-row add with the andian image for panel 4, on the same counter as Button22_Click.
    ''' </summary>
    Private Sub Button21_Click(sender As System.Object, e As System.EventArgs) Handles Button21.Click
        If MP4Up = 0 Then
            PictureBox4_1.Visible = True
            PictureBox4_1.Image = My.Resources.andian
        ElseIf MP4Up = 1 Then
            PictureBox4_1.Visible = True
            PictureBox4_2.Visible = True
            PictureBox4_2.Image = My.Resources.andian
        ElseIf MP4Up = 2 Then
            PictureBox4_1.Visible = True
            PictureBox4_2.Visible = True
            PictureBox4_3.Visible = True
            PictureBox4_3.Image = My.Resources.andian
        End If
        MP4Up = MP4Up + 1
        If MP4Up > 3 Then
            MP4Up = 3
        End If


    End Sub

    ''' <summary>
    ''' Upper-row remove for panel 4. At MP4Up = 3 it hides only PictureBox4_3.
    ''' </summary>
    Private Sub Button30_Click(sender As System.Object, e As System.EventArgs) Handles Button30.Click


        If MP4Up = 3 Then
            PictureBox4_1.Visible = True
            PictureBox4_2.Visible = True
            PictureBox4_3.Visible = False
        ElseIf MP4Up = 2 Then
            PictureBox4_1.Visible = True
            PictureBox4_2.Visible = False
            PictureBox4_3.Visible = False
        ElseIf MP4Up = 1 Then
            PictureBox4_1.Visible = False
            PictureBox4_2.Visible = False
            PictureBox4_3.Visible = False
        End If
        MP4Up = MP4Up - 1
        If MP4Up < 0 Then
            MP4Up = 0
        End If

    End Sub

    ''' <summary>
    ''' Upper-row add with the zhoufa image for panel 5, through MP5Up.
    ''' </summary>
    Private Sub Button24_Click(sender As System.Object, e As System.EventArgs) Handles Button24.Click
        If MP5Up = 0 Then
            PictureBox5_1.Visible = True
            PictureBox5_1.Image = My.Resources.zhoufa
        ElseIf MP5Up = 1 Then
            PictureBox5_1.Visible = True
            PictureBox5_2.Visible = True
            PictureBox5_2.Image = My.Resources.zhoufa
        ElseIf MP5Up = 2 Then
            PictureBox5_1.Visible = True
            PictureBox5_2.Visible = True
            PictureBox5_3.Visible = True
            PictureBox5_3.Image = My.Resources.zhoufa
        End If
        MP5Up = MP5Up + 1
        If MP5Up > 3 Then
            MP5Up = 3
        End If


    End Sub

    ''' <summary>
    ''' Upper-row add with the andian image for panel 5. Mixed clicks alternate images slot by slot.
    ''' </summary>
    Private Sub Button23_Click(sender As System.Object, e As System.EventArgs) Handles Button23.Click
        If MP5Up = 0 Then
            PictureBox5_1.Visible = True
            PictureBox5_1.Image = My.Resources.andian
        ElseIf MP5Up = 1 Then
            PictureBox5_1.Visible = True
            PictureBox5_2.Visible = True
            PictureBox5_2.Image = My.Resources.andian
        ElseIf MP5Up = 2 Then
            PictureBox5_1.Visible = True
            PictureBox5_2.Visible = True
            PictureBox5_3.Visible = True
            PictureBox5_3.Image = My.Resources.andian
        End If
        MP5Up = MP5Up + 1
        If MP5Up > 3 Then
            MP5Up = 3
        End If


    End Sub

    ''' <summary>
    ''' Upper-row remove for panel 5. The counter drops by one and is clamped at 0.
    ''' </summary>
    Private Sub Button31_Click(sender As System.Object, e As System.EventArgs) Handles Button31.Click


        If MP5Up = 3 Then
            PictureBox5_1.Visible = True
            PictureBox5_2.Visible = True
            PictureBox5_3.Visible = False
        ElseIf MP5Up = 2 Then
            PictureBox5_1.Visible = True
            PictureBox5_2.Visible = False
            PictureBox5_3.Visible = False
        ElseIf MP5Up = 1 Then
            PictureBox5_1.Visible = False
            PictureBox5_2.Visible = False
            PictureBox5_3.Visible = False
        End If
        MP5Up = MP5Up - 1
        If MP5Up < 0 Then
            MP5Up = 0
        End If


    End Sub

    ''' <summary>
    ''' Upper-row add with the zhoufa image for panel 6. hidePanel and showPanel reset MP6Up, so
    ''' after a reset this starts at PictureBox6_1.
    ''' </summary>
    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        If MP6Up = 0 Then
            PictureBox6_1.Visible = True
            PictureBox6_1.Image = My.Resources.zhoufa
        ElseIf MP6Up = 1 Then
            PictureBox6_1.Visible = True
            PictureBox6_2.Visible = True
            PictureBox6_2.Image = My.Resources.zhoufa
        ElseIf MP6Up = 2 Then
            PictureBox6_1.Visible = True
            PictureBox6_2.Visible = True
            PictureBox6_3.Visible = True
            PictureBox6_3.Image = My.Resources.zhoufa
        End If
        MP6Up = MP6Up + 1
        If MP6Up > 3 Then
            MP6Up = 3
        End If
    End Sub

    ''' <summary>
    ''' Upper-row add with the andian image for panel 6, sharing MP6Up with Button26_Click.
    ''' </summary>
    Private Sub Button25_Click(sender As System.Object, e As System.EventArgs) Handles Button25.Click
        If MP6Up = 0 Then
            PictureBox6_1.Visible = True
            PictureBox6_1.Image = My.Resources.andian
        ElseIf MP6Up = 1 Then
            PictureBox6_1.Visible = True
            PictureBox6_2.Visible = True
            PictureBox6_2.Image = My.Resources.andian
        ElseIf MP6Up = 2 Then
            PictureBox6_1.Visible = True
            PictureBox6_2.Visible = True
            PictureBox6_3.Visible = True
            PictureBox6_3.Image = My.Resources.andian
        End If
        MP6Up = MP6Up + 1
        If MP6Up > 3 Then
            MP6Up = 3
        End If
    End Sub

    ''' <summary>
    ''' Upper-row remove for panel 6. It hides the highest box, and the clamp keeps MP6Up at 0 or
    ''' above.
    ''' </summary>
    Private Sub Button32_Click(sender As System.Object, e As System.EventArgs) Handles Button32.Click
        If MP6Up = 3 Then
            PictureBox6_1.Visible = True
            PictureBox6_2.Visible = True
            PictureBox6_3.Visible = False
        ElseIf MP6Up = 2 Then
            PictureBox6_1.Visible = True
            PictureBox6_2.Visible = False
            PictureBox6_3.Visible = False
        ElseIf MP6Up = 1 Then
            PictureBox6_1.Visible = False
            PictureBox6_2.Visible = False
            PictureBox6_3.Visible = False
        End If
        MP6Up = MP6Up - 1
        If MP6Up < 0 Then
            MP6Up = 0
        End If
    End Sub

    ''' <summary>
    ''' The field number is one lower than the combo box number: ComboBox2 feeds MSC1, up to
    ''' ComboBox6 feeding MSC5.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        MSC1 = ComboBox2.SelectedIndex
    End Sub

    ''' <summary>
    ''' Stores ComboBox3's selection in MSC2, or -1 when its selection is cleared.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        MSC2 = ComboBox3.SelectedIndex
    End Sub

    ''' <summary>
    ''' Stores ComboBox4's selection in MSC3. The field holds whatever index was last selected.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        MSC3 = ComboBox4.SelectedIndex
    End Sub

    ''' <summary>
    ''' Stores ComboBox5's selection in MSC4, following the same offset-by-one mapping.
    ''' </summary>
    Private Sub ComboBox5_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        MSC4 = ComboBox5.SelectedIndex
    End Sub

    ''' <summary>
    ''' Stores ComboBox6's selection in MSC5, the last of the five combo boxes listed in ComboxList.
    ''' </summary>
    Private Sub ComboBox6_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBox6.SelectedIndexChanged
        MSC5 = ComboBox6.SelectedIndex
    End Sub
End Class
