' A Windows Forms form holding panels, custom combo boxes and labels. Each time it becomes enabled
' it passes its three panels to QXShow, then calls ReadValue or WriteValue depending on
' ReadValueFlag. When it closes it always calls WriteValue. This keeps the form's values in step
' each time it is reactivated or shut.
Partial Public Class Frm_Output
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Panel12, Panel13 and Panel14 are passed to QXShow each time the form is enabled.
    ''' </summary>
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    ''' <summary>
    ''' ComboBox4 is Friend, so only code in the same assembly can reach it.
    ''' </summary>
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox13 to ComboBox22 are Public, unlike ComboBox4, so code outside the assembly can
    ''' reach them as well.
    ''' </summary>
    Public WithEvents ComboBox19 As UserControl.MyCombobox
    Public WithEvents ComboBox18 As UserControl.MyCombobox
    Public WithEvents ComboBox17 As UserControl.MyCombobox
    Public WithEvents ComboBox16 As UserControl.MyCombobox
    Public WithEvents ComboBox15 As UserControl.MyCombobox
    Public WithEvents ComboBox14 As UserControl.MyCombobox
    Public WithEvents ComboBox13 As UserControl.MyCombobox
    Public WithEvents ComboBox22 As UserControl.MyCombobox
    Public WithEvents ComboBox21 As UserControl.MyCombobox
    Public WithEvents ComboBox20 As UserControl.MyCombobox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label

    ''' <summary>
    ''' EnabledChanged fires when the form is disabled as well as enabled; only a change to enabled
    ''' does any work.
    ''' </summary>
    Private Sub Frm_Output_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled = True Then
            ' QXShow always runs before the read or write, with the panels in the order 12, 13,
            ' 14.
            Call QXShow(Panel12, Panel13, Panel14)
            ' When ReadValueFlag is True the values are read; otherwise they are written.
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If


        End If
    End Sub

    ''' <summary>
    ''' WriteValue runs whatever ReadValueFlag holds. It also runs even if another FormClosing
    ''' handler later cancels the close.
    ''' </summary>
    Private Sub Frm_Moudle_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

End Class
