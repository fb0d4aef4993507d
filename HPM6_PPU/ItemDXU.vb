''' <summary>
''' A draggable item tile that shows two images and an ID label chosen by a type code, and forwards
''' mouse presses, moves and double-clicks from its child controls as its own events. Callers set
''' the contents with setContent and subscribe to MyMouseDown, MyMouseMove and MyDoubleClick, which
''' always report this control as the sender.
''' </summary>
Public Class ItemDXU

    Public selfCount As UShort
    Public mType As UShort
    Public mId As UShort

#Region "DragMouse"
    Public Event MyMouseDown As EventHandler
    Public Event MyMouseMove As EventHandler
    Public Event MyDoubleClick As EventHandler

    ''' <summary>
    ''' Raising with Me rather than sender means handlers receive the whole item whichever child was
    ''' pressed; the event arguments pass through unchanged.
    ''' </summary>
    Protected Overridable Sub ItemDXU_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseDown, Panel1.MouseDown, MyBase.MouseDown
        RaiseEvent MyMouseDown(Me, e)
    End Sub
    Protected Overridable Sub ItemDXU_MouseMove(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.MouseMove, Panel1.MouseMove, MyBase.MouseMove
        RaiseEvent MyMouseMove(Me, e)
    End Sub
    ''' <summary>
    ''' Label1 and PictureBox1 feed the double-click, but not PictureBox2.
    ''' </summary>
    Protected Overridable Sub Panel1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseDoubleClick, PictureBox1.DoubleClick, Panel1.DoubleClick, MyBase.DoubleClick
        RaiseEvent MyDoubleClick(Me, e)
    End Sub
#End Region


    Sub New()

        ' 此调用是设计器所必需的。
        InitializeComponent()
        ' 在 InitializeComponent() 调用之后添加任何初始化。
        SuspendLayout()
        Refresh()
        ResumeLayout()
    End Sub

    ''' <summary>
    ''' A type other than 0, 1 or 2 still stores mType and mId but leaves the images and labels as
    ''' they were.
    ''' </summary>
    Public Sub setContent(ByVal type As UShort, ByVal Id As UShort)
        mType = type
        mId = Id
        If type = 0 Then
            PictureBox1.Image = My.Resources.CloseBlue
            PictureBox2.Image = My.Resources.DG
            Label1.Text = "ID:" & Id
            Label2.Visible = False
        ElseIf type = 1 Then
            PictureBox1.Image = My.Resources.CloseRed
            PictureBox2.Image = My.Resources.SG
            Label1.Text = "ID:" & Id
            Label2.Visible = False
        ElseIf type = 2 Then
            PictureBox1.Image = My.Resources.CloseRed
            PictureBox2.Image = My.Resources.SC
            Label1.Text = "ID:" & Id
            ' Label2's visibility follows config entry 149 only at the moment setContent runs.
            If Define_HPM6_PPU.BigConfig_2400.ConfigList(149).IndataValue = 1 Then
                Label2.Visible = True
            Else
                Label2.Visible = False
            End If

        End If


    End Sub



End Class
