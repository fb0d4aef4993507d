''' <summary>
''' An adjust row: the edit row of EditConfig_ with the live value read back (CShow) and a Write
''' button that raises myButton1_Click; CTrackValue is the raw value being edited.
''' </summary>
Public Class MyConAdjust
    Inherits EditConfig_

    Friend WithEvents LblShow As New Label
    Friend WithEvents BtnWrite As New Button

    Public Event myButton1_Click As EventHandler

    Public Sub New()
        MyBase.New()
        LblShow.AutoSize = False
        LblShow.TextAlign = ContentAlignment.MiddleRight
        LblShow.BorderStyle = BorderStyle.Fixed3D
        BtnWrite.Text = "Write"
        Me.Controls.Add(LblShow)
        Me.Controls.Add(BtnWrite)
        LayoutRow()
    End Sub

    ''' <summary>The raw value being edited in the box and the track bar.</summary>
    Public Property CTrackValue() As Long
        Get
            Return CValue
        End Get
        Set(ByVal value As Long)
            CValue = value
        End Set
    End Property

    ''' <summary>The live value read back from the device.</summary>
    Public Property CShow() As String
        Get
            Return LblShow.Text
        End Get
        Set(ByVal value As String)
            LblShow.Text = value
        End Set
    End Property

    Public Property CBtnText() As String
        Get
            Return BtnWrite.Text
        End Get
        Set(ByVal value As String)
            BtnWrite.Text = value
        End Set
    End Property

    Protected Overridable Sub OnMyButton1_Click(ByVal e As EventArgs)
        RaiseEvent myButton1_Click(Me, e)
    End Sub

    Private Sub BtnWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnWrite.Click
        OnMyButton1_Click(e)
    End Sub

    Protected Overrides Function RightReserve() As Integer
        Return 150
    End Function

    Protected Overrides Sub LayoutRow()
        MyBase.LayoutRow()
        If LblShow Is Nothing OrElse BtnWrite Is Nothing Then Return
        Dim h As Integer = Me.ClientSize.Height
        Dim w As Integer = Me.ClientSize.Width
        BtnWrite.SetBounds(w - 64, Math.Max(0, (h - 24) \ 2), 62, 24)
        LblShow.SetBounds(w - 148, Math.Max(0, (h - 22) \ 2), 80, 22)
    End Sub
End Class
