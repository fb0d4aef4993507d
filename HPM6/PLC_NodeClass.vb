''' <summary>
''' Wraps a node's condition type in a property backed by a private field, which other code reads
''' and sets through ConditionType.
''' </summary>
Public Class PLC_NodeClass
    Dim _ConditionType As Enum_NodeConditionType
    Dim _Polarity As Integer
    Property ConditionType() As Enum_NodeConditionType
        Get
            Return _ConditionType
        End Get
        Set(ByVal value As Enum_NodeConditionType)
            _ConditionType = value
        End Set
    End Property
    Property Polarity() As Integer
        Get

        End Get
        Set(ByVal value As Integer)

        End Set
    End Property
End Class
