Partial Class Frm_LA
    Inherits System.Windows.Forms.Form

    Public WithEvents ComboBox72 As UserControl.MyCombobox
    Public WithEvents ComboBox71 As UserControl.MyCombobox
    Public WithEvents ComboBox70 As UserControl.MyCombobox
    Public WithEvents ComboBox69 As UserControl.MyCombobox
    Public WithEvents ComboBox68 As UserControl.MyCombobox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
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
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LabelD2 As System.Windows.Forms.Label
    Friend WithEvents LabelD1 As System.Windows.Forms.Label
    Friend WithEvents LabelD11 As System.Windows.Forms.Label
    Friend WithEvents LabelD10 As System.Windows.Forms.Label
    Friend WithEvents LabelD9 As System.Windows.Forms.Label
    Friend WithEvents LabelD8 As System.Windows.Forms.Label
    Friend WithEvents LabelD7 As System.Windows.Forms.Label
    Friend WithEvents LabelD6 As System.Windows.Forms.Label
    Friend WithEvents LabelD5 As System.Windows.Forms.Label
    Friend WithEvents LabelD4 As System.Windows.Forms.Label
    Friend WithEvents LabelD3 As System.Windows.Forms.Label
    Friend WithEvents LabelD16 As System.Windows.Forms.Label
    Friend WithEvents LabelD15 As System.Windows.Forms.Label
    Friend WithEvents LabelD14 As System.Windows.Forms.Label
    Friend WithEvents LabelD13 As System.Windows.Forms.Label
    Friend WithEvents LabelD12 As System.Windows.Forms.Label

End Class
