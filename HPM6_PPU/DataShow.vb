''' <summary>
''' Kind of unit in a multi-set record: DG units (IDs below 20) come as 0, the HPM units of IDs 20
''' to 23 as 2 (Frm_DuoJi.getPosition).
''' </summary>
Public Enum enumComType As Integer
    dg = 0
    dse = 1
    hpm = 2
End Enum

''' <summary>
''' One unit of a bus as CustBus.fillContent shows it, built from a multi-set record (DATARecord).
''' </summary>
Public Class DataShow
    Public mId As Integer
    Public mState As UInt16
    Public mYG As Integer
    Public mWG As Integer
    Public mVolt As Integer
    Public mFre As Integer
    Public mPri As String
    Public mType As enumComType
    ''' <summary>True when the unit is a line (bus tie) whose breaker is shown from moutCorO.</summary>
    Public outCtrl As Boolean
    ''' <summary>Breaker closed (True) or open, for a unit with outCtrl set.</summary>
    Public moutCorO As Boolean

    Public Sub setData(ByVal Id As Integer, ByVal State As UInt16, ByVal YG As Integer, ByVal WG As Integer, ByVal Volt As Integer, ByVal Fre As Integer, ByVal Pri As String, ByVal Type As enumComType, ByVal OutCtrl As Boolean, ByVal OutCorO As Boolean)
        mId = Id
        mState = State
        mYG = YG
        mWG = WG
        mVolt = Volt
        mFre = Fre
        mPri = Pri
        mType = Type
        Me.outCtrl = OutCtrl
        moutCorO = OutCorO
    End Sub
End Class
