''' <summary>
''' One HGM9xxx model: its name and its tables of input, output, ATS state and sensor texts in the
''' three languages. The base holds no table; HGM9560 and HGM9580 override the properties, and the
''' other models take HGM9560's tables (their own were never written).
''' </summary>
Public Class Controller

    ''' <summary>
    ''' Leaves ConName as Nothing, since the auto-property has no initializer and this constructor
    ''' sets nothing.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' The only member with storage. Each model class below sets it from its constructor argument,
    ''' so two objects of the same class can carry different names.
    ''' </summary>
    Public Overridable Property ConName() As String

    ''' <summary>
    ''' Every table getter in this class returns Nothing. Code holding a plain Controller must test
    ''' for Nothing before indexing, or it throws a NullReferenceException.
    ''' </summary>
    Public Overridable ReadOnly Property Input_C() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Input_TW() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Input_E() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Output_C() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Output_TW() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Output_E() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property ATSState_C() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property ATSState_TW() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property ATSState_E() As String()
        Get
            Return Nothing
        End Get
    End Property
    ''' <summary>
    ''' The pressure and temperature sensor tables follow the same Chinese (_C), traditional Chinese
    ''' (_TW) and English (_E) pattern as the tables above.
    ''' </summary>
    Public Overridable ReadOnly Property Pressure_C() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Pressure_TW() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Pressure_E() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Temperature_C() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Temperature_TW() As String()
        Get
            Return Nothing
        End Get
    End Property
    Public Overridable ReadOnly Property Temperature_E() As String()
        Get
            Return Nothing
        End Get
    End Property
End Class

''' <summary>
''' Adds no override, so every table comes from HGM9560 and only ConName differs. The five classes
''' below repeat this pattern.
''' </summary>
Public Class HGM94XX : Inherits HGM9560
    Public Sub New(ByVal strName As String)
        ' Runs after HGM9560's parameterless constructor, which Visual Basic calls implicitly, so
        ' the name passed here is the one that stays.
        ConName = strName
    End Sub
End Class

Public Class HGM95XX : Inherits HGM9560
    Public Sub New(ByVal strName As String)
        ConName = strName
    End Sub
End Class

Public Class HGM96XX : Inherits HGM9560
    Public Sub New(ByVal strName As String)
        ConName = strName
    End Sub
End Class

Public Class HGM93XXMPU : Inherits HGM9560
    Public Sub New(ByVal strName As String)
        ConName = strName
    End Sub
End Class

Public Class HGM91XX : Inherits HGM9560
    Public Sub New(ByVal strName As String)
        ConName = strName
    End Sub
End Class

''' <summary>
''' Despite the two numbers in its name, this class shares HGM9560's tables like the others.
''' </summary>
Public Class HGM9530_40 : Inherits HGM9560
    Public Sub New(ByVal strName As String)
        ConName = strName
    End Sub
End Class
