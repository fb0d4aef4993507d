Imports UserControl

''' <summary>
''' The program's own controls: EditConfig_'s raw value behind the scaled value box and the track
''' bar, MyConAdjust's Write button, and IpAddr's four octets.
''' </summary>
Public Class UserControlTests

    ''' <summary>A row set up as HPM6_PPU's Frm_Check sets its dead bus voltage: tenths of a percent, 1.0 to 20.0.</summary>
    Private Shared Function CheckRow() As EditConfig_
        Dim ec As New EditConfig_
        ec.CNTScale = 10
        ec.CNumIncrement = 0.1
        ec.CNumMax = 20
        ec.CNumMin = 1
        ec.CNumPoint = 1
        ec.CTrackMax = 200
        ec.CTrackMin = 10
        ec.CUnit = "%"
        ec.CValue = 50
        Return ec
    End Function

    <Fact>
    Public Sub ValueTypedOrTrackedChangesRawValueByScale()
        Dim ec As EditConfig_ = CheckRow()
        Dim raised As Integer = 0
        AddHandler ec.CValueChange, Sub(s, e)
                                        raised += 1
                                        ' The form's handler reads the new raw value, as Frm_Check does.
                                        ec.CView = Format(ec.CValue / 10, "0.0") & "%"
                                    End Sub
        Dim box As NumericUpDown = ec.Controls.OfType(Of NumericUpDown)().Single()
        Dim track As TrackBar = ec.Controls.OfType(Of TrackBar)().Single()
        Assert.Equal(5D, box.Value)
        Assert.Equal(50, track.Value)

        box.Value = 12.3D
        Assert.Equal(123L, ec.CValue)
        Assert.Equal(1, raised)
        Assert.Equal("12.3%", ec.CView)
        Assert.Equal(123, track.Value)

        track.Value = 150
        Assert.Equal(150L, ec.CValue)
        Assert.Equal(15D, box.Value)
        Assert.Equal(2, raised)
    End Sub

    <Fact>
    Public Sub ValueSetByCodeIsKeptInLimitsAndAlwaysRaisesTheEvent()
        Dim ec As EditConfig_ = CheckRow()
        Dim seen As New List(Of Long)
        AddHandler ec.CValueChange, Sub(s, e) seen.Add(CType(s, EditConfig_).CValue)
        ec.CValue = 999
        ec.CValue = 0
        ' The same value again still raises it: Frm_AnalogOut writes the held values back to redo the texts.
        ec.CValue = 10
        Assert.Equal(New Long() {200, 10, 10}, seen.ToArray())

        ' Negative limits as Frm_AnalogOut's current outputs: -20.0 mA is raw -200.
        ec.CNumMin = -20
        ec.CValue = -500
        Assert.Equal(-200L, ec.CValue)
        Assert.Equal(-20D, ec.Controls.OfType(Of NumericUpDown)().Single().Value)
    End Sub

    <Fact>
    Public Sub ScaleLimitsAndUnitChangedAtRunTimeAreShown()
        ' Frm_AnalogOut turns a kW row into a 0.1 V row, then writes the raw value back.
        Dim ec As New EditConfig_
        ec.CNumMax = 1000
        ec.CTrackMax = 1000
        ec.CUnit = "kW"
        ec.CViewStyle = EditConfig_.CVType.CValue
        ec.CValue = 500
        Dim box As NumericUpDown = ec.Controls.OfType(Of NumericUpDown)().Single()
        Assert.Equal(500D, box.Value)
        Assert.Contains(ec.Controls.OfType(Of Label)(), Function(l) l.Text = "500kW")

        Dim held As Long = ec.CValue
        ec.CNumPoint = 1
        ec.CNTScale = 10
        ec.CNumIncrement = 0.1
        ec.CNumMax = 3200
        ec.CNumMin = -100
        ec.CTrackMax = 32000
        ec.CTrackMin = -1000
        ec.CUnit = "V"
        ec.CValue = held
        Assert.Equal(500L, ec.CValue)
        Assert.Equal(50D, box.Value)
        Assert.Equal(1, box.DecimalPlaces)
        Assert.Equal(0.1D, box.Increment)
        Assert.Contains(ec.Controls.OfType(Of Label)(), Function(l) l.Text = "50.0V")
    End Sub

    <Fact>
    Public Sub WriteButtonRaisesClickWithTheEditedValue()
        Dim ca As New MyConAdjust
        ca.CNumMax = 2000
        ca.CTrackMax = 2000
        ca.CTrackValue = 120
        Dim written As Long = -1
        AddHandler ca.myButton1_Click, Sub(s, e) written = CType(s, MyConAdjust).CTrackValue
        Using f As New Form
            f.Controls.Add(ca)
            f.Show()
            ca.Controls.OfType(Of NumericUpDown)().Single().Value = 150
            ca.Controls.OfType(Of Button)().Single().PerformClick()
        End Using
        Assert.Equal(150L, written)
    End Sub

    <Fact>
    Public Sub IpAddrOctetsAndAddressStayInStep()
        Dim ip As New IpAddr
        ' Frm_Net reads each register pair low byte first: &HA8C0 is 192.168.
        ip.Addr1 = &HA8C0 Mod 256
        ip.Addr2 = CUShort(&HA8C0 >> 8)
        ip.Addr3 = 1
        ip.Addr4 = 20
        Assert.Equal("192.168.1.20", ip.IpAddress)
        Assert.Equal(&HA8C0, CUShort((ip.Addr2 << 8) + ip.Addr1))

        ip.IpAddress = "10.0.0.254"
        Assert.Equal(New Long() {10, 0, 0, 254}, New Long() {ip.Addr1, ip.Addr2, ip.Addr3, ip.Addr4})

        ' Typed into the third box; a number above 255 stops at 255.
        Dim boxes As TextBox() = ip.Controls.OfType(Of TextBox)().ToArray()
        boxes(2).Text = "7"
        Assert.Equal(7L, ip.Addr3)
        boxes(3).Text = "300"
        Assert.Equal(255L, ip.Addr4)
        Assert.Equal("10.0.7.255", ip.IpAddress)
    End Sub
End Class
