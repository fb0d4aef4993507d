''' <summary>
''' A draggable tile of the system layout (DragMain rows, Frm_DrawPic): one unit, by type (0 main
''' generator, 1 shaft generator, 2 shore connection, as DragMain's ZhuList/ZhouList/AnList) and
''' ID. A click on the tile raises myButton1_Click, which DragMain answers with Frm_Selet (change or
''' remove). ItemDXU is the same tile for SinglePic's DXU rows.
''' </summary>
Public Class DargLabel
    Inherits System.Windows.Forms.UserControl

    Public mType As UShort
    Public mID As UShort
    ''' <summary>Position of the tile in its row (DragMain keeps it equal to the list index).</summary>
    Public mIndex As UShort

    Public Event myButton1_Click As EventHandler

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Public Sub New()
        PictureBox1 = New System.Windows.Forms.PictureBox()
        Label1 = New System.Windows.Forms.Label()
        SuspendLayout()
        PictureBox1.Location = New System.Drawing.Point(2, 2)
        PictureBox1.Size = New System.Drawing.Size(40, 40)
        PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Label1.Location = New System.Drawing.Point(42, 2)
        Label1.Size = New System.Drawing.Size(44, 40)
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Controls.Add(PictureBox1)
        Controls.Add(Label1)
        BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Size = New System.Drawing.Size(88, 46)
        ResumeLayout(False)
        setContent()
    End Sub

    ''' <summary>Shows the picture and the ID of the tile's mType and mID.</summary>
    Public Sub setContent()
        Select Case mType
            Case 0
                PictureBox1.Image = My.Resources.DG
                Label1.Text = "DG" & vbCrLf & "ID:" & mID
            Case 1
                PictureBox1.Image = My.Resources.SG
                Label1.Text = "SG" & vbCrLf & "ID:" & mID
            Case 2
                PictureBox1.Image = My.Resources.SC
                Label1.Text = "SC" & vbCrLf & "ID:" & mID
        End Select
    End Sub

    Private Sub Tile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Click, PictureBox1.Click, Label1.Click
        RaiseEvent myButton1_Click(Me, e)
    End Sub
End Class
