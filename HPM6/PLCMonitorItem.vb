''' <summary>
''' Holds the values for one monitor entry.
''' </summary>
Public Class PLCMonitorItem

    Private _Id As String
    Public Property Id() As String
        Get
            Return _Id
        End Get
        Set(ByVal value As String)
            _Id = value
        End Set
    End Property
    ''' <summary>
    ''' A new item shows this image until one is assigned.
    ''' Typed Bitmap: Mono's grid gives a Bitmap property an image column, an Image property a text
    ''' column (the text "System.Drawing.Bitmap").
    ''' </summary>
    Private _Image As Bitmap = My.Resources.Red_Ulight
    Public Property Image() As Bitmap
        Get
            Return _Image
        End Get
        Set(ByVal value As Bitmap)
            _Image = value
        End Set
    End Property

    Private _Number1 As String
    Public Property Number1() As String
        Get
            Return _Number1
        End Get
        Set(ByVal value As String)
            _Number1 = value
        End Set
    End Property

    Private _Number2 As String
    Public Property Number2() As String
        Get
            Return _Number2
        End Get
        Set(ByVal value As String)
            _Number2 = value
        End Set
    End Property

    Public Sub New()

    End Sub


    ''' <summary>
    ''' Only the id is set. Number1 and Number2 stay Nothing until assigned.
    ''' </summary>
    Public Sub New(ByVal id As String)
        _Id = id
    End Sub

End Class
