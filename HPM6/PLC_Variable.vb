' A user control for one variable row of a ladder program. The row has an X operand and a Y
' operand, each with a type and a value field per type, joined by an operator. The Edit button
' hands this instance to Frm_Variable through the shared CurrentVar field. Copy packs the row into
' 16 bytes in the shared PLC_Page_CopyPLC_Data array, and Insert sends that array to DrawLadder so
' the copied rows are placed just after this control in Frm_PLC.FLPMain.
Imports System.ComponentModel
Public Class PLC_Variable
    ''' <summary>
    ''' Set to the clicked instance just before Frm_Variable opens; it is the only link to this
    ''' control that the dialog is given here.
    ''' </summary>
    Public Shared CurrentVar As PLC_Variable
    ''' <summary>
    ''' VarXType picks which one of the next five fields is encoded when the row is copied; the
    ''' other four are ignored.
    ''' </summary>
    Public VarXType As Variable_Type
    Public VarXVarIndex As Byte
    Public VarXConstValue As UInt32
    Public VarXMeasureIndex As Int32
    Public VarXParameterAddress As UInt16
    Public VarXCommRTIndex As UInt16

    ''' <summary>
    ''' Same layout as the X operand, but copied into bytes 11 to 15 of the row.
    ''' </summary>
    Public VarYType As Variable_Type
    Public VarYVarIndex As Byte
    Public VarYConstValue As UInt32
    Public VarYMeasureIndex As Int32
    Public VarYParameterAddress As UInt16
    Public VarYCommRTIndex As UInt16

    ''' <summary>
    ''' Stored as byte 10, between the two operands.
    ''' </summary>
    Public VarOperate As Variable_Operator

    Private _VarIndex As Byte
    Private _VarName As String


    <Description("变量序号")> _
    Public Property VarIndex() As Byte
        Get
            Return _VarIndex
        End Get
        Set(ByVal value As Byte)
            _VarIndex = value
        End Set
    End Property
    <Description("变量序号")> _
    Public Property VarName() As String
        Get
            Return _VarName
        End Get
        Set(ByVal value As String)
            _VarName = value
            ' Setting the name also sets the label caption, so the row shows the new name at once.
            Label1.Text = value
        End Set
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        SetCurrentNodeNothing()
        CurrentVar = Me
        ' ShowDialog blocks until the dialog is dismissed, so Close runs only after editing ends.
        Frm_Variable.ShowDialog()
        Frm_Variable.Close()

    End Sub
    Private Sub PLC_Variable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        SetCurrentNodeNothing()
    End Sub

    Private Sub Pic1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Pic1.Click
        ' The control is removed only when the user picks OK; Cancel leaves the row in place.
        If MsgBox(Info(info_Text.确定删除吗), MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, Info(info_Text.警告)) = MsgBoxResult.Ok Then
            ' The control is taken out of its container before it is disposed, so the row leaves
            ' the ladder layout.
            Me.Parent.Controls.Remove(Me)
            Me.Dispose()
            SetCurrentNodeNothing()
        End If
    End Sub

    Private Sub Pic3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SetCurrentNodeNothing()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        SetCurrentNodeNothing()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        SetCurrentNodeNothing()
    End Sub


    Private Sub PLC_Variable_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Simplified and traditional Chinese get Chinese captions. Any other language keeps the designer's English
        ' "Edit" on the button and falls back to English menu texts.
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            Button1.Text = "编辑"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            Button1.Text = "編輯"
        End If
        If NorleNix.Common.Language = NorleNix.Common._Language.简体中文 Then
            tsmCopy.Text = "复制"
            tsmInsert.Text = "插入"
        ElseIf NorleNix.Common.Language = NorleNix.Common._Language.繁体中文 Then
            tsmCopy.Text = "複製"
            tsmInsert.Text = "插入"
        Else
            tsmCopy.Text = "Copy"
            tsmInsert.Text = "Insert"
        End If
    End Sub

    
    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' The buffer has room for 600 rows, but only row 0 is filled. i starts at -1 and is raised
        ' to 0, and the final copy keeps rows 0 to i, so the clipboard gets exactly one row.
        Dim PLCData(599, 15) As Byte
        Dim i As Integer = -1
        With Me
            i = i + 1
            ' Step number i+1 = 1 is split low byte first: byte 0 = 1, byte 1 = 0.
            PLCData(i, 0) = (i + 1) And &HFF
            PLCData(i, 1) = (i + 1) >> 8 '步数
            PLCData(i, 2) = 2 '行类型
            PLCData(i, 3) = 0 '保留
            PLCData(i, 4) = .VarIndex '变量序号
            PLCData(i, 5) = .VarXType '变量类型
            ' The X value is written low byte first into bytes 6 to 9. For example, the constant
            ' &H12345678 gives 78 56 34 12. Parameter and CommRT are 16-bit, so bytes 8 and 9 are
            ' 0. A type that matches no case leaves these bytes at the array's default of 0.
            Select Case .VarXType
                Case Variable_Type.Variable_Var
                    PLCData(i, 6) = .VarXVarIndex
                    PLCData(i, 7) = 0
                    PLCData(i, 8) = 0
                    PLCData(i, 9) = 0
                Case Variable_Type.Variable_Const
                    PLCData(i, 6) = .VarXConstValue And &HFF
                    PLCData(i, 7) = (.VarXConstValue >> 8) And &HFF
                    PLCData(i, 8) = (.VarXConstValue >> 16) And &HFF
                    PLCData(i, 9) = (.VarXConstValue >> 24)
                Case Variable_Type.Variable_Measure
                    PLCData(i, 6) = .VarXMeasureIndex And &HFF
                    PLCData(i, 7) = (.VarXMeasureIndex >> 8) And &HFF
                    PLCData(i, 8) = (.VarXMeasureIndex >> 16) And &HFF
                    PLCData(i, 9) = (.VarXMeasureIndex >> 24)
                Case Variable_Type.Variable_Parameter
                    PLCData(i, 6) = .VarXParameterAddress And &HFF
                    PLCData(i, 7) = (.VarXParameterAddress >> 8) And &HFF
                    PLCData(i, 8) = 0
                    PLCData(i, 9) = 0
                Case Variable_Type.Variable_CommRT
                    PLCData(i, 6) = .VarXCommRTIndex And &HFF
                    PLCData(i, 7) = (.VarXCommRTIndex >> 8) And &HFF
                    PLCData(i, 8) = 0
                    PLCData(i, 9) = 0
            End Select
            PLCData(i, 10) = .VarOperate
            PLCData(i, 11) = .VarYType
            ' The Y operand is encoded the same way as X, but into bytes 12 to 15.
            Select Case .VarYType
                Case Variable_Type.Variable_Var
                    PLCData(i, 12) = .VarYVarIndex
                    PLCData(i, 13) = 0
                    PLCData(i, 14) = 0
                    PLCData(i, 15) = 0
                Case Variable_Type.Variable_Const
                    PLCData(i, 12) = .VarYConstValue And &HFF
                    PLCData(i, 13) = (.VarYConstValue >> 8) And &HFF
                    PLCData(i, 14) = (.VarYConstValue >> 16) And &HFF
                    PLCData(i, 15) = (.VarYConstValue >> 24)
                Case Variable_Type.Variable_Measure
                    PLCData(i, 12) = .VarYMeasureIndex And &HFF
                    PLCData(i, 13) = (.VarYMeasureIndex >> 8) And &HFF
                    PLCData(i, 14) = (.VarYMeasureIndex >> 16) And &HFF
                    PLCData(i, 15) = (.VarYMeasureIndex >> 24)
                Case Variable_Type.Variable_Parameter
                    PLCData(i, 12) = .VarYParameterAddress And &HFF
                    PLCData(i, 13) = (.VarYParameterAddress >> 8) And &HFF
                    PLCData(i, 14) = 0
                    PLCData(i, 15) = 0
                Case Variable_Type.Variable_CommRT
                    PLCData(i, 12) = .VarYCommRTIndex And &HFF
                    PLCData(i, 13) = (.VarYCommRTIndex >> 8) And &HFF
                    PLCData(i, 14) = 0
                    PLCData(i, 15) = 0
            End Select
            ' ReDim sizes the shared clipboard to exactly i+1 rows and drops what it held before.
            ' Insert later uses GetLength(0) as the row count.
            ReDim PLC_Page_CopyPLC_Data(0 To i, 0 To 15)
            For si As Integer = 0 To i
                For sj As Integer = 0 To 15
                    PLC_Page_CopyPLC_Data(si, sj) = PLCData(si, sj)
                Next
            Next
        End With

    End Sub

    Private Sub ContextMenuStrip1_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip1.Opening
        ' Insert is enabled only when the shared clipboard holds at least one row. Because the
        ' array is shared, rows copied from another control enable it too.
        If PLC_Page_CopyPLC_Data Is Nothing Then
            tsmInsert.Enabled = False
        Else
            If PLC_Page_CopyPLC_Data.GetLength(0) = 0 Then
                tsmInsert.Enabled = False
            Else
                tsmInsert.Enabled = True
            End If
        End If

    End Sub

    Private Sub tsmInsert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmInsert.Click
        ' The same checks are repeated here, so a click with an empty clipboard does nothing.
        If PLC_Page_CopyPLC_Data Is Nothing Then
            Exit Sub
        Else
            If PLC_Page_CopyPLC_Data.GetLength(0) = 0 Then
                Exit Sub
            Else
                ' The copied rows go in right after this control. For example, if this control is
                ' child 3 of FLPMain, the rows start at index 4. The row count passed is the
                ' clipboard's first dimension.
                DrawLadder(PLC_Page_CopyPLC_Data, PLC_Page_CopyPLC_Data.GetLength(0), Frm_PLC.FLPMain.Controls.GetChildIndex(Me) + 1)
            End If

        End If
    End Sub
End Class
