Namespace My.Resources

    '''<summary>
    '''  The images of the HPM6-PPU pages (lamps, layout tiles, PLC icons), looked up in Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("HPM6_PPU.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend ReadOnly Property Green_Light() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green_Light", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Green_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Green_Ulight", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Red_Light() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Red_Light", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Red_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Red_Ulight", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Yellow_Light() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Yellow_Light", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Yellow_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Yellow_Ulight", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ULight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ULight", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED亮", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloseBlue() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloseBlue", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property CloseRed() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("CloseRed", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Counter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Counter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DG", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DayOfMonth() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DayOfMonth", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DayOfWeek() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DayOfWeek", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DecrementCounter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DecrementCounter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Delay() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Delay", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DriveFlag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DriveFlag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property IncrementCounter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("IncrementCounter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Instrument() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Instrument", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Month() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Month", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ResetAlarm() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ResetAlarm", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ResetCounter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ResetCounter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ResetFlag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ResetFlag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SC() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SC", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SG() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SG", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SetFlag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SetFlag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Time() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Time", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Timer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Timer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ToggleFlag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ToggleFlag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TriggerFunction() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("TriggerFunction", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Updown() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Updown", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Variable() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Variable", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WeekInMonth() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("WeekInMonth", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Year() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Year", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property andian() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("andian", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property commr() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("commr", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property commt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("commt", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property delete1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete1", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property downNew() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("downNew", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property para() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("para", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property upNew() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("upNew", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zhoufa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zhoufa", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zhufa() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zhufa", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zqtimer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zqtimer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 关闭红() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("关闭红", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
