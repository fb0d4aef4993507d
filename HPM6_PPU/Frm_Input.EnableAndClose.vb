''' <summary>
''' The page contract of the input page (as the other configuration pages keep it): re-enabled
''' after a read it shows the values again, after any other change it keeps the screen's values;
''' closing keeps them too.
''' </summary>
Partial Friend Class Frm_Input

    Private Sub Frm_Input_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            QXShow(Panel2, Panel4, Panel3)
            If ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Input_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub
End Class
