''' <summary>
''' Inherits NumericUpDown and adds no members, so it behaves like its base.
''' </summary>
Public Class MyNumericUpDown
    Inherits NumericUpDown
End Class
