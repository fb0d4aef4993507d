''' <summary>
''' An IPv4 address in four octet boxes; Addr1..Addr4 and IpAddress always hold the same address.
''' </summary>
Public Class IpAddr
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Boxes and Addr are parallel by index: Boxes(i) shows octet Addr(i), with index 0 at the
    ''' left, and Addr is kept within 0..255.
    ''' </summary>
    Dim Boxes(3) As TextBox
    Dim Addr(3) As Long
    ' Set while the control writes its own boxes, so their change events are not taken as edits.
    Dim mUpdating As Boolean

    Public Sub New()
        Me.SuspendLayout()
        For i As Integer = 0 To 3
            Boxes(i) = New TextBox
            Boxes(i).MaxLength = 3
            Boxes(i).TextAlign = HorizontalAlignment.Center
            ' The text is set before the handler is attached, so no change event runs while the
            ' arrays are still being filled; "0" matches Addr's initial zeros.
            Boxes(i).Text = "0"
            AddHandler Boxes(i).TextChanged, AddressOf Box_TextChanged
            Me.Controls.Add(Boxes(i))
            If i < 3 Then
                Dim dot As New Label
                dot.Text = "."
                dot.AutoSize = True
                ' The Tag holds the index of the box to the dot's left, and OnResize places the
                ' dot from it.
                dot.Tag = i
                Me.Controls.Add(dot)
            End If
        Next
        Me.Size = New Size(150, 22)
        Me.ResumeLayout(False)
    End Sub

    Public Property Addr1() As Long
        Get
            Return Addr(0)
        End Get
        Set(ByVal value As Long)
            SetOctet(0, value)
        End Set
    End Property

    Public Property Addr2() As Long
        Get
            Return Addr(1)
        End Get
        Set(ByVal value As Long)
            SetOctet(1, value)
        End Set
    End Property

    Public Property Addr3() As Long
        Get
            Return Addr(2)
        End Get
        Set(ByVal value As Long)
            SetOctet(2, value)
        End Set
    End Property

    Public Property Addr4() As Long
        Get
            Return Addr(3)
        End Get
        Set(ByVal value As Long)
            SetOctet(3, value)
        End Set
    End Property

    ''' <summary>The address as "a.b.c.d"; parts missing or not numbers read as 0.</summary>
    Public Property IpAddress() As String
        Get
            Return Addr(0) & "." & Addr(1) & "." & Addr(2) & "." & Addr(3)
        End Get
        Set(ByVal value As String)
            ' A null value reads as empty; "10.1" sets octets 0 and 1 and zeroes 2 and 3, and
            ' parts after the fourth are ignored.
            Dim parts() As String = If(value, "").Split("."c)
            For i As Integer = 0 To 3
                Dim n As Long = 0
                ' A part that fails TryParse leaves n at 0, and "300" is clamped to 255 by
                ' SetOctet.
                If i < parts.Length Then Long.TryParse(parts(i).Trim(), n)
                SetOctet(i, n)
            Next
        End Set
    End Property

    ''' <summary>Stores one octet, kept within 0..255, and shows it in its box.</summary>
    Private Sub SetOctet(ByVal i As Integer, ByVal value As Long)
        Addr(i) = Math.Max(0, Math.Min(255, value))
        ' The flag brackets the write so Box_TextChanged ignores this echo instead of parsing it
        ' again.
        mUpdating = True
        Boxes(i).Text = CStr(Addr(i))
        mUpdating = False
    End Sub

    Private Sub Box_TextChanged(ByVal sender As Object, ByVal e As EventArgs)
        If mUpdating Then Return
        Dim i As Integer = Array.IndexOf(Boxes, sender)
        Dim n As Long = 0
        ' Empty or non-numeric text reads as 0, for example while the user clears the box.
        Long.TryParse(Boxes(i).Text, n)
        Addr(i) = Math.Max(0, Math.Min(255, n))
        ' The box is rewritten only when its text differs from the clamped value: "300" becomes
        ' "255" and "007" becomes "7". An empty box is left empty so typing can continue, though
        ' Addr holds 0.
        If CStr(Addr(i)) <> Boxes(i).Text AndAlso Boxes(i).Text <> "" Then SetOctet(i, Addr(i))
    End Sub

    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
        ' Resize can come before the constructor has filled Boxes, so layout waits until the last
        ' box exists.
        If Boxes(3) Is Nothing Then Return
        Dim dotW As Integer = 8
        ' Three 8-pixel gaps go to the dots and the rest is split into four boxes of at least 20
        ' pixels each; at width 150 this gives (150-24)\4 = 31.
        Dim boxW As Integer = Math.Max(20, (Me.ClientSize.Width - 3 * dotW) \ 4)
        Dim x As Integer = 0
        For Each c As Control In Me.Controls
            ' A dot sits right after box Tag, at Tag*(boxW+dotW)+boxW; with boxW 31 that is 31, 70
            ' and 109.
            If TypeOf c Is Label Then c.Location = New Point(CInt(c.Tag) * (boxW + dotW) + boxW, 2)
        Next
        For i As Integer = 0 To 3
            ' The boxes fill the full height at x = 0, 39, 78 and 117 for boxW 31.
            Boxes(i).SetBounds(x, 0, boxW, Me.ClientSize.Height)
            x += boxW + dotW
        Next
    End Sub
End Class
