' Fills the form's drop-down lists, runs Linguister and Common_HPM6_PPU.QXShow on Panel3, Panel2
' and Panel4, then calls ReadValue when the form loads. Each time the form becomes enabled again,
' it repeats the QXShow call and then either reads or writes values, depending on the shared
' ReadValueFlag. Closing the form always calls WriteValue.
Partial Public Class Frm_Net
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox32 As UserControl.MyCombobox
    Friend WithEvents MyCombobox1 As UserControl.MyCombobox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox327 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox328 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox329 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox330 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents TextBox331 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox332 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox333 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox334 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox335 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox336 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox337 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox338 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox339 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox340 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox341 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox342 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label

    ''' <summary>
    ''' Each AddComboItem call passes one combo box and three item sources. The lists are filled
    ''' before Linguister, QXShow and ReadValue run, so those calls see populated combo boxes.
    ''' </summary>
    Private Sub Frm_Net_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AddComboItem(ComboBox27, EHTERNET_C, EHTERNET_TW, EHTERNET_E)
        AddComboItem(ComboBox28, EHTERNET_C, EHTERNET_TW, EHTERNET_E)
        AddComboItem(ComboBox29, EHTERNET_C, EHTERNET_TW, EHTERNET_E)
        AddComboItem(ComboBox30, EHTERNET_C, EHTERNET_TW, EHTERNET_E)

        ' ComboBox31 and ComboBox32 pass LieBiao_C in all three positions, while the other calls
        ' pass three distinct sources.
        AddComboItem(ComboBox31, LieBiao_C, LieBiao_C, LieBiao_C)
        AddComboItem(ComboBox32, LieBiao_C, LieBiao_C, LieBiao_C)

        AddComboItem(MyCombobox1, Whitelist_C, Whitelist_TW, Whitelist_E)

        Linguister()

        ' QXShow receives Panel3, Panel2 and Panel4 in that order and runs before ReadValue;
        ' EnabledChanged repeats the same call.
        Common_HPM6_PPU.QXShow(Panel3, Panel2, Panel4)
        ReadValue()
    End Sub

    ''' <summary>
    ''' The event fires for both enabling and disabling, but the body acts only when Enabled is
    ''' True, so disabling the form does nothing here.
    ''' </summary>
    Private Sub Frm_Net_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            Common_HPM6_PPU.QXShow(Panel3, Panel2, Panel4)
            ' True reloads the controls through ReadValue; False pushes their current contents out
            ' through WriteValue instead.
            If ReadValueFlag = True Then
                ReadValue()
            Else
                WriteValue()

            End If

        End If
    End Sub

    ''' <summary>
    ''' WriteValue runs on every close without checking ReadValueFlag, and the close is not
    ''' cancelled here.
    ''' </summary>
    Private Sub Frm_Net_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub
End Class
