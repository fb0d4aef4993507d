' Holds the HGM9580's fixed lookup tables of display text and returns each one through a read-only
' override of the Controller base, with one array per language: simplified Chinese (_C),
' traditional Chinese (_TW) and English (_E). An entry's position is the numeric code it names, so
' a stored setting becomes text by indexing the array directly. The printing half of the class
' does this through ConfigControl with Input_* and Output_*. Each table's three arrays must keep
' the same length and order, or one code would name a different function in each language. Apart
' from the tables, the class keeps only a name string.
Partial Public Class HGM9580
    Inherits Controller
    ''' <summary>
    ''' Name text for this instance. It stays Nothing when the parameterless constructor is used,
    ''' until ConName is assigned.
    ''' </summary>
    Private _ConName As String

    ''' <summary>
    ''' Leaves _ConName unset, so ConName reads Nothing. The tables below are still built, because
    ''' field initializers run for every constructor.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Stores the given name exactly as passed, with no check, so Nothing or an empty string is
    ''' kept and later returned by ConName.
    ''' </summary>
    Public Sub New(ByVal strName As String)
        _ConName = strName
    End Sub

    ''' <summary>
    ''' A plain read/write pass-through to _ConName that overrides the base property, with no
    ''' validation and no other state touched.
    ''' </summary>
    Public Overrides Property ConName() As String
        Get
            Return Me._ConName
        End Get
        Set(ByVal value As String)
            Me._ConName = value
        End Set
    End Property

#Region "输入口功能"
    ''' <summary>
    ''' Simplified Chinese digital-input function names. Entry i carries the two-digit prefix i, so
    ''' a stored input function of 13 indexes "13 母排合闸状态输入". Valid indexes run from 0 to 50, and any
    ''' larger stored value throws IndexOutOfRangeException at the lookup. Because it is declared
    ''' with Dim at class level, it is a private field, and each HGM9580 object builds its own
    ''' 51-entry copy.
    ''' </summary>
    Dim _Input_C() As String = {"00 用户自定义", "01 保留", "02 报警静音", "03 报警复位", _
                                     "04 保留", "05 灯测试", "06 面板按键禁止", "07 保留", _
                                     "08 保留", "09 保留", "10 保留", "11 保留", _
                                     "12 保留", "13 母排合闸状态输入", "14 母排带载禁止", "15 保留", _
                                     "16 保留", "17 自动模式输入", "18 自动模式禁止", "19 保留", _
                                     "20 保留", "21 保留", "22 仪表模式", "23 保留", _
                                     "24 保留", "25 保留", "26 保留", "27 保留", _
                                     "28 远程合闸(带载)", "29 保留", "30 保留", "31 保留", _
                                     "32 保留", "33 保留", "34 模拟手动按键", "35 保留", _
                                     "36 模拟自动按键", "37 保留", "38 模拟母排合闸按键", "39 模拟母排分闸按键", _
                                     "40 保留", "41 保留", "42 保留", "43 保留", _
                                     "44 保留", "45 保留", "46 保留", "47 保留", _
                                     "48 保留", "49 保留", "50 保留"}
    ''' <summary>
    ''' Returns the field's own array, not a copy, so a change made through the result is seen by
    ''' every later reader of this instance. The printing code indexes it with each input's raw
    ''' stored function value when simplified Chinese is active.
    ''' </summary>
    Public Overrides ReadOnly Property Input_C() As String()
        Get
            Return _Input_C
        End Get
    End Property
    ''' <summary>
    ''' Traditional Chinese counterpart of _Input_C. It keeps the same 51 positions in the same
    ''' order, so code 2 is alarm mute and code 17 is auto-mode input in both scripts.
    ''' </summary>
    Dim _Input_TW() As String = {"00 用戶自定義", "01 保留", "02 報警靜音", "03 報警複位", _
                                      "04 保留", "05 燈測試", "06 面板按鍵禁止", "07 保留", _
                                      "08 保留", "09 保留", "10 保留", "11 保留", _
                                      "12 保留", "13 母排合閘狀態輸入", "14 母排帶載禁止", "15 保留", _
                                      "16 保留", "17 自動模式輸入", "18 自動模式禁止", "19 保留", _
                                      "20 保留", "21 保留", "22 儀錶模式", "23 保留", _
                                      "24 保留", "25 保留", "26 保留", "27 保留", _
                                      "28 遠程合閘(帶載)", "29 保留", "30 保留", "31 保留", _
                                      "32 保留)", "33 保留", "34 模擬手動按鍵", "35 保留", _
                                      "36 模擬自動按鍵", "37 保留", "38 模擬母排合閘按鍵", "39 模擬母排分閘按鍵", _
                                      "40 保留", "41 保留", "42 保留", "43 保留", _
                                      "44 保留", "45 保留", "46 保留", "47 保留", _
                                      "48 保留", "49 保留", "50 保留"}
    ''' <summary>
    ''' Same reference-returning getter as Input_C. The printing code selects it when traditional
    ''' Chinese is the active language.
    ''' </summary>
    Public Overrides ReadOnly Property Input_TW() As String()
        Get
            Return _Input_TW
        End Get
    End Property
    ''' <summary>
    ''' English input-function names, parallel to the two Chinese arrays; for example, index 2 is
    ''' "02 Alarm Mute" here and the alarm-mute entry in both others. Reserved codes keep a
    ''' placeholder entry so that later indexes stay aligned with their numbers. To add a function,
    ''' replace a Reserved slot at the same index in all three arrays rather than inserting.
    ''' </summary>
    Dim _Input_E() As String = {"00 User Configured", "01 Reserved", "02 Alarm Mute", "03 Alarm Reset", _
                                     "04 Reserved", "05 Lamp Test", "06 Panel Lock", "07 Reserved", _
                                     "08 Reserved", "09 Reserved", "10 Reserved", "11 Reserved", _
                                     "12 Reserved", "13 Bus Closed Auxiliary", "14 Bus Load Inhibit", "15 Reserved", _
                                     "16 Reserved", "17 Auto Mode Lock", "18 Auto Mode Inhibit", "19 Reserved", _
                                     "20 Reserved", "21 Reserved", "22 Aux Instrument Mode", "23 Reserved", _
                                     "24 Reserved", "25 Reserved", "26 Reserved", "27 Reserved", _
                                     "28 Remote Close On Load", "29 Reserved", "30 Reserved", "31 Reserved", _
                                     "32 Reserved", "33 Reserved", "34 Simulate Manual Button", "35 Reserved", _
                                     "36 Simulate Auto Button", "37 Reserved", "38 Simulate Bus Colse Button", "39 Simulate Bus Open Button", _
                                     "40 Reserved", "41 Reserved", "42 Reserved", "43 Reserved", _
                                     "44 Reserved", "45 Reserved", "46 Reserved", "47 Reserved", _
                                     "48 Reserved", "49 Reserved", "50 Reserved"}
    ''' <summary>
    ''' The printed configuration uses this table whenever neither Chinese language is selected, so
    ''' it is the fallback for every other language value.
    ''' </summary>
    Public Overrides ReadOnly Property Input_E() As String()
        Get
            Return _Input_E
        End Get
    End Property

#End Region

#Region "输出口功能"
    ''' <summary>
    ''' Simplified Chinese relay-output function names with three-digit prefixes 000 to 239, 240
    ''' entries in all; entry 0 means the output is unused. Reserved codes are kept as placeholders
    ''' so that every code still indexes its own entry: a stored 48 lands on the common-alarm entry
    ''' and 233 on the auto-mode entry.
    ''' </summary>
    Dim _Output_C() As String = {"000 未使用", "001 保留", "002 保留", "003 保留", _
                                      "004 保留", "005 保留", "006 保留", "007 自定义组合输出1", _
                                      "008 自定义组合输出2", "009 自定义组合输出3", "010 自定义组合输出4", "011 自定义组合输出5", _
                                      "012 自定义组合输出6", "013 保留", "014 保留", "015 保留", _
                                      "016 保留", "017 保留", "018 音响报警", "019 保留", _
                                      "020 保留", "021 保留", "022 保留", "023 保留", _
                                      "024 保留", "025 保留", "026 遥控输出", "027 保留", _
                                      "028 保留", "029 母排合闸输出", "030 母排分闸输出", "031 保留", _
                                       "032 保留", "033 保留", "034 保留", "035 保留", _
                                       "036 保留", "037 保留", "038 保留", "039 保留", _
                                       "040 保留", "041 保留", "042 保留", "043 保留", _
                                       "044 母排1正常输出", "045 保留", "046 母排2正常输出", "047 正在同步", _
                                       "048 公共报警", "049 保留", "050 保留", "051 公共跳闸报警", _
                                       "052 公共警告报警", "053 保留", "054 电池电压过高", "055 电池电压过低", _
                                       "056 保留", "057 保留", "058 保留", "059 保留", _
                                       "060 保留", "061 保留", "062 保留", "063 保留", _
                                       "064 保留", "065 保留", "066 保留", "067 保留", _
                                       "068 保留", "069 输入口1有效", "070 输入口2有效", "071 输入口3有效", _
                                       "072 输入口4有效", "073 输入口5有效", "074 输入口6有效", "075 输入口7有效", _
                                       "076 保留", "077 保留", "078 保留", "079 保留", _
                                       "080 保留", "081 保留", "082 保留", "083 保留", _
                                       "084 保留", "085 保留", "086 保留", "087 保留", _
                                       "088 保留", "089 保留", "090 保留", "091 保留", _
                                       "092 保留", "093 保留", "094 保留", "095 保留", _
                                       "096 保留", "097 保留", "098 保留", "099 保留", _
                                        "100 保留", "101 保留", "102 保留", "103 保留", _
                                        "104 保留", "105 保留", "106 保留", "107 保留", _
                                        "108 保留", "109 保留", "110 保留", "111 保留", _
                                        "112 保留", "113 保留", "114 保留", "115 保留", _
                                        "116 保留", "117 保留", "118 保留", "119 保留", _
                                        "120 保留", "121 保留", "122 保留", "123 保留", _
                                        "124 保留", "125 保留", "126 保留", "127 保留", _
                                        "128 保留", "129 保留", "130 保留", "131 保留", _
                                        "132 保留", "133 保留", "134 保留", "135 保留", _
                                        "136 保留", "137 保留", "138 保留", "139 保留", _
                                        "140 保留", "141 保留", "142 保留", "143 保留", _
                                        "144 保留", "145 保留", "146 保留", "147 保留", _
                                        "148 保留", "149 保留", "150 保留", "151 保留", _
                                        "152 保留", "153 保留", "154 保留", "155 保留", _
                                        "156 保留", "157 保留", "158 保留", "159 保留", _
                                        "160 保留", "161 保留", "162 保留", "163 保留", _
                                        "164 保留", "165 保留", "166 保留", "167 保留", _
                                        "168 保留", "169 保留", "170 保留", "171 保留", _
                                        "172 保留", "173 保留", "174 保留", "175 保留", _
                                        "176 保留", "177 保留", "178 保留", "179 保留", _
                                        "180 保留", "181 保留", "182 保留", "183 保留", _
                                        "184 保留", "185 保留", "186 保留", "187 保留", _
                                        "188 保留", "189 保留", "190 保留", "191 保留", _
                                        "192 保留", "193 保留", "194 保留", "195 保留", _
                                        "196 保留", "197 保留", "198 保留", "199 保留", _
                                        "200 保留", "201 保留", "202 保留", "203 保留", _
                                        "204 保留", "205 保留", "206 保留", "207 保留", _
                                        "208 保留", "209 保留", "210 保留", "211 保留", _
                                        "212 保留", "213 保留", "214 保留", "215 保留", _
                                        "216 保留", "217 保留", "218 保留", "219 保留", _
                                        "220 保留", "221 保留", "222 保留", "223 保留", _
                                        "224 保留", "225 保留", "226 保留", "227 保留", _
                                        "228 保留", "229 保留", "230 保留", "231 系统在手动模式", _
                                        "232 保留", "233 系统在自动模式", "234 母排带载指示", "235 保留", _
                                        "236 保留", "237 保留", "238 保留", "239 保留"}
    ''' <summary>
    ''' Returns the stored array itself. The printing code indexes it with each relay output's
    ''' function value, so a value of 240 or more throws, and the print stops with the error
    ''' message.
    ''' </summary>
    Public Overrides ReadOnly Property Output_C() As String()
        Get
            Return _Output_C
        End Get
    End Property
    ''' <summary>
    ''' Traditional Chinese output names, parallel to _Output_C in the same 240 positions. Entries
    ''' 069 to 075 name digital inputs 1 to 7 as active: seven entries, matching the seven input
    ''' blocks that the printing code lists.
    ''' </summary>
    Dim _Output_TW() As String = {"000 未使用", "001 保留", "002 保留", "003 保留", _
                                       "004 保留", "005 保留", "006 保留", "007 自定義組合輸出1", _
                                       "008 自定義組合輸出2", "009 自定義組合輸出3", "010 自定義組合輸出4", "011 自定義組合輸出5", _
                                       "012 自定義組合輸出6", "013 保留", "014 保留", "015 保留", _
                                       "016 保留", "017 保留", "018 音響報警", "019 保留", _
                                       "020 保留", "021 保留", "022 保留", "023 保留", _
                                       "024 保留", "025 保留", "026 遙控輸出", "027 保留", _
                                       "028 保留", "029 母排合閘輸出", "030 母排分閘輸出", "031 保留", _
                                        "032 保留", "033 保留", "034 保留", "035 保留", _
                                        "036 保留", "037 保留", "038 保留", "039 保留", _
                                        "040 保留", "041 保留", "042 保留", "043 保留", _
                                        "044 母排正常輸出", "045 保留", "046 市電正常輸出", "047 正在同步", _
                                        "048 公共報警", "049 保留", "050 保留", "051 公共跳閘報警", _
                                        "052 公共警告報警", "053 保留", "054 電池電壓過高", "055 電池電壓過低", _
                                        "056 保留", "057 保留", "058 保留", "059 保留", _
                                        "060 保留", "061 保留", "062 保留", "063 保留", _
                                        "064 保留", "065 保留", "066 保留", "067 保留", _
                                        "068 保留", "069 輸入口1有效", "070 輸入口2有效", "071 輸入口3有效", _
                                        "072 輸入口4有效", "073 輸入口5有效", "074 輸入口6有效", "075 輸入口7有效", _
                                        "076 保留", "077 保留", "078 保留", "079 保留", _
                                        "080 保留", "081 保留", "082 保留", "083 保留", _
                                        "084 保留", "085 保留", "086 保留", "087 保留", _
                                        "088 保留", "089 保留", "090 保留", "091 保留", _
                                        "092 保留", "093 保留", "094 保留", "095 保留", _
                                        "096 保留", "097 保留", "098 保留", "099 保留", _
                                         "100 保留", "101 保留", "102 保留", "103 保留", _
                                         "104 保留", "105 保留", "106 保留", "107 保留", _
                                         "108 保留", "109 保留", "110 保留", "111 保留", _
                                         "112 保留", "113 保留", "114 保留", "115 保留", _
                                         "116 保留", "117 保留", "118 保留", "119 保留", _
                                         "120 保留", "121 保留", "122 保留", "123 保留", _
                                         "124 保留", "125 保留", "126 保留", "127 保留", _
                                         "128 保留", "129 保留", "130 保留", "131 保留", _
                                         "132 保留", "133 保留", "134 保留", "135 保留", _
                                         "136 保留", "137 保留", "138 保留", "139 保留", _
                                         "140 保留", "141 保留", "142 保留", "143 保留", _
                                         "144 保留", "145 保留", "146 保留", "147 保留", _
                                         "148 保留", "149 保留", "150 保留", "151 保留", _
                                         "152 保留", "153 保留", "154 保留", "155 保留", _
                                         "156 保留", "157 保留", "158 保留", "159 保留", _
                                         "160 保留", "161 保留", "162 保留", "163 保留", _
                                         "164 保留", "165 保留", "166 保留", "167 保留", _
                                         "168 保留", "169 保留", "170 保留", "171 保留", _
                                         "172 保留", "173 保留", "174 保留", "175 保留", _
                                         "176 保留", "177 保留", "178 保留", "179 保留", _
                                         "180 保留", "181 保留", "182 保留", "183 保留", _
                                         "184 保留", "185 保留", "186 保留", "187 保留", _
                                         "188 保留", "189 保留", "190 保留", "191 保留", _
                                         "192 保留", "193 保留", "194 保留", "195 保留", _
                                         "196 保留", "197 保留", "198 保留", "199 保留", _
                                         "200 保留", "201 保留", "202 保留", "203 保留", _
                                         "204 保留", "205 保留", "206 保留", "207 保留", _
                                         "208 保留", "209 保留", "210 保留", "211 保留", _
                                         "212 保留", "213 保留", "214 保留", "215 保留", _
                                         "216 保留", "217 保留", "218 保留", "219 保留", _
                                         "220 保留", "221 保留", "222 保留", "223 保留", _
                                         "224 保留", "225 保留", "226 保留", "227 保留", _
                                         "228 保留", "229 保留", "230 保留", "231 系統在手動模式", _
                                         "232 保留", "233 系統在自動模式", "234 母排帶載指示", "235 保留", _
                                         "236 保留", "237 保留", "238 保留", "239 保留"}
    ''' <summary>
    ''' The printing code chooses this getter when traditional Chinese is active. Like the others,
    ''' it hands out the array reference rather than a copy.
    ''' </summary>
    Public Overrides ReadOnly Property Output_TW() As String()
        Get
            Return _Output_TW
        End Get
    End Property
    ''' <summary>
    ''' English output names, which the printing code uses for any language other than the two
    ''' Chinese ones. Keep the length at 240 and the order identical to the Chinese tables when
    ''' adding a function. Reuse a Reserved slot rather than inserting, so existing stored codes
    ''' keep their meaning.
    ''' </summary>
    Dim _Output_E() As String = {"000 Not Used", "001 Reserved", "002 Reserved", "003 Reserved", _
                                      "004 Reserved", "005 Reserved", "006 Reserved", "007 Custom Combined 1", _
                                      "008 Custom Combined 2", "009 Custom Combined 3", "010 Custom Combined 4", "011 Custom Combined 5", _
                                      "012 Custom Combined 6", "013 Reserved", "014 Reserved", "015 Reserved", _
                                      "016 Reserved", "017 Reserved", "018 Audible Alarm", "019 Reserved", _
                                      "020 Reserved", "021 Reserved", "022 Reserved", "023 Reserved", _
                                      "024 Reserved", "025 Reserved", "026 Remote Control Output", "027 Reserved", _
                                      "028 Reserved", "029 Close Bus Output", "030 Open Bus Output", "031 Reserved", _
                                      "032 Reserved", "033 Reserved", "034 Reserved", "035 Reserved", _
                                      "036 Reserved", "037 Reserved", "038 Reserved", "039 Reserved", _
                                      "040 Reserved", "041 Reserved", "042 Reserved", "043 Reserved", _
                                      "044 Bus OK", "045 Reserved", "046 Mains Ok", "047 Synchronizing output", _
                                      "048 Common Alarm", "049 Reserved", "050 Reserved", "051 Common Trip", _
                                      "052 Common Warning", "053 Reserved", "054 Battery Over Voltage", "055 Battery Under Voltage", _
                                      "056 Reserved", "057 Reserved", "058 Reserved", "059 Reserved", _
                                      "060 Reserved", "061 Reserved", "062 Reserved", "063 Reserved", _
                                      "064 Reserved", "065 Reserved", "066 Reserved", "067 Reserved", _
                                      "068 Reserved", "069 Digital Input 1 Active", "070 Digital Input 2 Active", "071 Digital Input 3 Active", _
                                      "072 Digital Input 4 Active", "073 Digital Input 5 Active", "074 Digital Input 6 Active", "075 Digital Input 7 Active", _
                                      "076 Reserved", "077 Reserved", "078 Reserved", "079 Reserved", _
                                      "080 Reserved", "081 Reserved", "082 Reserved", "083 Reserved", _
                                      "084 Reserved", "085 Reserved", "086 Reserved", "087 Reserved", _
                                      "088 Reserved", "089 Reserved", "090 Reserved", "091 Reserved", _
                                      "092 Reserved", "093 Reserved", "094 Reserved", "095 Reserved", _
                                      "096 Reserved", "097 Reserved", "098 Reserved", "099 Reserved", _
                                      "100 Reserved", "101 Reserved", "102 Reserved", "103 Reserved", _
                                      "104 Reserved", "105 Reserved", "106 Reserved", "107 Reserved", _
                                      "108 Reserved", "109 Reserved", "110 Reserved", "111 Reserved", _
                                      "112 Reserved", "113 Reserved", "114 Reserved", "115 Reserved", _
                                      "116 Reserved", "117 Reserved", "118 Reserved", "119 Reserved", _
                                      "120 Reserved", "121 Reserved", "122 Reserved", "123 Reserved", _
                                      "124 Reserved", "125 Reserved", "126 Reserved", "127 Reserved", _
                                      "128 Reserved", "129 Reserved", "130 Reserved", "131 Reserved", _
                                      "132 Reserved", "133 Reserved", "134 Reserved", "135 Reserved", _
                                      "136 Reserved", "137 Reserved", "138 Reserved", "139 Reserved", _
                                      "140 Reserved", "141 Reserved", "142 Reserved", "143 Reserved", _
                                      "144 Reserved", "145 Reserved", "146 Reserved", "147 Reserved", _
                                      "148 Reserved", "149 Reserved", "150 Reserved", "151 Reserved", _
                                       "152 Reserved", "153 Reserved", "154 Reserved", "155 Reserved", _
                                       "156 Reserved", "157 Reserved", "158 Reserved", "159 Reserved", _
                                       "160 Reserved", "161 Reserved", "162 Reserved", "163 Reserved", _
                                       "164 Reserved", "165 Reserved", "166 Reserved", "167 Reserved", _
                                       "168 Reserved", "169 Reserved", "170 Reserved", "171 Reserved", _
                                       "172 Reserved", "173 Reserved", "174 Reserved", "175 Reserved", _
                                       "176 Reserved", "177 Reserved", "178 Reserved", "179 Reserved", _
                                       "180 Reserved", "181 Reserved", "182 Reserved", "183 Reserved", _
                                       "184 Reserved", "185 Reserved", "186 Reserved", "187 Reserved", _
                                       "188 Reserved", "189 Reserved", "190 Reserved", "191 Reserved", _
                                       "192 Reserved", "193 Reserved", "194 Reserved", "195 Reserved", _
                                       "196 Reserved", "197 Reserved", "198 Reserved", "199 Reserved", _
                                       "200 Reserved", "201 Reserved", "202 Reserved", "203 Reserved", _
                                       "204 Reserved", "205 Reserved", "206 Reserved", "207 Reserved", _
                                       "208 Reserved", "209 Reserved", "210 Reserved", "211 Reserved", _
                                       "212 Reserved", "213 Reserved", "214 Reserved", "215 Reserved", _
                                       "216 Reserved", "217 Reserved", "218 Reserved", "219 Reserved", _
                                       "220 Reserved", "221 Reserved", "222 Reserved", "223 Reserved", _
                                       "224 Reserved", "225 Reserved", "226 Reserved", "227 Reserved", _
                                       "228 Reserved", "229 Reserved", "230 Reserved", "231 Manual Mode", _
                                       "232 Reserved", "233 Auto Mode", "234 Bus Load", "235 Reserved", _
                                       "236 Reserved", "237 Reserved", "238 Reserved", "239 Reserved"}
    ''' <summary>
    ''' Read-only only in the sense that the property cannot be reassigned. A caller can still
    ''' change elements of the returned array.
    ''' </summary>
    Public Overrides ReadOnly Property Output_E() As String()
        Get
            Return _Output_E
        End Get
    End Property
#End Region

#Region "GensetState"

    ''' <summary>
    ''' Eight breaker-state texts in simplified Chinese, indexed by a state code. Codes 0 to 3
    ''' follow the closing sequence: waiting, delay, waiting for the feedback input, closed. Codes 4
    ''' to 7 repeat that sequence for opening, so code 3 reads closed and code 7 reads open.
    ''' </summary>
    Dim _ATSState_C() As String = {"等待合闸", "合闸延时", "等待合闸输入", "已合闸", _
                                        "等待分闸", "分闸延时", "等待分闸输入", "已分闸"}
    ''' <summary>
    ''' Exposes the state table for display. A state code outside 0 to 7 has no entry and throws
    ''' when used as an index.
    ''' </summary>
    Public Overrides ReadOnly Property ATSState_C() As String()
        Get
            Return _ATSState_C
        End Get
    End Property
    ''' <summary>
    ''' Traditional Chinese state texts in the same eight positions as _ATSState_C, so a state code
    ''' means the same step in both.
    ''' </summary>
    Dim _ATSState_TW() As String = {"等待合閘", "合閘延時", "等待合閘輸入", "已合閘", _
                                         "等待分閘", "分閘延時", "等待分閘輸入", "已分閘"}
    ''' <summary>
    ''' Returns this object's own array instance, like every table property here.
    ''' </summary>
    Public Overrides ReadOnly Property ATSState_TW() As String()
        Get
            Return _ATSState_TW
        End Get
    End Property
    ''' <summary>
    ''' English state texts. Index 4, "Wait Opening", starts the opening half, which mirrors indexes
    ''' 0 to 3 step for step.
    ''' </summary>
    Dim _ATSState_E() As String = {"Wait Close", "Close Delay", "Wait Close Input", "Closed", _
                                        "Wait Opening", "Opening Delay", "Wait Opening Input", "Opened"}
    ''' <summary>
    ''' English counterpart of ATSState_C and ATSState_TW, with identical indexing.
    ''' </summary>
    Public Overrides ReadOnly Property ATSState_E() As String()
        Get
            Return _ATSState_E
        End Get
    End Property


