Partial Class Frm_TimeAdjust
    Inherits System.Windows.Forms.Form

    Public WithEvents Button10 As System.Windows.Forms.Button
    Public WithEvents Button4 As System.Windows.Forms.Button
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents Button5 As System.Windows.Forms.Button
    Public WithEvents Button8 As System.Windows.Forms.Button
    Public WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Button7 As System.Windows.Forms.Button
    Public WithEvents Button9 As System.Windows.Forms.Button
    Public WithEvents Groupbox4 As System.Windows.Forms.GroupBox
    Public WithEvents Button2 As System.Windows.Forms.Button
    Public WithEvents Button3 As System.Windows.Forms.Button
    Public WithEvents Button1 As System.Windows.Forms.Button
    Public WithEvents RunEnergySet_Command As System.Windows.Forms.Button
    Public WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents _Run_Label_4 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _Run_Label_3 As System.Windows.Forms.Label
    Public WithEvents _Label66_10 As System.Windows.Forms.Label
    Public WithEvents _Run_Label_2 As System.Windows.Forms.Label
    Public WithEvents Groupbox3 As System.Windows.Forms.GroupBox
    Public WithEvents RuntimeSet_Command As System.Windows.Forms.Button
    Public WithEvents RunNumSet_Command As System.Windows.Forms.Button
    Public WithEvents _Frame2_94 As System.Windows.Forms.GroupBox
    Public WithEvents _Run_Label_1 As System.Windows.Forms.Label
    Public WithEvents _Run_Label_0 As System.Windows.Forms.Label
    Public WithEvents _Label66_7 As System.Windows.Forms.Label
    Public WithEvents _Label66_8 As System.Windows.Forms.Label
    Public WithEvents Groupbox2 As System.Windows.Forms.GroupBox
    Public WithEvents PCTime_Command As System.Windows.Forms.Button
    Public WithEvents _Frame2_88 As System.Windows.Forms.GroupBox
    Public WithEvents TimeSet_Command As System.Windows.Forms.Button
    Public WithEvents _Label68_0 As System.Windows.Forms.Label

End Class
