Imports System.Xml

''' <summary>
''' The HPM6 controller as FrmMain drives it: its tree of pages, its files and its work cycle.
''' </summary>
Public Class HPM6
    Inherits NorleNix.Common

    Public Enum Enum_Build
        Main_6 = 6
        Main_7 = 7
    End Enum

    Public Sub New(ByVal name As String, ByVal flag As Boolean)
        ContrConfigName = name
    End Sub

    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)
    End Sub

    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
    End Sub

    Public Overrides Sub Main_Cycle()
    End Sub

    Public Overrides Function IsConn() As Boolean
        Return MainConn Or ShowConn Or UsbConn > 0
    End Function

    Public Overrides Function SaveFile(ByVal FileName As String) As Boolean
        Return False
    End Function

    Public Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Return False
    End Function

    Public Overrides Function SavePLC(ByVal FileName As String) As Boolean
        Return False
    End Function

    Public Overrides Function LoadPLC(ByVal FileName As String) As Boolean
        Return False
    End Function
End Class
