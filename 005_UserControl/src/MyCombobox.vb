' The program's own controls (namespace UserControl).
