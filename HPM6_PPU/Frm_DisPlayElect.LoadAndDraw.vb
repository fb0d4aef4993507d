Imports NorleNix
Imports Microsoft.VisualBasic.PowerPacks

Partial Public Class Frm_DisPlayElect

    Private Sub Frm_DisPlayElect_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 500
        Timer1.Enabled = True
        Common.ComCmd.ReadMonitorData = True
    End Sub

    Private Sub Frm_DisPlayElect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Timer1.Enabled = False
        Common.ComCmd.ReadMonitorData = False
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        DisValue()
    End Sub

    ''' <summary>The phasor diagrams: angles from the readings, then the lines.</summary>
    Sub electDis()
        GetPhase()
        Phase_Display()
    End Sub

    ''' <summary>
    ''' Draws phasor Index from the centre of its diagram: Angle in tenths of a degree, clockwise
    ''' from straight up, Length in percent of the diagram's radius, with an arrowhead and, where
    ''' the diagram has one, Text at the tip. Slots 0-5 are the generator (Ua, Ia, Ub, Ib, Uc, Ic),
    ''' 6-8 the mains, 9-10 busbar and generator for synchronising.
    ''' </summary>
    Sub DrawLine(ByVal Index As Integer, ByVal Angle As Integer, ByVal Length As Integer, ByVal Text As String)
        Dim lines() As LineShape
        Dim lab As Label = Nothing
        Select Case Index
            Case 0 : lines = {Line1, LineL1, LineR1} : lab = Lab1
            Case 1 : lines = {Line2, LineL2, LineR2} : lab = Lab2
            Case 2 : lines = {Line3, LineL3, LineR3} : lab = Lab3
            Case 3 : lines = {Line4, LineL4, LineR4} : lab = Lab4
            Case 4 : lines = {Line5, LineL5, LineR5} : lab = Lab5
            Case 5 : lines = {Line6, LineL6, LineR6} : lab = Lab6
            Case 6 : lines = {LineShape22, LineShape23, LineShape24}
            Case 7 : lines = {LineShape16, LineShape17, LineShape18} : lab = Label14
            Case 8 : lines = {LineShape10, LineShape11, LineShape12} : lab = Label15
            Case 9 : lines = {LineShape7, LineShape8, LineShape9} : lab = Label7
            Case 10 : lines = {LineShape13, LineShape14, LineShape15} : lab = Label8
            Case Else : Exit Sub
        End Select
        Dim box As Control = lines(0).Parent
        If box Is Nothing Then Exit Sub
        Dim cx As Integer = box.ClientSize.Width \ 2
        Dim cy As Integer = box.ClientSize.Height \ 2
        Dim r As Double = (Math.Min(cx, cy) - 14) * Length / 100
        Dim a As Double = Angle / 10 * Math.PI / 180
        Dim tx As Integer = cx + CInt(r * Math.Sin(a))
        Dim ty As Integer = cy - CInt(r * Math.Cos(a))
        lines(0).X1 = cx : lines(0).Y1 = cy : lines(0).X2 = tx : lines(0).Y2 = ty
        For k As Integer = 1 To 2
            Dim b As Double = a + Math.PI + If(k = 1, -0.4, 0.4)
            lines(k).X1 = tx : lines(k).Y1 = ty
            lines(k).X2 = tx + CInt(8 * Math.Sin(b)) : lines(k).Y2 = ty - CInt(8 * Math.Cos(b))
        Next
        If lab IsNot Nothing Then
            Dim p As Point = New Point(tx + CInt(10 * Math.Sin(a)) - 10, ty - CInt(10 * Math.Cos(a)) - 7)
            If lab.Parent IsNot box.Parent AndAlso lab.Parent IsNot box Then p = lab.Location
            lab.Text = Text
            lab.AutoSize = True
            lab.Location = p
            lab.BringToFront()
        End If
    End Sub
End Class
