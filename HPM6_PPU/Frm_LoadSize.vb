' Lets the user set a load's active power with TrackBar2 and either its reactive share or its
' power factor with TrackBar3, and shows the resulting kW, kvar and lagging power factor in the
' labels. Track bar values are thousandths of full scale (Value/10 is shown as a percent).
' BigConfig_1350.ConfigList(2).ModValue turns TrackBar1 and TrackBar2 into kW, and
' ConfigList(3).ModValue is the kvar limit. RadioButton3 treats TrackBar3 as a kvar share and
' derives the power factor; RadioButton4 treats TrackBar3 as a power factor in thousandths,
' derives kvar and pulls TrackBar2 down when that kvar would pass the limit. Load fills the labels
' before setting Start_chuli, which gates both ValueChanged handlers.
Partial Public Class Frm_LoadSize
    Inherits System.Windows.Forms.Form

    Friend WithEvents TrackBar1 As UserControl.MyTrackBar
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As UserControl.MyTrackBar
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As UserControl.MyTrackBar
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label22 As System.Windows.Forms.Label

    ''' <summary>
    ''' Set only in Fp mode. TrackBar3_process rounds it to 4 decimals and the other methods round
    ''' to 3; it is 0 when active and reactive power are both zero.
    ''' </summary>
    Private PFFolat As Single '功率因数
    ''' <summary>
    ''' Reactive share in thousandths of the kvar limit, written only in kvar mode and capped at
    ''' 1000, which is shown as 100.0%.
    ''' </summary>
    Private kvarPer As UInt16 'KVAR百分数
    ''' <summary>
    ''' False until Load has filled the labels; both ValueChanged handlers do nothing while it is
    ''' false.
    ''' </summary>
    Private Start_chuli As Boolean
    '**********************************************************************************************************
    '此函数处理容量设置
    '**********************************************************************************************************
    Public Sub TrackBar3_process()
        ' Recomputes Label22 from the current bars. In Fp mode it derives the power factor
        ' P/sqrt(P²+Q²). In kvar mode it first raises TrackBar3 to the lowest power factor the
        ' kvar limit allows at the current kW, then derives kvar, and lowers TrackBar2 when the
        ' kvar would pass the limit.
        Dim KVarMax As Single
        Dim JX As Single
        If RadioButton3.Checked Then    'Fp
            KVarMax = BigConfig_1350.ConfigList(3).ModValue
            ' When P and Q are both zero JX stays 0, so there is no division by zero. Example:
            ' TrackBar2=500 and ModValue(2)=100 give P=50; TrackBar3=500 and KVarMax=100 give
            ' Q=50; JX=50/sqrt(5000)=0.7071, shown as "50.0%(50.0kvar 0.71 lag)".
            If TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue <> 0 Or (TrackBar3.Value * KVarMax <> 0) Then
                JX = TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000 / Math.Sqrt((TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000) ^ 2 + (KVarMax * TrackBar3.Value / 1000) ^ 2)
            End If
            Label22.Text = Format(TrackBar3.Value / 10, "###0.0") + "%(" + Format(KVarMax * TrackBar3.Value / 1000, "0.0") + "kvar " + Format(JX, "0.00") + " lag)"
            ' CInt rounds JX*10000 to an integer, so 0.70711 is stored as 0.7071.
            PFFolat = CInt(JX * 10000) / 10000
        ElseIf RadioButton4.Checked Then   'kvar
            Dim nowK As UInt16
            Dim nowKV As UInt16
            Dim KVarNow As Single
            nowK = BigConfig_1350.ConfigList(3).ModValue
            nowKV = BigConfig_1350.ConfigList(2).ModValue
            ' The test passes whenever nowKV is nonzero. JX is then the power factor reached when
            ' the full nowK kvar is added to the current kW, which is the lowest power factor the
            ' limit allows.
            If TrackBar2.Value * nowKV <> 0 Or nowKV <> 0 Then
                JX = TrackBar2.Value * nowKV / 1000 / Math.Sqrt((TrackBar2.Value * nowKV / 1000) ^ 2 + nowK ^ 2)
                ' Example: P=40 kW and nowK=30 give JX=0.8, so TrackBar3 values below 800 are
                ' raised to 800.
                If JX * 1000 > TrackBar3.Value Then
                    TrackBar3.Value = JX * 1000
                End If
                ' KVarNow = P·tan(acos(pf)) = sqrt(P²/pf² − P²). KVarNow stays 0 when the guard
                ' fails, for example when TrackBar3 is 0. Example: P=50 and pf=0.8 give
                ' sqrt(3906.25−2500)=37.5 kvar.
                If (TrackBar2.Value * nowKV) ^ 2 / (TrackBar3.Value / 100) ^ 2 - (TrackBar2.Value * nowKV) ^ 2 <> 0 And TrackBar3.Value / 100 <> 0 Then
                    KVarNow = Math.Sqrt(((TrackBar2.Value * nowKV / 1000) ^ 2) / (TrackBar3.Value / 1000) ^ 2 - (TrackBar2.Value * nowKV / 1000) ^ 2)
                End If
            End If

            If nowK <> 0 Then
                If KVarNow / nowK * 100 <= 100 Then
                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(KVarNow, "0.0") + " kvar:" + Format(KVarNow / nowK * 100, "0.0") + "%)"
                    ' With nowK=100 and KVarNow=37.5 this stores 375. The branch keeps the value
                    ' at or below 1000, so it fits UInt16.
                    kvarPer = KVarNow / nowK * 1000
                ElseIf KVarNow / nowK * 100 > 100 Then
                    ' Back-solves the active power at which the full nowK kvar gives this power
                    ' factor: P = Q·pf/sqrt(1−pf²). Example: nowK=30, nowKV=100, TrackBar3=800
                    ' gives 30·800·1000/(100·600)=400, that is 40 kW. TrackBar3=1000 is skipped
                    ' because the square root would be 0.
                    If nowKV <> 0 And TrackBar3.Value <> 1000 Then
                        TrackBar2.Value = CDbl(nowK) * TrackBar3.Value * 1000 / (nowKV * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value))
                    End If

                    ' KVarNow still holds the value computed before TrackBar2 was lowered, so the
                    ' label reports the limit itself as 100%.
                    If KVarNow > nowK Then
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(nowK, "0.0") + " kvar: 100.0%)"
                        kvarPer = 1000
                    Else
                        If (TrackBar2.Value * nowKV) ^ 2 / (TrackBar3.Value / 100) ^ 2 - (TrackBar2.Value * nowKV) ^ 2 <> 0 And TrackBar3.Value / 100 <> 0 Then
                            KVarNow = Math.Sqrt(((TrackBar2.Value * nowKV / 1000) ^ 2) / (TrackBar3.Value / 1000) ^ 2 - (TrackBar2.Value * nowKV / 1000) ^ 2)
                        End If
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(KVarNow, "0.0") + " kvar: 100.0%)"
                        kvarPer = 1000
                    End If
                End If
            Else
                ' With no kvar limit configured no percentage can be formed, so only a placeholder
                ' is shown.
                Label22.Text = "---"
            End If
        End If
    End Sub

    '###########################################################################################
    '此函数处理TrackBar3的滚动函数
    '##########################################################################################
    Private Sub TrackBar3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar3.ValueChanged
        ' Value changes made while the form is still being built are ignored until Load sets
        ' Start_chuli.
        If Start_chuli = True Then
            TrackBar3_process()
        End If
    End Sub
    '#########################################################################################
    'TrackBar的滚动事件
    '########################################################################################
    Private Sub TrackBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        ' Same arithmetic as TrackBar3_process, but it also refreshes Label24 with the kW figure.
        ' In kvar mode it does not raise TrackBar3 to the power-factor floor first, and it reads
        ' the ConfigList values directly instead of through UInt16 locals.
        Dim KVarMax As Single
        Dim JX As Single

        If Start_chuli = True Then

        Else
            Exit Sub
        End If
        If RadioButton3.Checked Then    'Fp
            KVarMax = BigConfig_1350.ConfigList(3).ModValue
            If TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue <> 0 Or (TrackBar3.Value * KVarMax <> 0) Then
                JX = TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000 / Math.Sqrt((TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000) ^ 2 + (TrackBar3.Value * KVarMax / 1000) ^ 2)
            End If
            ' Example: TrackBar2=500 and ModValue(2)=100 show "50.0%(50.0kW)".
            Label24.Text = Format(TrackBar2.Value / 10, "###0.0") + "%(" + Format(BigConfig_1350.ConfigList(2).ModValue * (TrackBar2.Value) / 1000, "0.0") + "kW)"
            Label22.Text = Format(TrackBar3.Value / 10, "###0.0") + "%(" + Format(KVarMax * TrackBar3.Value / 1000, "0.0") + "kvar " + Format(JX, "0.00") + " lag)"
            ' Rounds to 3 decimals here, unlike the 4 used in TrackBar3_process.
            PFFolat = (CInt(JX * 1000)) / 1000
        ElseIf RadioButton4.Checked Then   'kvar
            Dim KVarNow As Single
            If ((TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue) ^ 2) / ((TrackBar3.Value / 100) ^ 2) - (TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue) ^ 2 <> 0 And TrackBar3.Value / 100 <> 0 Then
                KVarNow = Math.Sqrt(((TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000) ^ 2) / (TrackBar3.Value / 1000) ^ 2 - (TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000) ^ 2)
            End If
            Label24.Text = Format(TrackBar2.Value / 10, "###0.0") + "%(" + Format(BigConfig_1350.ConfigList(2).ModValue * (TrackBar2.Value) / 1000, "0.0") + "kW)"
            If BigConfig_1350.ConfigList(3).ModValue <> 0 Then
                If KVarNow / BigConfig_1350.ConfigList(3).ModValue * 100 <= 100 Then
                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(KVarNow, "0.0") + " kvar:" + Format(KVarNow / BigConfig_1350.ConfigList(3).ModValue * 100, "0.0") + "%)"
                    kvarPer = KVarNow / BigConfig_1350.ConfigList(3).ModValue * 1000
                ElseIf KVarNow / BigConfig_1350.ConfigList(3).ModValue * 100 > 100 Then
                    If BigConfig_1350.ConfigList(2).ModValue <> 0 And TrackBar3.Value <> 1000 Then
                        ' Writes TrackBar2 from inside its own ValueChanged handler to cap active
                        ' power at the point where kvar reaches the limit.
                        TrackBar2.Value = CDbl(BigConfig_1350.ConfigList(3).ModValue) * TrackBar3.Value * 1000 / (BigConfig_1350.ConfigList(2).ModValue * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value))
                    End If

                    If KVarNow > BigConfig_1350.ConfigList(3).ModValue Then
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(BigConfig_1350.ConfigList(3).ModValue, "0.0") + " kvar: 100.0%)"
                        kvarPer = 1000
                    Else
                        If ((TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue) ^ 2) / ((TrackBar3.Value / 100) ^ 2) - (TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue) ^ 2 <> 0 And TrackBar3.Value / 100 <> 0 Then
                            KVarNow = Math.Sqrt(((TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000) ^ 2) / (TrackBar3.Value / 1000) ^ 2 - (TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000) ^ 2)
                        End If
                        Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(KVarNow, "0.0") + " kvar: 100.0%)"
                        kvarPer = 1000
                    End If
                End If
            Else
                Label22.Text = "---"
            End If
        End If
    End Sub
    '**********************************************************************
    '处理变比按钮 将本函数与Trackbar值改变函数连接一起，使用trackbar的值
    '**********************************************************************
    Private Sub CommanSub(ByVal WuGong As Integer, ByVal YouGong As Integer)
        ' Runs the same Fp/kvar calculation as the handlers, but takes the kvar limit (WuGong) and
        ' active rating (YouGong) as arguments instead of reading BigConfig_1350. It keeps the
        ' sign of a negative TrackBar2 when clamping and does not touch Label24.
        Dim KVarMax As Single
        Dim JX As Single
        If RadioButton3.Checked Then    'Fp
            KVarMax = WuGong
            If TrackBar2.Value * YouGong <> 0 Or (TrackBar3.Value * KVarMax <> 0) Then
                JX = TrackBar2.Value * YouGong / 1000 / Math.Sqrt((TrackBar2.Value * YouGong / 1000) ^ 2 + (KVarMax * TrackBar3.Value / 1000) ^ 2)
            End If

            Label22.Text = Format(TrackBar3.Value / 10, "###0.0") + "%(" + Format(KVarMax * TrackBar3.Value / 1000, "0.0") + "kvar " + Format(JX, "0.00") + " lag)"
            PFFolat = (CInt(JX * 1000)) / 1000
        ElseIf RadioButton4.Checked Then   'kvar
            Dim KVarNow As Single
            ' This guard uses the same thousandths scale as the square root below it, so it only
            ' skips TrackBar3=0 or a zero difference, and KVarNow stays 0 then.
            If ((TrackBar2.Value * YouGong) ^ 2) / ((TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong) ^ 2 <> 0 And TrackBar3.Value / 1000 <> 0 Then
                KVarNow = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2) / (TrackBar3.Value / 1000) ^ 2 - (TrackBar2.Value * YouGong / 1000) ^ 2)
            End If
            If WuGong <> 0 Then
                If KVarNow / WuGong * 100 <= 100 Then
                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(KVarNow, "0.0") + " kvar:" + Format(KVarNow / WuGong * 100, "0.0") + "%)"
                    kvarPer = KVarNow / WuGong * 1000
                ElseIf KVarNow / WuGong * 100 > 100 Then
                    If YouGong <> 0 And TrackBar3.Value <> 1000 Then
                        ' The clamp keeps TrackBar2's sign: −500 is replaced by the negated
                        ' magnitude. A value of 0 is left unchanged.
                        If TrackBar2.Value > 0 Then
                            TrackBar2.Value = CDbl(WuGong) * TrackBar3.Value * 1000 / (YouGong * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value))
                        ElseIf TrackBar2.Value < 0 Then
                            TrackBar2.Value = -1 * CInt(CDbl(WuGong) * TrackBar3.Value * 1000 / (YouGong * Math.Sqrt(1000000 - TrackBar3.Value * TrackBar3.Value)))
                        End If
                    End If


                    ' After the clamp, KVarNow is recomputed from the new TrackBar2, so the label
                    ' shows the kvar at the clamped power while the share is fixed at 100.0%.
                    If ((TrackBar2.Value * YouGong) ^ 2) / ((TrackBar3.Value / 1000) ^ 2) - (TrackBar2.Value * YouGong) ^ 2 <> 0 And TrackBar3.Value / 1000 <> 0 Then
                        KVarNow = Math.Sqrt(((TrackBar2.Value * YouGong / 1000) ^ 2) / (TrackBar3.Value / 1000) ^ 2 - (TrackBar2.Value * YouGong / 1000) ^ 2)
                    End If
                    Label22.Text = Format(TrackBar3.Value / 1000, "0.00") + " lag(" + Format(KVarNow, "0.0") + " kvar: 100.0%)"
                    kvarPer = 1000
                End If
            Else
                Label22.Text = "---"
            End If
        End If
    End Sub

    ''' <summary>
    ''' The labels are filled while Start_chuli is still false, so this first pass cannot start the
    ''' clamping logic in the ValueChanged handlers.
    ''' </summary>
    Private Sub Frm_LoadSize_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ComboBox1_SelectedIndexChanged(sender, e)
        Start_chuli = True
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Makes 0 the lowest active-power value TrackBar2 accepts.
        TrackBar2.Minimum = 0
        Label18.Text = Format(TrackBar1.Value / 10, "###0.0") + "%(" + Format(BigConfig_1350.ConfigList(2).ModValue * (TrackBar1.Value) / 1000, "0.0") + " KW)"
        Label24.Text = Format(TrackBar2.Value / 10, "###0.0") + "%(" + Format(BigConfig_1350.ConfigList(2).ModValue * (TrackBar2.Value) / 1000, "0.0") + "kW)"
        Dim KVarMax As Single
        Dim JX As Single

        KVarMax = BigConfig_1350.ConfigList(3).ModValue
        ' Always uses the Fp formulas and label format, whichever radio button is checked; the
        ' guard keeps JX at 0 when both powers are zero.
        If TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue <> 0 Or (TrackBar3.Value * KVarMax <> 0) Then
            JX = TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000 / Math.Sqrt((TrackBar2.Value * BigConfig_1350.ConfigList(2).ModValue / 1000) ^ 2 + (KVarMax * TrackBar3.Value / 1000) ^ 2)
        End If
        Label22.Text = Format(TrackBar3.Value / 10, "###0.0") + "%(" + Format(KVarMax * TrackBar3.Value / 1000, "0.0") + "kvar " + Format(JX, "0.00") + " lag)"
        ' Seeds PFFolat with the initial power factor, rounded to 3 decimals.
        PFFolat = (CInt(JX * 1000)) / 1000
    End Sub

End Class
