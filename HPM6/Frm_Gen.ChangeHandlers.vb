' Keeps the form's display in step with user input: each check box enables or disables its own
' panel, and each EditConfig_ value is shown as a percentage plus an absolute value. The absolute
' value is a voltage based on EditConfig_0, or a frequency based on EditConfig_6. When a base
' control changes, every display that depends on it is rebuilt. When a dependent control changes,
' only its own display is rebuilt.
Imports NorleNix

Partial Public Class Frm_Gen
    Inherits System.Windows.Forms.Form

    Friend WithEvents EditConfig_23 As UserControl.EditConfig_
    Friend WithEvents EditConfig_22 As UserControl.EditConfig_
    Friend WithEvents EditConfig_21 As UserControl.EditConfig_
    Friend WithEvents CheckBox44 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_9 As UserControl.EditConfig_
    ''' <summary>
    ''' EditConfig_6 holds a frequency in tenths of a hertz and is the base for EditConfig_9,
    ''' EditConfig_22 and EditConfig_23.
    ''' </summary>
    Friend WithEvents EditConfig_6 As UserControl.EditConfig_
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents EditConfig_4 As UserControl.EditConfig_
    ''' <summary>
    ''' EditConfig_0 holds the voltage base for EditConfig_4, EditConfig_5 and EditConfig_21.
    ''' </summary>
    Friend WithEvents EditConfig_0 As UserControl.EditConfig_
    Friend WithEvents CheckBox57 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox60 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel

    ''' <summary>
    ''' The panel is enabled only while its box is checked, so unchecking also disables every
    ''' control inside the panel.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel6.Enabled = CheckBox5.Checked
    End Sub

    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel7.Enabled = CheckBox8.Checked
    End Sub

    ''' <summary>
    ''' CValue is read as tenths of a percent of EditConfig_0. For example, 125 with a base of 400
    ''' displays "12.5%(50V)", because 400*125/1000 = 50 is passed through GetDoubleNum.
    ''' </summary>
    Private Sub EditConfig_4_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With CType(sender, UserControl.EditConfig_)
            .CView = Format(.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum(EditConfig_0.CValue * .CValue / 1000, 1, Add_Cut.Add_Value) & "V)"
        End With
    End Sub

    ''' <summary>
    ''' Every voltage display uses the base, so all three are rebuilt here; without this they would
    ''' show voltages for the old base.
    ''' </summary>
    Private Sub EditConfig_0_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EditConfig_4.CView = Format(EditConfig_4.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum(EditConfig_0.CValue * EditConfig_4.CValue / 1000, 1, Add_Cut.Add_Value) & "V)"
        EditConfig_5.CView = Format(EditConfig_5.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum(EditConfig_0.CValue * EditConfig_5.CValue / 1000, 1, Add_Cut.Add_Value) & "V)"
        EditConfig_21.CView = Format(EditConfig_21.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum(EditConfig_0.CValue * EditConfig_21.CValue / 1000, 1, Add_Cut.Add_Value) & "V)"
    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel8.Enabled = CheckBox41.Checked
    End Sub

    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel9.Enabled = CheckBox44.Checked
    End Sub

    ''' <summary>
    ''' The base is EditConfig_6 divided by 10. For example, 500 gives 50, and a CValue of 20
    ''' displays "2.0%", with 50*20/1000 = 1 passed through GetDoubleNum for the Hz part.
    ''' </summary>
    Private Sub EditConfig_9_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        With CType(sender, UserControl.EditConfig_)
            .CView = Format(.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum((EditConfig_6.CValue / 10) * .CValue / 1000, 2, Add_Cut.Add_Value) & "Hz)"
        End With
    End Sub

    ''' <summary>
    ''' The frequency base changed, so each of the three frequency displays is rebuilt with the same
    ''' formula.
    ''' </summary>
    Private Sub EditConfig_6_CValueChange(ByVal sender As System.Object, ByVal e As System.EventArgs)
        EditConfig_9.CView = Format(EditConfig_9.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum((EditConfig_6.CValue / 10) * EditConfig_9.CValue / 1000, 2, Add_Cut.Add_Value) & "Hz)"
        EditConfig_22.CView = Format(EditConfig_22.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum((EditConfig_6.CValue / 10) * EditConfig_22.CValue / 1000, 2, Add_Cut.Add_Value) & "Hz)"
        EditConfig_23.CView = Format(EditConfig_23.CValue / 10, "0.0") & "%" & "(" & GetDoubleNum((EditConfig_6.CValue / 10) * EditConfig_23.CValue / 1000, 2, Add_Cut.Add_Value) & "Hz)"
    End Sub

    ''' <summary>
    ''' Same pattern: Panel13 follows CheckBox57, and Panel14 follows CheckBox60.
    ''' </summary>
    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel13.Enabled = CheckBox57.Checked
    End Sub

    Private Sub CheckBox60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel14.Enabled = CheckBox60.Checked
    End Sub

End Class