#End Region

#Region "显示通道定义"

#Region "模拟输入量"
    ''' <summary>
    ''' Sensor-curve choices for a pressure analog input. Code 0 disables the input, 1 and 2 select
    ''' a user-defined resistance or 4-20mA curve, 3 to 9 pick built-in sender curves, and 10 to 15
    ''' are placeholders. That gives 16 entries, so every code from 0 to 15 has a name.
    ''' </summary>
    Dim _Pressure_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 VDO 10Bar", _
                                "04 CURTIS", "05 VOLVO-EC", "06 DATCON 10Bar", "07 SGX", _
                                "08 SGD", "09 SGH", "10 保留", "11 保留", "12 保留" _
                                , "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Returns the array itself, for indexing by a stored pressure curve code.
    ''' </summary>
    Public Overrides ReadOnly Property Pressure_C() As String()
        Get
            Return _Pressure_C
        End Get
    End Property
    ''' <summary>
    ''' Traditional Chinese pressure curve names, aligned index for index with _Pressure_C. Only the
    ''' two user-defined entries differ in script; the sender labels are shared text.
    ''' </summary>
    Dim _Pressure_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 VDO 10Bar", _
                                "04 CURTIS", "05 VOLVO-EC", "06 DATCON 10Bar", "07 SGX", _
                                "08 SGD", "09 SGH", "10 保留", "11 保留", "12 保留" _
                                , "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Getter for the traditional Chinese pressure table; it follows the same reference-returning
    ''' pattern.
    ''' </summary>
    Public Overrides ReadOnly Property Pressure_TW() As String()
        Get
            Return _Pressure_TW
        End Get
    End Property
    ''' <summary>
    ''' English pressure curve names. The sender labels at 03 to 09 are the same text in all three
    ''' languages, so only codes 0, 1, 2 and 10 to 15 are translated.
    ''' </summary>
    Dim _Pressure_E() As String = {"00 Not Used", "01 User Configured(Resistance)", "02 User Configured(4-20mA)", "03 VDO 10Bar", _
                                "04 CURTIS", "05 VOLVO-EC", "06 DATCON 10Bar", "07 SGX", _
                                "08 SGD", "09 SGH", "10 Reserved", "11 Reserved", "12 Reserved" _
                                , "13 Reserved", "14 Reserved", "15 Reserved"}
    ''' <summary>
    ''' English pressure getter, used when neither Chinese language is active.
    ''' </summary>
    Public Overrides ReadOnly Property Pressure_E() As String()
        Get
            Return _Pressure_E
        End Get
    End Property
    ''' <summary>
    ''' Temperature curve choices, identical to the pressure list except in two ways. Code 10
    ''' selects PT100 instead of being reserved, and the VDO and DATCON entries carry no 10Bar
    ''' range. The list still has 16 entries, covering codes 0 to 15.
    ''' </summary>
    Dim _Temperature_C() As String = {"00 不使用", "01 自定义电阻曲线", "02 自定义4-20mA曲线", "03 VDO", _
                                "04 CURTIS", "05 VOLVO-EC", "06 DATCON", "07 SGX", _
                                "08 SGD", "09 SGH", "10 PT100", "11 保留", "12 保留" _
                                , "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Returns the simplified Chinese temperature table by reference.
    ''' </summary>
    Public Overrides ReadOnly Property Temperature_C() As String()
        Get
            Return _Temperature_C
        End Get
    End Property
    ''' <summary>
    ''' Traditional Chinese temperature names, aligned with _Temperature_C, including PT100 at index
    ''' 10.
    ''' </summary>
    Dim _Temperature_TW() As String = {"00 不使用", "01 自定義電阻曲綫", "02 自定義4-20mA曲綫", "03 VDO", _
                                "04 CURTIS", "05 VOLVO-EC", "06 DATCON", "07 SGX", _
                                "08 SGD", "09 SGH", "10 PT100", "11 保留", "12 保留" _
                               , "13 保留", "14 保留", "15 保留"}
    ''' <summary>
    ''' Getter for the traditional Chinese temperature table.
    ''' </summary>
    Public Overrides ReadOnly Property Temperature_TW() As String()
        Get
            Return _Temperature_TW
        End Get
    End Property
    ''' <summary>
    ''' English temperature names. Index 10 is PT100 here as in both Chinese arrays, so all three
    ''' must move together if that code changes.
    ''' </summary>
    Dim _Temperature_E() As String = {"00 Not Used", "01 User Configured(Resistance)", "02 User Configured(4-20mA)", "03 VDO", _
                                "04 CURTIS", "05 VOLVO-EC", "06 DATCON", "07 SGX", _
                                "08 SGD", "09 SGH", "10 PT100", "11 Reserved", "12 Reserved" _
                              , "13 Reserved", "14 Reserved", "15 Reserved"}
    ''' <summary>
    ''' English temperature getter, the fallback for non-Chinese languages.
    ''' </summary>
    Public Overrides ReadOnly Property Temperature_E() As String()
        Get
            Return _Temperature_E
        End Get
    End Property
#End Region

#End Region
End Class
