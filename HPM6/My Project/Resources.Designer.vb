Namespace My.Resources

    ''' <summary>
    ''' The images of the pages (blank placeholders in My Project/Resources.resx), looked up by name.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager
        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("HPM6.Resources", GetType(Resources).Assembly)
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

        Friend ReadOnly Property Button() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Button", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Counter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Counter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Cycletimer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Cycletimer", resourceCulture), System.Drawing.Bitmap)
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

        Friend ReadOnly Property LED亮() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("LED亮", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Month() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Month", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property NoteHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("NoteHS", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property PrintPreviewHS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("PrintPreviewHS", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Red_Ulight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Red_Ulight", resourceCulture), System.Drawing.Bitmap)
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

        Friend ReadOnly Property SetCounter() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SetCounter", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SetFlag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SetFlag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SetTimer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SetTimer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property SetTriggerFunction() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("SetTriggerFunction", resourceCulture), System.Drawing.Bitmap)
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

        Friend ReadOnly Property ULight() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ULight", resourceCulture), System.Drawing.Bitmap)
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

        Friend ReadOnly Property commr() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("commr", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property commrt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("commrt", resourceCulture), System.Drawing.Bitmap)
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

        Friend ReadOnly Property delete_red() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("delete_red", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property flag() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("flag", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property folder_13() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("folder_13", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property leftmove() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("leftmove", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property para() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("para", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rightmove() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rightmove", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property separate() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("separate", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ts() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ts", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property xy() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("xy", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zdyxs() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zdyxs", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property zqtimer() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("zqtimer", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 睁眼() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("睁眼", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 闭眼() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("闭眼", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
