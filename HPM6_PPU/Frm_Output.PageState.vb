''' <summary>
''' The page state of Frm_Output that Load sets: the offset of the ten outputs shown in
''' BigConfig_1950 (0 or 40, from DIN16Num) and the two rows of name boxes.
''' </summary>
Partial Public Class Frm_Output
    Private PYindex As Int32
    Private combs1() As ComboBox
    Private combs2() As ComboBox
End Class
