' Polls the shared DATARecord array on a timer and shows its records on six bus panels, CustBus1
' to CustBus6. On each tick, getPosition sorts each record into one of six per-bus lists by
' testing bits of paired configuration words. Records with ID 24 and up skip the lists and are
' written straight into a label on the matching panel. The tick then compares each list's size
' with the snapshot from the previous tick: if all sizes are unchanged, fillContent1 only
' refreshes contents, and if any size changed, fillContent also redoes visibility, setNum and the
' setInVis flags. Load and FormClosing raise and clear ComCmd.ReadMonitorDUOJI for as long as the
' form is open.
Imports NorleNix.Common
Imports NorleNix.SharedFun

Public Class Frm_DuoJi
    ''' <summary>
    ''' Records collected for each bus on the current tick: getPosition adds to List1 for bus index
    ''' j = 0 through List6 for j = 5, and Timer1_Tick clears all six before calling it.
    ''' </summary>
    Public List1 As New List(Of DataShow)
    Public List2 As New List(Of DataShow)
    Public List3 As New List(Of DataShow)
    Public List4 As New List(Of DataShow)
    Public List5 As New List(Of DataShow)
    Public List6 As New List(Of DataShow)

    ''' <summary>
    ''' Copies of the lists from the previous tick, compared by Count only. A tick where records
    ''' move between buses but every count stays the same still takes the fillContent1 path.
    ''' </summary>
    Public LastList1 As New List(Of DataShow)
    Public LastList2 As New List(Of DataShow)
    Public LastList3 As New List(Of DataShow)
    Public LastList4 As New List(Of DataShow)
    Public LastList5 As New List(Of DataShow)
    Public LastList6 As New List(Of DataShow)

    Public MP As New Hashtable

    Dim ii = 0

    ''' <summary>
    ''' Clears the flag that Load raised, so it stays set only while this form is open.
    ''' </summary>
    Private Sub Frm_DuoJi_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ComCmd.ReadMonitorDUOJI = False
    End Sub

    ''' <summary>
    ''' The flag is raised before the timer starts. All six panels start hidden, and only
    ''' fillContent or the disconnected branch of Timer1_Tick make them visible again.
    ''' </summary>
    Private Sub Frm_DuoJi_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ComCmd.ReadMonitorDUOJI = True
        CustBus1.Visible = False
        CustBus2.Visible = False
        CustBus3.Visible = False
        CustBus4.Visible = False
        CustBus5.Visible = False
        CustBus6.Visible = False

        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Comparisons bind tighter than Or, so this reads MainConn Or (UsbConn = 1) Or (UsbConn =
        ' 3).
        If MainConn Or UsbConn = 1 Or UsbConn = 3 Then
            ' The timer is stopped while a tick does its work so a slow refresh cannot overlap the
            ' next tick; each path inside this branch turns it back on.
            Timer1.Enabled = False
            ' With no records, the lists and snapshots are left as they were and nothing on screen
            ' changes.
            If DATARecord.Length > 0 Then
                List1.Clear()
                List2.Clear()
                List3.Clear()
                List4.Clear()
                List5.Clear()
                List6.Clear()
                ' The lists are cleared before this check. When reading is blocked, the tick
                ' returns with empty lists and unchanged snapshots, and the next permitted tick
                ' rebuilds them from scratch.
                If CanRead = False Then
                    Timer1.Enabled = True
                    Return
                End If
                getPosition()
                ' Equal counts on all six buses mean the layout set by the last fillContent still
                ' fits, so only contents are refreshed. On the first tick the snapshots are empty,
                ' so if every list is also empty, fillContent1 runs against the still hidden
                ' panels.
                If (List1.Count = LastList1.Count And List2.Count = LastList2.Count And List3.Count = LastList3.Count And List4.Count = LastList4.Count And List5.Count = LastList5.Count And List6.Count = LastList6.Count) Then
                    fillContent1()
                Else
                    fillContent()
                End If

                ' The snapshot is refreshed only after a full getPosition and fill, so the next
                ' tick compares against the list sizes that were actually drawn.
                LastList1.Clear()
                LastList1.AddRange(List1)
                LastList2.Clear()
                LastList2.AddRange(List2)
                LastList3.Clear()
                LastList3.AddRange(List3)
                LastList4.Clear()
                LastList4.AddRange(List4)
                LastList5.Clear()
                LastList5.AddRange(List5)
                LastList6.Clear()
                LastList6.AddRange(List6)

            End If
            ' Re-enabled both after a normal pass and when DATARecord is empty.
            Timer1.Enabled = True
        Else
            ' Without a connection the timer is never disabled, so it keeps ticking and retrying.
            ' Only CustBus1 is shown, and it is reset with getDefault.
            CustBus1.Visible = True

            CustBus1.getDefault()
        End If
    End Sub

    ''' <summary>
    ''' Tests every record against each of the six buses. Bus j reads configuration words 98+2j and
    ''' 99+2j, so bus 0 uses 98 and 99 and bus 5 uses 108 and 109.
    ''' </summary>
    Public Sub getPosition()
        For i = 0 To DATARecord.Length - 1
            For j = 0 To 5
                ' IDs 24 and up never enter the lists; they are only written into the panel's
                ' Label2. The j loop is not left early here, so one record can appear on several
                ' panels' labels.
                If DATARecord(i).DATAID >= 24 Then
                    ' The upper byte of word 99+2j is tested at position DATAID-24, so DATAID 24
                    ' maps to position 0 of that byte.
                    If BitUshortN(BigConfig_2400.ConfigList(99 + j * 2).ModValue >> 8, DATARecord(i).DATAID - 24) Then
                        Dim ids As Double = DATARecord(i).DATAID - 24
                        If j = 0 Then
                            CustBus1.Panel9.Visible = True
                            ' DATAYG is shown in tenths: DATAID 25 with DATAYG 1234 gives the
                            ' label "ID:1   123.4kWh".
                            CustBus1.Label2.Text = "ID:" & ids & "   " & Format(DATARecord(i).DATAYG / 10, "0.0") & "kWh"
                        ElseIf j = 1 Then
                            CustBus2.Panel9.Visible = True
                            CustBus2.Label2.Text = "ID:" & ids & "   " & Format(DATARecord(i).DATAYG / 10, "0.0") & "kWh"
                        ElseIf j = 2 Then
                            CustBus3.Panel9.Visible = True
                            CustBus3.Label2.Text = "ID:" & ids & "   " & Format(DATARecord(i).DATAYG / 10, "0.0") & "kWh"
                        ElseIf j = 3 Then
                            CustBus4.Panel9.Visible = True
                            CustBus4.Label2.Text = "ID:" & ids & "   " & Format(DATARecord(i).DATAYG / 10, "0.0") & "kWh"
                        ElseIf j = 4 Then
                            CustBus5.Panel9.Visible = True
                            CustBus5.Label2.Text = "ID:" & ids & "   " & Format(DATARecord(i).DATAYG / 10, "0.0") & "kWh"
                        ElseIf j = 5 Then
                            CustBus6.Panel9.Visible = True
                            CustBus6.Label2.Text = "ID:" & ids & "   " & Format(DATARecord(i).DATAYG / 10, "0.0") & "kWh"
                        End If
                    End If
                Else
                    ' IDs below 24 are first tested at position DATAID of word 98+2j. A match
                    ' builds an entry with 0 as the eighth setData argument and both trailing
                    ' flags False.
                    If BitUshortN(BigConfig_2400.ConfigList(98 + j * 2).ModValue, DATARecord(i).DATAID) Then
                        Dim val = New DataShow
                        val.setData(DATARecord(i).DATAID, DATARecord(i).DATASTATE, DATARecord(i).DATAYG, _
                                    DATARecord(i).DATAWG, DATARecord(i).DATAVOLT, DATARecord(i).DATAFRE, DATARecord(i).PRIORITY, 0, False, False)
                        If j = 0 Then
                            List1.Add(val)
                            ' Exit For leaves the j loop, so a record matched here lands on the
                            ' first matching bus only and skips the later test for all remaining
                            ' buses.
                            Exit For
                        ElseIf j = 1 Then
                            List2.Add(val)
                            Exit For
                        ElseIf j = 2 Then
                            List3.Add(val)
                            Exit For
                        ElseIf j = 3 Then
                            List4.Add(val)
                            Exit For
                        ElseIf j = 4 Then
                            List5.Add(val)
                            Exit For
                        ElseIf j = 5 Then
                            List6.Add(val)
                            Exit For
                        End If
                    End If

                    '总数是20
                    If BigConfig_2400.ConfigList(99 + j * 2).ModValue >> 4 > 0 And DATARecord(i).DATAID >= 20 Then
                        ' Reached only when the first test failed for this bus, DATAID is 20 or
                        ' more, and word 99+2j has bits at position 4 or above (the shift binds
                        ' tighter than the comparison). Position DATAID-20 of the shifted word is
                        ' tested, so DATAID 21 checks position 1 after the shift, which is
                        ' position 5 of the raw word.
                        If BitUshortN(BigConfig_2400.ConfigList(99 + j * 2).ModValue >> 4, DATARecord(i).DATAID - 20) Then
                            Dim val = New DataShow
                            ' id is the offset from 20. It selects the flag in word 146 and, plus
                            ' 6, the flag read from RealTimeByteData(158); DATAID 22 gives id 2
                            ' and position 8.
                            Dim id As Double = DATARecord(i).DATAID - 20
                            Dim isLine = BitUshortN(BigConfig_2400.ConfigList(146).ModValue, id)
                            ' These entries pass 2 as the eighth setData argument, along with
                            ' isLine and the RealTimeByteData flag.
                            val.setData(DATARecord(i).DATAID, DATARecord(i).DATASTATE, DATARecord(i).DATAYG, _
                                    DATARecord(i).DATAWG, DATARecord(i).DATAVOLT, DATARecord(i).DATAFRE, DATARecord(i).PRIORITY, 2, _
                                    isLine, BitUshortN(RealTimeByteData(158), id + 6))
                            ' There is no Exit For here, so a record whose position is set for
                            ' several buses is added to each of them.
                            If j = 0 Then
                                List1.Add(val)
                            ElseIf j = 1 Then
                                List2.Add(val)
                            ElseIf j = 2 Then
                                List3.Add(val)
                            ElseIf j = 3 Then
                                List4.Add(val)
                            ElseIf j = 4 Then
                                List5.Add(val)
                            ElseIf j = 5 Then
                                List6.Add(val)
                            End If

                        End If
                    End If
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Refresh path used when no list size changed. It refills all six panels, including hidden or
    ''' empty ones, but never touches Visible, setNum, setInVis or setLastInVis, relying on the
    ''' layout from the last fillContent.
    ''' </summary>
    Public Sub fillContent1()
        ' Passes True only when word 97 equals 1, and is called on every refresh whether or not
        ' List1 has entries.
        CustBus1.setFirstInVis(IIf(BigConfig_2400.ConfigList(97).ModValue = 1, True, False))

        ' The two Chinese branches pass identical labels; every other language gets BUSn.
        If Language = _Language.简体中文 Then
            ' Each panel gets the flag at position 7 plus its bus index in RealTimeByteData(156),
            ' from CustBus1 at 7 up to CustBus6 at 12.
            CustBus1.fillContent("母排1", BitUshortN(RealTimeByteData(156), 7), List1)
            CustBus2.fillContent("母排2", BitUshortN(RealTimeByteData(156), 8), List2)
            CustBus3.fillContent("母排3", BitUshortN(RealTimeByteData(156), 9), List3)
            CustBus4.fillContent("母排4", BitUshortN(RealTimeByteData(156), 10), List4)
            CustBus5.fillContent("母排5", BitUshortN(RealTimeByteData(156), 11), List5)
            CustBus6.fillContent("母排6", BitUshortN(RealTimeByteData(156), 12), List6)

        ElseIf Language = _Language.繁体中文 Then
            CustBus1.fillContent("母排1", BitUshortN(RealTimeByteData(156), 7), List1)
            CustBus2.fillContent("母排2", BitUshortN(RealTimeByteData(156), 8), List2)
            CustBus3.fillContent("母排3", BitUshortN(RealTimeByteData(156), 9), List3)
            CustBus4.fillContent("母排4", BitUshortN(RealTimeByteData(156), 10), List4)
            CustBus5.fillContent("母排5", BitUshortN(RealTimeByteData(156), 11), List5)
            CustBus6.fillContent("母排6", BitUshortN(RealTimeByteData(156), 12), List6)
        Else
            CustBus1.fillContent("BUS1", BitUshortN(RealTimeByteData(156), 7), List1)
            CustBus2.fillContent("BUS2", BitUshortN(RealTimeByteData(156), 8), List2)
            CustBus3.fillContent("BUS3", BitUshortN(RealTimeByteData(156), 9), List3)
            CustBus4.fillContent("BUS4", BitUshortN(RealTimeByteData(156), 10), List4)
            CustBus5.fillContent("BUS5", BitUshortN(RealTimeByteData(156), 11), List5)
            CustBus6.fillContent("BUS6", BitUshortN(RealTimeByteData(156), 12), List6)
        End If

    End Sub
    ''' <summary>
    ''' Layout path used when any list size changed. Each non-empty bus is shown, sized with setNum
    ''' and filled. It also makes every lower-numbered bus visible and sets their setInVis from
    ''' whether their own list has entries. Nothing is hidden here, and an emptied bus is not
    ''' refilled, so it keeps its previous content.
    ''' </summary>
    Public Sub fillContent()
        ' Example with counts 3,0,2,0,0,0 and word 97 equal to 1: bus 1 is shown, sized 3 and
        ' filled, and the empty List2 sets its setLastInVis. List3 then shows buses 1 and 2 with
        ' setInVis True and False and fills bus 3 with 2 entries. Finally, the empty List4, List5
        ' and List6 set setLastInVis on buses 3, 4 and 5.
        If Language = _Language.简体中文 Then
            If List1.Count > 0 Then
                CustBus1.Visible = True
                CustBus1.setNum(List1.Count)
                CustBus1.setFirstInVis(IIf(BigConfig_2400.ConfigList(97).ModValue = 1, True, False))

                CustBus1.fillContent("母排1", BitUshortN(RealTimeByteData(156), 7), List1)
            End If
            If List2.Count > 0 Then
                CustBus1.Visible = True
                ' Bus 1 is shown even when List1 is empty, so the panels keep their order;
                ' setInVis receives whether it holds entries.
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.Visible = True
                CustBus2.setNum(List2.Count)

                CustBus2.fillContent("母排2", BitUshortN(RealTimeByteData(156), 8), List2)
            Else
                ' Runs even when List1 is empty, since it depends only on List2 and word 97.
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus1.setLastInVis(True)
            End If
            If List3.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.Visible = True
                CustBus3.setNum(List3.Count)

                CustBus3.fillContent("母排3", BitUshortN(RealTimeByteData(156), 9), List3)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus2.setLastInVis(True)
            End If
            If List4.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.Visible = True
                CustBus4.setNum(List4.Count)

                CustBus4.fillContent("母排4", BitUshortN(RealTimeByteData(156), 10), List4)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus3.setLastInVis(True)
            End If
            If List5.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus4.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.setInVis(IIf(List4.Count > 0, True, False))

                CustBus5.Visible = True
                CustBus5.setNum(List5.Count)

                CustBus5.fillContent("母排5", BitUshortN(RealTimeByteData(156), 11), List5)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus4.setLastInVis(True)
            End If
            If List6.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus4.Visible = True
                CustBus5.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.setInVis(IIf(List4.Count > 0, True, False))
                CustBus5.setInVis(IIf(List5.Count > 0, True, False))

                CustBus6.Visible = True
                CustBus6.setNum(List6.Count)

                CustBus6.fillContent("母排6", BitUshortN(RealTimeByteData(156), 12), List6)
                ' Bus 6 has no following list, so when it has entries it receives setLastInVis
                ' itself.
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus6.setLastInVis(True)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus5.setLastInVis(True)
            End If
        ElseIf Language = _Language.繁体中文 Then
            ' Same sequence as the branch above, with the same labels.
            If List1.Count > 0 Then
                CustBus1.Visible = True
                CustBus1.setNum(List1.Count)
                CustBus1.setFirstInVis(IIf(BigConfig_2400.ConfigList(97).ModValue = 1, True, False))

                CustBus1.fillContent("母排1", BitUshortN(RealTimeByteData(156), 7), List1)
            End If
            If List2.Count > 0 Then
                CustBus1.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.Visible = True
                CustBus2.setNum(List2.Count)

                CustBus2.fillContent("母排2", BitUshortN(RealTimeByteData(156), 8), List2)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus1.setLastInVis(True)
            End If
            If List3.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.Visible = True
                CustBus3.setNum(List3.Count)

                CustBus3.fillContent("母排3", BitUshortN(RealTimeByteData(156), 9), List3)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus2.setLastInVis(True)
            End If
            If List4.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.Visible = True
                CustBus4.setNum(List4.Count)

                CustBus4.fillContent("母排4", BitUshortN(RealTimeByteData(156), 10), List4)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus3.setLastInVis(True)
            End If
            If List5.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus4.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.setInVis(IIf(List4.Count > 0, True, False))

                CustBus5.Visible = True
                CustBus5.setNum(List5.Count)

                CustBus5.fillContent("母排5", BitUshortN(RealTimeByteData(156), 11), List5)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus4.setLastInVis(True)
            End If
            If List6.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus4.Visible = True
                CustBus5.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.setInVis(IIf(List4.Count > 0, True, False))
                CustBus5.setInVis(IIf(List5.Count > 0, True, False))

                CustBus6.Visible = True
                CustBus6.setNum(List6.Count)

                CustBus6.fillContent("母排6", BitUshortN(RealTimeByteData(156), 12), List6)
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus6.setLastInVis(True)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus5.setLastInVis(True)
            End If
        Else
            ' Same sequence with the BUSn labels used for all other languages.
            If List1.Count > 0 Then
                CustBus1.Visible = True
                CustBus1.setNum(List1.Count)
                CustBus1.setFirstInVis(IIf(BigConfig_2400.ConfigList(97).ModValue = 1, True, False))

                CustBus1.fillContent("BUS1", BitUshortN(RealTimeByteData(156), 7), List1)
            End If
            If List2.Count > 0 Then
                CustBus1.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.Visible = True
                CustBus2.setNum(List2.Count)

                CustBus2.fillContent("BUS2", BitUshortN(RealTimeByteData(156), 8), List2)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus1.setLastInVis(True)
            End If
            If List3.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.Visible = True
                CustBus3.setNum(List3.Count)

                CustBus3.fillContent("BUS3", BitUshortN(RealTimeByteData(156), 9), List3)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus2.setLastInVis(True)
            End If
            If List4.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.Visible = True
                CustBus4.setNum(List4.Count)

                CustBus4.fillContent("BUS4", BitUshortN(RealTimeByteData(156), 10), List4)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus3.setLastInVis(True)
            End If
            If List5.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus4.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.setInVis(IIf(List4.Count > 0, True, False))

                CustBus5.Visible = True
                CustBus5.setNum(List5.Count)

                CustBus5.fillContent("BUS5", BitUshortN(RealTimeByteData(156), 11), List5)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus4.setLastInVis(True)
            End If
            If List6.Count > 0 Then
                CustBus1.Visible = True
                CustBus2.Visible = True
                CustBus3.Visible = True
                CustBus4.Visible = True
                CustBus5.Visible = True
                CustBus1.setInVis(IIf(List1.Count > 0, True, False))
                CustBus2.setInVis(IIf(List2.Count > 0, True, False))
                CustBus3.setInVis(IIf(List3.Count > 0, True, False))
                CustBus4.setInVis(IIf(List4.Count > 0, True, False))
                CustBus5.setInVis(IIf(List5.Count > 0, True, False))

                CustBus6.Visible = True
                CustBus6.setNum(List6.Count)

                CustBus6.fillContent("BUS6", BitUshortN(RealTimeByteData(156), 12), List6)
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus6.setLastInVis(True)
            Else
                If BigConfig_2400.ConfigList(97).ModValue = 1 Then CustBus5.setLastInVis(True)
            End If
        End If

    End Sub


End Class
