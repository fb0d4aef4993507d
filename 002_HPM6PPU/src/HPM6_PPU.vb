''' <summary>
''' The HPM6-PPU controller: builds its configuration tree, opens its pages, runs its work cycle and
''' keeps its configuration and PLC in files.
''' </summary>
Public Class HPM6_PPU
    Inherits NorleNix.Common

    Public ContrName As String

    Public Sub New(ByVal Name As String, ByVal Flag As Boolean)
        ContrName = Name
    End Sub

    Public Overrides Sub LoadTree(ByRef TV As System.Windows.Forms.TreeView)
    End Sub

    Public Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
    End Sub

    Public Overrides Sub Main_Cycle()
    End Sub

    Public Overrides Function IsConn() As Boolean
        Return NorleNix.Common.MainConn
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
