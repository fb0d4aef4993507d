Partial Class Frm_PowerProt
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_16 As UserControl.EditConfig_
    Friend WithEvents ComboBox11 As UserControl.MyCombobox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox12 As UserControl.MyCombobox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_17 As UserControl.EditConfig_
    Friend WithEvents CheckBox17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox18 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_18 As UserControl.EditConfig_
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_13 As UserControl.EditConfig_
    Friend WithEvents ComboBox9 As UserControl.MyCombobox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox10 As UserControl.MyCombobox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_14 As UserControl.EditConfig_
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_15 As UserControl.EditConfig_
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel

    Friend WithEvents EditConfig_10 As UserControl.EditConfig_

    Friend WithEvents ComboBox7 As UserControl.MyCombobox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox8 As UserControl.MyCombobox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_11 As UserControl.EditConfig_
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox

    Friend WithEvents EditConfig_12 As UserControl.EditConfig_

    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel

    Friend WithEvents EditConfig_7 As UserControl.EditConfig_

    Friend WithEvents ComboBox5 As UserControl.MyCombobox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As UserControl.MyCombobox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_8 As UserControl.EditConfig_
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox

    Friend WithEvents EditConfig_9 As UserControl.EditConfig_

    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    Friend WithEvents EditConfig_4 As UserControl.EditConfig_

    Friend WithEvents ComboBox3 As UserControl.MyCombobox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As UserControl.MyCombobox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_5 As UserControl.EditConfig_
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox

    Friend WithEvents EditConfig_6 As UserControl.EditConfig_

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel

    Friend WithEvents EditConfig_2 As UserControl.EditConfig_

    Friend WithEvents ComboBox2 As UserControl.MyCombobox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As UserControl.MyCombobox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_3 As UserControl.EditConfig_
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
End Class
