' The program's own controls (namespace UserControl).
Public Class MyCombobox
    Inherits ComboBox
End Class
