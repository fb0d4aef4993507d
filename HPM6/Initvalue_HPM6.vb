' Builds the default contents of a set of numbered configuration blocks, each held as a UShort
' array, and wraps every block in a BigConfig object together with an Addr_Config_* value, a word
' count and a name. SetInitvalue fills the arrays with constants, repeating-group loops and
' encoded label text, builds the BigConfig objects, and only then copies selected group values
' into selectindex. Label text comes from the parallel tables String_C and String_E, which
' initString packs into fixed 15-word slots of InitValue_Config_10000 and InitValue_Config_20000.
' The BigConfig_* objects assigned here exist only after SetInitvalue has run.
Imports NorleNix

Module Initvalue_HPM6

    ''' <summary>
    ''' Holds 200 labels, ten per source row, and entry i is packed into words i*15 to i*15+14 of
    ''' InitValue_Config_10000, so 200 × 15 fills that 3000-word array exactly. Adding an entry
    ''' without enlarging both string arrays and the 3000 count passed to BigConfig would write past
    ''' index 2999. Entries 60 to 64 are single spaces, which initString trims to nothing, so their
    ''' slots become fifteen zero words. Numbering restarts several times (inputs 1 to 16 reappear
    ''' at entries 74, 106 and 122), so an entry is identified by its position, not its text.
    ''' </summary>
    Public String_C() As String = {"输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", "输入口7", "输入口8", "输入口9", "输入口10", _
                "输入口11", "输入口12", "输入口13", "输入口14", "输入口15", "输入口16", "输入口17", "输入口18", "输入口19", "输入口20", _
                "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10", _
                "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20", _
                "输出口1", "输出口2", "输出口3", "输出口4", "输出口5", "输出口6", "输出口7", "输出口8", "输出口9", "输出口10", _
                "输出口11", "输出口12", "输出口13", "输出口14", "输出口15", "输出口16", "输出口17", "输出口18", "输出口19", "输出口20", _
                " ", " ", " ", " ", " ", "模拟输入口1", "模拟输入口2", "重载1", "重载2", "重载3", _
                "重载4", "非重要负载1", "非重要负载2", "非重要负载3", "输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", _
                "输入口7", "输入口8", "输入口9", "输入口10", "输入口11", "输入口12", "输入口13", "输入口14", "输入口15", "输入口16", _
                "输出口1", "输出口2", "输出口3", "输出口4", "输出口5", "输出口6", "输出口7", "输出口8", "输出口9", "输出口10", _
                "输出口11", "输出口12", "输出口13", "输出口14", "输出口15", "输出口16", "输入口1", "输入口2", "输入口3", "输入口4", _
                "输入口5", "输入口6", "输入口7", "输入口8", "输入口9", "输入口10", "输入口11", "输入口12", "输入口13", "输入口14", _
                "输入口15", "输入口16", "输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", "输入口7", "输入口8", _
                "输入口9", "输入口10", "输入口11", "输入口12", "输入口13", "输入口14", "输入口15", "输入口16", "输出口1", "输出口2", _
                "输出口3", "输出口4", "输出口5", "输出口6", "输出口7", "输出口8", "输出口9", "输出口10", "输出口11", "输出口12", _
                "输出口13", "输出口14", "输出口15", "输出口16", "输出口1", "输出口2", "输出口3", "输出口4", "输出口5", "输出口6", _
                "输出口7", "输出口8", "输出口9", "输出口10", "输出口11", "输出口12", "输出口13", "输出口14", "输出口15", "输出口16", _
                "PLC功能21", "PLC功能22", "PLC功能23", "PLC功能24", "PLC功能25", "PLC功能26", "PLC功能27", "PLC功能28", "PLC功能29", "PLC功能30", _
                "PLC功能31", "PLC功能32", "PLC功能33", "PLC功能34", "PLC功能35", "PLC功能36", "PLC功能37", "PLC功能38", "PLC功能39", "PLC功能40", _
                "PLC功能41", "PLC功能42", "PLC功能43", "PLC功能44", "PLC功能45", "PLC功能46", "PLC功能47", "PLC功能48", "PLC功能49", "PLC功能50"}

    ''' <summary>
    ''' Runs parallel to String_C: entry i lands at the same word offset i*15, but in
    ''' InitValue_Config_20000. Both packing loops take their bounds from String_C.Length, so this
    ''' array must have at least as many entries as String_C. The extra entries would never be
    ''' written. The longest label here, "PLC function 50", is 15 one-byte characters, well under
    ''' the 29-byte limit initString allows per slot.
    ''' </summary>
    Public String_E() As String = {"input 1", "input 2", "input 3", "input 4", "input 5", "input 6", "input 7", "input 8", "input 9", "input 10", _
                "input 11", "input 12", "input 13", "input 14", "input 15", "input 16", "input 17", "input 18", "input 19", "input 20", _
                "PLC function 1", "PLC function 2", "PLC function 3", "PLC function 4", "PLC function 5", "PLC function 6", "PLC function 7", "PLC function 8", "PLC function 9", "PLC function 10", _
                "PLC function 11", "PLC function 12", "PLC function 13", "PLC function 14", "PLC function 15", "PLC function 16", "PLC function 17", "PLC function 18", "PLC function 19", "PLC function 20", _
                "output 1", "output 2", "output 3", "output 4", "output 5", "output 6", "output 7", "output 8", "output 9", "output 10", _
                "output 11", "output 12", "output 13", "output 14", "output 15", "output 16", "output 17", "output 18", "output 19", "output 20", _
                " ", " ", " ", " ", " ", "AI 1", "AI 2", "HC 1", "HC 2", "HC 3", _
                "HC 4", "HEL 1", "HEL 2", "HEL 3", "input 1", "input 2", "input 3", "input 4", "input 5", "input 6", _
                "input 7", "input 8", "input 9", "input 10", "input 11", "input 12", "input 13", "input 14", "input 15", "input 16", _
                "output 1", "output 2", "output 3", "output 4", "output 5", "output 6", "output 7", "output 8", "output 9", "output 10", _
                "output 11", "output 12", "output 13", "output 14", "output 15", "output 16", "input 1", "input 2", "input 3", "input 4", _
                "input 5", "input 6", "input 7", "input 8", "input 9", "input 10", "input 11", "input 12", "input 13", "input 14", _
                "input 15", "input 16", "input 1", "input 2", "input 3", "input 4", "input 5", "input 6", "input 7", "input 8", _
                "input 9", "input 10", "input 11", "input 12", "input 13", "input 14", "input 15", "input 16", "output 1", "output 2", _
                "output 3", "output 4", "output 5", "output 6", "output 7", "output 8", "output 9", "output 10", "output 11", "output 12", _
                "output 13", "output 14", "output 15", "output 16", "output 1", "output 2", "output 3", "output 4", "output 5", "output 6", _
                "output 7", "output 8", "output 9", "output 10", "output 11", "output 12", "output 13", "output 14", "output 15", "output 16", _
                "PLC function 21", "PLC function 22", "PLC function 23", "PLC function 24", "PLC function 25", "PLC function 26", "PLC function 27", "PLC function 28", "PLC function 29", "PLC function 30", _
                "PLC function 31", "PLC function 32", "PLC function 33", "PLC function 34", "PLC function 35", "PLC function 36", "PLC function 37", "PLC function 38", "PLC function 39", "PLC function 40", _
                "PLC function 41", "PLC function 42", "PLC function 43", "PLC function 44", "PLC function 45", "PLC function 46", "PLC function 47", "PLC function 48", "PLC function 49", "PLC function 50"}

    ''' <summary>
    ''' Each bound is the last valid index, so this array holds 75 words, and the count passed to
    ''' the matching BigConfig at the end of SetInitvalue is always the bound plus one. Resize both
    ''' together. The runtime zeroes new arrays, so any index SetInitvalue never assigns stays 0.
    ''' </summary>
    Public InitValue_Config_1000(74) As UShort
    Public InitValue_Config_1150(130) As UShort
    Public InitValue_Config_1350(221) As UShort
    Public InitValue_Config_1600(16) As UShort
    Public InitValue_Config_1650(89) As UShort
    Public InitValue_Config_1800(119) As UShort
    Public InitValue_Config_1950(79) As UShort
    Public InitValue_Config_2050(27) As UShort
    Public InitValue_Config_2100(10) As UShort
    Public InitValue_Config_2200(109) As UShort
    Public InitValue_Config_2400(146) As UShort
    Public InitValue_Config_2600(3) As UShort
    Public InitValue_Config_2700(42) As UShort
    ''' <summary>
    ''' Holds 495 words (0 to 494), and SetInitvalue fills it so that each word holds its own index.
    ''' </summary>
    Public InitValue_Config_3000(494) As UShort
    Public InitValue_Config_4000(95) As UShort
    Public InitValue_Config_4100(95) As UShort
    Public InitValue_Config_4200(63) As UShort
    Public InitValue_Config_4300(63) As UShort
    Public InitValue_Config_4400(63) As UShort
    Public InitValue_Config_4500(63) As UShort
    Public InitValue_Config_4600(129) As UShort
    Public InitValue_Config_4680(49) As UShort
    Public InitValue_Config_4800(99) As UShort
    Public InitValue_Config_5000(255) As UShort
    Public InitValue_Config_5500(255) As UShort
    ''' <summary>
    ''' SetInitvalue makes no assignment to InitValue_Config_6000 or InitValue_Config_6100, so both
    ''' blocks reach their BigConfig objects as all zeros.
    ''' </summary>
    Public InitValue_Config_6000(52) As UShort
    Public InitValue_Config_6100(82) As UShort
    Public InitValue_Config_9500(73) As UShort
    ''' <summary>
    ''' Both text blocks hold 3000 words, exactly 200 labels of 15 words each.
    ''' </summary>
    Public InitValue_Config_10000(2999) As UShort
    Public InitValue_Config_20000(2999) As UShort
    Public InitValue_Config_9300(95) As UShort
    Public InitValue_Config_9400(63) As UShort
    Public InitValue_Config_2900(79) As UShort

    ''' <summary>
    ''' Fills every block in a fixed order in which some later writes deliberately overwrite earlier
    ''' ones. It then builds the BigConfig objects and finally reads group values back through them
    ''' into selectindex, so that last step cannot move above the constructors. Every value written
    ''' is a constant or a loop index, so a second call reproduces the same array contents. It still
    ''' replaces each BigConfig_* object with a new one.
    ''' </summary>
    Sub SetInitvalue()

        ' Each "+ 0" leaves the constant unchanged, and the result is narrowed to UShort. This
        ' block starts with six single words (0 to 5) and then runs in five-word groups at 6, 11,
        ' 16 and onward up to 66. The group at 71 has only four words because the array ends at
        ' 74.
        InitValue_Config_1000(0) = 400 + 0
        InitValue_Config_1000(1) = 500 + 0
        InitValue_Config_1000(2) = 0 + 0
        InitValue_Config_1000(3) = 100 + 0
        InitValue_Config_1000(4) = 100 + 0
        InitValue_Config_1000(5) = 1 + 0

        ' In this group and those at 11, 16, 36, 41 and 46, the second word is 10 below the first
        ' and the fourth word is 1 or 2. In the groups at 21, 26, 31, 51, 56 and 61, the second
        ' word is 10 above the first and the fourth word is 1025 or 1026.
        InitValue_Config_1000(6) = 1100 + 0
        InitValue_Config_1000(7) = 1090 + 0
        InitValue_Config_1000(8) = 50 + 0
        InitValue_Config_1000(9) = 1 + 0
        InitValue_Config_1000(10) = 1 + 0

        InitValue_Config_1000(11) = 1200 + 0
        InitValue_Config_1000(12) = 1190 + 0
        InitValue_Config_1000(13) = 30 + 0
        InitValue_Config_1000(14) = 2 + 0
        InitValue_Config_1000(15) = 0 + 0

        InitValue_Config_1000(16) = 1300 + 0
        InitValue_Config_1000(17) = 1290 + 0
        InitValue_Config_1000(18) = 10 + 0
        InitValue_Config_1000(19) = 2 + 0
        InitValue_Config_1000(20) = 1 + 0

        InitValue_Config_1000(21) = 950 + 0
        InitValue_Config_1000(22) = 960 + 0
        InitValue_Config_1000(23) = 50 + 0
        InitValue_Config_1000(24) = 1025 + 0

        ' Index 25 is the fifth word of the group that starts at 21, despite the blank line above
        ' it. The next group starts at 26.
        InitValue_Config_1000(25) = 1 + 0
        InitValue_Config_1000(26) = 800 + 0
        InitValue_Config_1000(27) = 810 + 0
        InitValue_Config_1000(28) = 30 + 0
        InitValue_Config_1000(29) = 1026 + 0
        InitValue_Config_1000(30) = 0 + 0

        InitValue_Config_1000(31) = 700 + 0
        InitValue_Config_1000(32) = 710 + 0
        InitValue_Config_1000(33) = 20 + 0
        InitValue_Config_1000(34) = 1026 + 0
        InitValue_Config_1000(35) = 1 + 0

        InitValue_Config_1000(36) = 1050 + 0
        InitValue_Config_1000(37) = 1040 + 0
        InitValue_Config_1000(38) = 50 + 0
        InitValue_Config_1000(39) = 1 + 0
        InitValue_Config_1000(40) = 1 + 0

        InitValue_Config_1000(41) = 1100 + 0
        InitValue_Config_1000(42) = 1090 + 0
        InitValue_Config_1000(43) = 80 + 0
        InitValue_Config_1000(44) = 2 + 0
        InitValue_Config_1000(45) = 0 + 0

        InitValue_Config_1000(46) = 1200 + 0
        InitValue_Config_1000(47) = 1190 + 0
        InitValue_Config_1000(48) = 60 + 0
        InitValue_Config_1000(49) = 2 + 0
        InitValue_Config_1000(50) = 1 + 0

        InitValue_Config_1000(51) = 960 + 0
        InitValue_Config_1000(52) = 970 + 0
        InitValue_Config_1000(53) = 50 + 0
        InitValue_Config_1000(54) = 1025 + 0
        InitValue_Config_1000(55) = 1 + 0

        InitValue_Config_1000(56) = 930 + 0
        InitValue_Config_1000(57) = 940 + 0
        InitValue_Config_1000(58) = 100 + 0
        InitValue_Config_1000(59) = 1026 + 0
        InitValue_Config_1000(60) = 0 + 0

        InitValue_Config_1000(61) = 920 + 0
        InitValue_Config_1000(62) = 930 + 0
        InitValue_Config_1000(63) = 80 + 0
        InitValue_Config_1000(64) = 1026 + 0
        InitValue_Config_1000(65) = 0 + 0

        ' The last two groups hold smaller first and second values and share 1537 as their fourth
        ' word. The final group ends after four words, at index 74.
        InitValue_Config_1000(66) = 20 + 0
        InitValue_Config_1000(67) = 15 + 0
        InitValue_Config_1000(68) = 1 + 0
        InitValue_Config_1000(69) = 1537 + 0
        InitValue_Config_1000(70) = 0 + 0

        InitValue_Config_1000(71) = 60 + 0
        InitValue_Config_1000(72) = 50 + 0
        InitValue_Config_1000(73) = 1 + 0
        InitValue_Config_1000(74) = 1537 + 0

        ' Word 0 stands alone, words 1 to 5 and 6 to 12 form two irregular runs, and five-word
        ' groups then run from 13 through 102.
        InitValue_Config_1150(0) = 1 + 0

        InitValue_Config_1150(1) = 400 + 0
        InitValue_Config_1150(2) = 950 + 0
        InitValue_Config_1150(3) = 1050 + 0
        InitValue_Config_1150(4) = 800 + 0
        InitValue_Config_1150(5) = 500 + 0

        InitValue_Config_1150(6) = 940 + 0
        InitValue_Config_1150(7) = 1010 + 0
        InitValue_Config_1150(8) = 850 + 0
        InitValue_Config_1150(9) = 0 + 0
        InitValue_Config_1150(10) = 100 + 0
        InitValue_Config_1150(11) = 100 + 0
        InitValue_Config_1150(12) = 1 + 0

        InitValue_Config_1150(13) = 1050 + 0
        InitValue_Config_1150(14) = 1040 + 0
        InitValue_Config_1150(15) = 50 + 0
        InitValue_Config_1150(16) = 1 + 0
        InitValue_Config_1150(17) = 1 + 0

        InitValue_Config_1150(18) = 1150 + 0
        InitValue_Config_1150(19) = 1140 + 0
        InitValue_Config_1150(20) = 30 + 0
        InitValue_Config_1150(21) = 2 + 0
        InitValue_Config_1150(22) = 0 + 0

        InitValue_Config_1150(23) = 1200 + 0
        InitValue_Config_1150(24) = 1190 + 0
        InitValue_Config_1150(25) = 10 + 0
        InitValue_Config_1150(26) = 2 + 0
        InitValue_Config_1150(27) = 1 + 0

        ' As in InitValue_Config_1000, groups whose second word is 10 above the first carry 769 or
        ' 770 as their fourth word (at 28, 33, 38, 58, 63 and 68). Groups with a lower second word
        ' carry 1 or 2.
        InitValue_Config_1150(28) = 950 + 0
        InitValue_Config_1150(29) = 960 + 0
        InitValue_Config_1150(30) = 50 + 0
        InitValue_Config_1150(31) = 769 + 0
        InitValue_Config_1150(32) = 1 + 0

        InitValue_Config_1150(33) = 800 + 0
        InitValue_Config_1150(34) = 810 + 0
        InitValue_Config_1150(35) = 30 + 0
        InitValue_Config_1150(36) = 770 + 0
        InitValue_Config_1150(37) = 0 + 0

        InitValue_Config_1150(38) = 700 + 0
        InitValue_Config_1150(39) = 710 + 0
        InitValue_Config_1150(40) = 10 + 0
        InitValue_Config_1150(41) = 770 + 0
        InitValue_Config_1150(42) = 1 + 0

        InitValue_Config_1150(43) = 1050 + 0
        InitValue_Config_1150(44) = 1040 + 0
        InitValue_Config_1150(45) = 50 + 0
        InitValue_Config_1150(46) = 1 + 0
        InitValue_Config_1150(47) = 1 + 0

        InitValue_Config_1150(48) = 1070 + 0
        InitValue_Config_1150(49) = 1060 + 0
        InitValue_Config_1150(50) = 30 + 0
        InitValue_Config_1150(51) = 2 + 0
        InitValue_Config_1150(52) = 0 + 0

        InitValue_Config_1150(53) = 1100 + 0
        InitValue_Config_1150(54) = 1090 + 0
        InitValue_Config_1150(55) = 10 + 0
        InitValue_Config_1150(56) = 2 + 0
        InitValue_Config_1150(57) = 1 + 0

        InitValue_Config_1150(58) = 950 + 0
        InitValue_Config_1150(59) = 960 + 0
        InitValue_Config_1150(60) = 50 + 0
        InitValue_Config_1150(61) = 769 + 0
        InitValue_Config_1150(62) = 1 + 0

        InitValue_Config_1150(63) = 930 + 0
        InitValue_Config_1150(64) = 940 + 0
        InitValue_Config_1150(65) = 30 + 0
        InitValue_Config_1150(66) = 770 + 0
        InitValue_Config_1150(67) = 0 + 0

        InitValue_Config_1150(68) = 900 + 0
        InitValue_Config_1150(69) = 910 + 0
        InitValue_Config_1150(70) = 10 + 0
        InitValue_Config_1150(71) = 770 + 0
        InitValue_Config_1150(72) = 0 + 0

        ' From 73 to 102 the groups use small first and second values (20/19 or 100/50) and
        ' alternate 1537 and 769 in their fourth word.
        InitValue_Config_1150(73) = 20 + 0
        InitValue_Config_1150(74) = 19 + 0
        InitValue_Config_1150(75) = 1 + 0
        InitValue_Config_1150(76) = 1537 + 0
        InitValue_Config_1150(77) = 0 + 0

        InitValue_Config_1150(78) = 20 + 0
        InitValue_Config_1150(79) = 19 + 0
        InitValue_Config_1150(80) = 1 + 0
        InitValue_Config_1150(81) = 1537 + 0
        InitValue_Config_1150(82) = 1 + 0

        InitValue_Config_1150(83) = 100 + 0
        InitValue_Config_1150(84) = 50 + 0
        InitValue_Config_1150(85) = 50 + 0
        InitValue_Config_1150(86) = 769 + 0
        InitValue_Config_1150(87) = 0 + 0

        InitValue_Config_1150(88) = 100 + 0
        InitValue_Config_1150(89) = 50 + 0
        InitValue_Config_1150(90) = 50 + 0
        InitValue_Config_1150(91) = 769 + 0
        InitValue_Config_1150(92) = 0 + 0

        InitValue_Config_1150(93) = 100 + 0
        InitValue_Config_1150(94) = 50 + 0
        InitValue_Config_1150(95) = 50 + 0
        InitValue_Config_1150(96) = 1537 + 0
        InitValue_Config_1150(97) = 0 + 0

        InitValue_Config_1150(98) = 100 + 0
        InitValue_Config_1150(99) = 50 + 0
        InitValue_Config_1150(100) = 50 + 0
        InitValue_Config_1150(101) = 1537 + 0
        InitValue_Config_1150(102) = 1 + 0

        ' The five-word stride ends here: 103 to 105 and 106 to 108 are three-word runs, and 109
        ' to 110 are two single zeros. An index later in this block has to be found by counting,
        ' not by stride.
        InitValue_Config_1150(103) = 50 + 0
        InitValue_Config_1150(104) = 1537 + 0
        InitValue_Config_1150(105) = 1 + 0

        InitValue_Config_1150(106) = 50 + 0
        InitValue_Config_1150(107) = 1537 + 0
        InitValue_Config_1150(108) = 0 + 0

        InitValue_Config_1150(109) = 0 + 0
        InitValue_Config_1150(110) = 0 + 0

        InitValue_Config_1150(111) = 60 + 0
        InitValue_Config_1150(112) = 50 + 0
        InitValue_Config_1150(113) = 1 + 0
        InitValue_Config_1150(114) = 1537 + 0
        InitValue_Config_1150(115) = 0 + 0

        InitValue_Config_1150(116) = 60 + 0
        InitValue_Config_1150(117) = 50 + 0
        InitValue_Config_1150(118) = 1 + 0
        InitValue_Config_1150(119) = 1537 + 0
        InitValue_Config_1150(120) = 0 + 0

        ' Index 121 is a lone zero, so this last six-word run and the four words from 127 to 130
        ' finish the block at its upper bound, 130.
        InitValue_Config_1150(121) = 0 + 0
        InitValue_Config_1150(122) = 100 + 0
        InitValue_Config_1150(123) = 50 + 0
        InitValue_Config_1150(124) = 50 + 0
        InitValue_Config_1150(125) = 1537 + 0
        InitValue_Config_1150(126) = 0 + 0

        InitValue_Config_1150(127) = 100 + 0
        InitValue_Config_1150(128) = 50 + 0
        InitValue_Config_1150(129) = 50 + 0
        InitValue_Config_1150(130) = 1537 + 0

        ' A six-word head (0 to 5) is followed by five-word groups from 6 through 145, which is 28
        ' groups. Index 146 stands alone.
        InitValue_Config_1350(0) = 500 + 0
        InitValue_Config_1350(1) = 500 + 0
        InitValue_Config_1350(2) = 276 + 0
        InitValue_Config_1350(3) = 210 + 0
        InitValue_Config_1350(4) = 500 + 0
        InitValue_Config_1350(5) = 1 + 0

        InitValue_Config_1350(6) = 1000 + 0
        InitValue_Config_1350(7) = 990 + 0
        InitValue_Config_1350(8) = 200 + 0
        InitValue_Config_1350(9) = 1 + 0
        InitValue_Config_1350(10) = 1 + 0

        InitValue_Config_1350(11) = 1100 + 0
        InitValue_Config_1350(12) = 1090 + 0
        InitValue_Config_1350(13) = 600 + 0
        InitValue_Config_1350(14) = 2 + 0
        InitValue_Config_1350(15) = 1 + 0

        InitValue_Config_1350(16) = 1300 + 0
        InitValue_Config_1350(17) = 1290 + 0
        InitValue_Config_1350(18) = 300 + 0
        InitValue_Config_1350(19) = 2 + 0
        InitValue_Config_1350(20) = 1 + 0

        InitValue_Config_1350(21) = 1500 + 0
        InitValue_Config_1350(22) = 1490 + 0
        InitValue_Config_1350(23) = 100 + 0
        InitValue_Config_1350(24) = 2 + 0
        InitValue_Config_1350(25) = 0 + 0

        InitValue_Config_1350(26) = 1200 + 0
        InitValue_Config_1350(27) = 1190 + 0
        InitValue_Config_1350(28) = 120 + 0
        InitValue_Config_1350(29) = 2 + 0
        InitValue_Config_1350(30) = 0 + 0

        InitValue_Config_1350(31) = 1400 + 0
        InitValue_Config_1350(32) = 1390 + 0
        InitValue_Config_1350(33) = 360 + 0
        InitValue_Config_1350(34) = 2 + 0
        InitValue_Config_1350(35) = 1 + 0

        InitValue_Config_1350(36) = 1200 + 0
        InitValue_Config_1350(37) = 1190 + 0
        InitValue_Config_1350(38) = 100 + 0
        InitValue_Config_1350(39) = 1 + 0
        InitValue_Config_1350(40) = 1 + 0

        InitValue_Config_1350(41) = 1300 + 0
        InitValue_Config_1350(42) = 1290 + 0
        InitValue_Config_1350(43) = 50 + 0
        InitValue_Config_1350(44) = 2 + 0
        InitValue_Config_1350(45) = 1 + 0

        InitValue_Config_1350(46) = 80 + 0
        InitValue_Config_1350(47) = 70 + 0
        InitValue_Config_1350(48) = 50 + 0
        InitValue_Config_1350(49) = 1 + 0
        InitValue_Config_1350(50) = 1 + 0

        InitValue_Config_1350(51) = 150 + 0
        InitValue_Config_1350(52) = 140 + 0
        InitValue_Config_1350(53) = 20 + 0
        InitValue_Config_1350(54) = 2 + 0
        InitValue_Config_1350(55) = 1 + 0

        InitValue_Config_1350(56) = 200 + 0
        InitValue_Config_1350(57) = 190 + 0
        InitValue_Config_1350(58) = 50 + 0
        InitValue_Config_1350(59) = 769 + 0
        InitValue_Config_1350(60) = 0 + 0

        InitValue_Config_1350(61) = 200 + 0
        InitValue_Config_1350(62) = 190 + 0
        InitValue_Config_1350(63) = 50 + 0
        InitValue_Config_1350(64) = 769 + 0
        InitValue_Config_1350(65) = 1 + 0

        InitValue_Config_1350(66) = 200 + 0
        InitValue_Config_1350(67) = 190 + 0
        InitValue_Config_1350(68) = 100 + 0
        InitValue_Config_1350(69) = 1 + 0
        InitValue_Config_1350(70) = 0 + 0

        InitValue_Config_1350(71) = 200 + 0
        InitValue_Config_1350(72) = 190 + 0
        InitValue_Config_1350(73) = 100 + 0
        InitValue_Config_1350(74) = 2 + 0
        InitValue_Config_1350(75) = 0 + 0

        InitValue_Config_1350(76) = 200 + 0
        InitValue_Config_1350(77) = 190 + 0
        InitValue_Config_1350(78) = 100 + 0
        InitValue_Config_1350(79) = 1 + 0
        InitValue_Config_1350(80) = 0 + 0

        InitValue_Config_1350(81) = 200 + 0
        InitValue_Config_1350(82) = 190 + 0
        InitValue_Config_1350(83) = 100 + 0
        InitValue_Config_1350(84) = 1 + 0
        InitValue_Config_1350(85) = 1 + 0

        ' These two groups carry 4097 as their fourth word and differ only in their fifth word, 0
        ' then 1.
        InitValue_Config_1350(86) = 70 + 0
        InitValue_Config_1350(87) = 75 + 0
        InitValue_Config_1350(88) = 50 + 0
        InitValue_Config_1350(89) = 4097 + 0
        InitValue_Config_1350(90) = 0 + 0

        InitValue_Config_1350(91) = 70 + 0
        InitValue_Config_1350(92) = 75 + 0
        InitValue_Config_1350(93) = 50 + 0
        InitValue_Config_1350(94) = 4097 + 0
        InitValue_Config_1350(95) = 1 + 0

        InitValue_Config_1350(96) = 1000 + 0
        InitValue_Config_1350(97) = 990 + 0
        InitValue_Config_1350(98) = 50 + 0
        InitValue_Config_1350(99) = 1 + 0
        InitValue_Config_1350(100) = 1 + 0

        InitValue_Config_1350(101) = 1000 + 0
        InitValue_Config_1350(102) = 990 + 0
        InitValue_Config_1350(103) = 80 + 0
        InitValue_Config_1350(104) = 1 + 0
        InitValue_Config_1350(105) = 1 + 0

        InitValue_Config_1350(106) = 1000 + 0
        InitValue_Config_1350(107) = 990 + 0
        InitValue_Config_1350(108) = 100 + 0
        InitValue_Config_1350(109) = 1 + 0
        InitValue_Config_1350(110) = 0 + 0

        InitValue_Config_1350(111) = 1000 + 0
        InitValue_Config_1350(112) = 990 + 0
        InitValue_Config_1350(113) = 50 + 0
        InitValue_Config_1350(114) = 1 + 0
        InitValue_Config_1350(115) = 0 + 0

        InitValue_Config_1350(116) = 1000 + 0
        InitValue_Config_1350(117) = 990 + 0
        InitValue_Config_1350(118) = 80 + 0
        InitValue_Config_1350(119) = 1 + 0
        InitValue_Config_1350(120) = 0 + 0

        InitValue_Config_1350(121) = 1000 + 0
        InitValue_Config_1350(122) = 990 + 0
        InitValue_Config_1350(123) = 100 + 0
        InitValue_Config_1350(124) = 1 + 0
        InitValue_Config_1350(125) = 1 + 0

        InitValue_Config_1350(126) = 200 + 0
        InitValue_Config_1350(127) = 180 + 0
        InitValue_Config_1350(128) = 600 + 0
        InitValue_Config_1350(129) = 769 + 0
        InitValue_Config_1350(130) = 0 + 0

        InitValue_Config_1350(131) = 200 + 0
        InitValue_Config_1350(132) = 180 + 0
        InitValue_Config_1350(133) = 600 + 0
        InitValue_Config_1350(134) = 769 + 0
        InitValue_Config_1350(135) = 1 + 0

        InitValue_Config_1350(136) = 200 + 0
        InitValue_Config_1350(137) = 180 + 0
        InitValue_Config_1350(138) = 600 + 0
        InitValue_Config_1350(139) = 769 + 0
        InitValue_Config_1350(140) = 0 + 0

        InitValue_Config_1350(141) = 200 + 0
        InitValue_Config_1350(142) = 180 + 0
        InitValue_Config_1350(143) = 600 + 0
        InitValue_Config_1350(144) = 769 + 0
        InitValue_Config_1350(145) = 0 + 0

        InitValue_Config_1350(146) = 0 + 0

        ' The groups at 147, 158 and 169 are three identical eleven-word runs: 90, 60, 5, 5, 5,
        ' 120, 0, 128, 128, 0, 0. The run starting at 180 repeats only the first nine of those
        ' words before different values follow at 189.
        InitValue_Config_1350(147) = 90 + 0
        InitValue_Config_1350(148) = 60 + 0
        InitValue_Config_1350(149) = 5 + 0
        InitValue_Config_1350(150) = 5 + 0
        InitValue_Config_1350(151) = 5 + 0
        InitValue_Config_1350(152) = 120 + 0
        InitValue_Config_1350(153) = 0 + 0
        InitValue_Config_1350(154) = 128 + 0
        InitValue_Config_1350(155) = 128 + 0
        InitValue_Config_1350(156) = 0 + 0
        InitValue_Config_1350(157) = 0 + 0

        InitValue_Config_1350(158) = 90 + 0
        InitValue_Config_1350(159) = 60 + 0
        InitValue_Config_1350(160) = 5 + 0
        InitValue_Config_1350(161) = 5 + 0
        InitValue_Config_1350(162) = 5 + 0
        InitValue_Config_1350(163) = 120 + 0
        InitValue_Config_1350(164) = 0 + 0
        InitValue_Config_1350(165) = 128 + 0
        InitValue_Config_1350(166) = 128 + 0
        InitValue_Config_1350(167) = 0 + 0
        InitValue_Config_1350(168) = 0 + 0

        InitValue_Config_1350(169) = 90 + 0
        InitValue_Config_1350(170) = 60 + 0
        InitValue_Config_1350(171) = 5 + 0
        InitValue_Config_1350(172) = 5 + 0
        InitValue_Config_1350(173) = 5 + 0
        InitValue_Config_1350(174) = 120 + 0
        InitValue_Config_1350(175) = 0 + 0
        InitValue_Config_1350(176) = 128 + 0
        InitValue_Config_1350(177) = 128 + 0
        InitValue_Config_1350(178) = 0 + 0
        InitValue_Config_1350(179) = 0 + 0

        InitValue_Config_1350(180) = 90 + 0
        InitValue_Config_1350(181) = 60 + 0
        InitValue_Config_1350(182) = 5 + 0
        InitValue_Config_1350(183) = 5 + 0
        InitValue_Config_1350(184) = 5 + 0
        InitValue_Config_1350(185) = 120 + 0
        InitValue_Config_1350(186) = 0 + 0
        InitValue_Config_1350(187) = 128 + 0

        InitValue_Config_1350(188) = 128 + 0
        InitValue_Config_1350(189) = 30 + 0
        InitValue_Config_1350(190) = 100 + 0
        InitValue_Config_1350(191) = 0 + 0
        InitValue_Config_1350(192) = 1 + 0
        InitValue_Config_1350(193) = 100 + 0
        InitValue_Config_1350(194) = 180 + 0
        InitValue_Config_1350(195) = 70 + 0
        InitValue_Config_1350(196) = 30 + 0
        InitValue_Config_1350(197) = 100 + 0
        InitValue_Config_1350(198) = 0 + 0

        ' From 202 onward the block returns to five-word groups, each ending in 769 and 0, up to
        ' the upper bound 221.
        InitValue_Config_1350(199) = 50 + 0
        InitValue_Config_1350(200) = 50 + 0
        InitValue_Config_1350(201) = 0 + 0
        InitValue_Config_1350(202) = 100 + 0
        InitValue_Config_1350(203) = 50 + 0
        InitValue_Config_1350(204) = 50 + 0
        InitValue_Config_1350(205) = 769 + 0
        InitValue_Config_1350(206) = 0 + 0

        InitValue_Config_1350(207) = 100 + 0
        InitValue_Config_1350(208) = 50 + 0
        InitValue_Config_1350(209) = 50 + 0
        InitValue_Config_1350(210) = 769 + 0
        InitValue_Config_1350(211) = 0 + 0

        InitValue_Config_1350(212) = 100 + 0
        InitValue_Config_1350(213) = 50 + 0
        InitValue_Config_1350(214) = 50 + 0
        InitValue_Config_1350(215) = 769 + 0
        InitValue_Config_1350(216) = 0 + 0

        InitValue_Config_1350(217) = 100 + 0
        InitValue_Config_1350(218) = 50 + 0
        InitValue_Config_1350(219) = 50 + 0
        InitValue_Config_1350(220) = 769 + 0
        InitValue_Config_1350(221) = 0 + 0

        ' Seventeen independent words with no repeating group layout, covering indices 0 to 16.
        InitValue_Config_1600(0) = 5 + 0
        InitValue_Config_1600(1) = 30 + 0
        InitValue_Config_1600(2) = 8 + 0
        InitValue_Config_1600(3) = 5 + 0
        InitValue_Config_1600(4) = 120 + 0
        InitValue_Config_1600(5) = 20 + 0
        InitValue_Config_1600(6) = 5 + 0
        InitValue_Config_1600(7) = 20 + 0
        InitValue_Config_1600(8) = 1 + 0
        InitValue_Config_1600(9) = 1 + 0
        InitValue_Config_1600(10) = 1 + 0
        InitValue_Config_1600(11) = 1 + 0
        InitValue_Config_1600(12) = 0 + 0
        InitValue_Config_1600(13) = 15 + 0
        InitValue_Config_1600(14) = 20 + 0
        InitValue_Config_1600(15) = 2 + 0
        InitValue_Config_1600(16) = 2 + 0

        ' Words 43 to 85 repeat words 0 to 42 value for value, so the block is two 43-word copies
        ' followed by the four words 86 to 89. A default changed in one copy will differ from the
        ' other unless both are edited.
        InitValue_Config_1650(0) = 0 + 0
        InitValue_Config_1650(1) = 0 + 0
        InitValue_Config_1650(2) = 0 + 0
        InitValue_Config_1650(3) = 6000 + 0
        InitValue_Config_1650(4) = 100 + 0
        InitValue_Config_1650(5) = 1 + 0

        InitValue_Config_1650(6) = 0 + 0
        InitValue_Config_1650(7) = 0 + 0
        InitValue_Config_1650(8) = 100 + 0
        InitValue_Config_1650(9) = 90 + 0
        InitValue_Config_1650(10) = 50 + 0
        InitValue_Config_1650(11) = 1 + 0
        InitValue_Config_1650(12) = 0 + 0

        InitValue_Config_1650(13) = 90 + 0
        InitValue_Config_1650(14) = 80 + 0
        InitValue_Config_1650(15) = 50 + 0
        InitValue_Config_1650(16) = 1 + 0
        InitValue_Config_1650(17) = 0 + 0

        InitValue_Config_1650(18) = 10 + 0
        InitValue_Config_1650(19) = 20 + 0
        InitValue_Config_1650(20) = 50 + 0
        InitValue_Config_1650(21) = 1 + 0
        InitValue_Config_1650(22) = 0 + 0

        InitValue_Config_1650(23) = 20 + 0
        InitValue_Config_1650(24) = 30 + 0
        InitValue_Config_1650(25) = 50 + 0
        InitValue_Config_1650(26) = 1 + 0
        InitValue_Config_1650(27) = 0 + 0

        ' The four short values here and the eleven-value run that follows are copied at offsets
        ' 71 and 75 in the second half.
        InitValue_Config_1650(28) = 21 + 0
        InitValue_Config_1650(29) = 28 + 0
        InitValue_Config_1650(30) = 39 + 0
        InitValue_Config_1650(31) = 56 + 0

        InitValue_Config_1650(32) = 116 + 0
        InitValue_Config_1650(33) = 258 + 0
        InitValue_Config_1650(34) = 300 + 0
        InitValue_Config_1650(35) = 140 + 0
        InitValue_Config_1650(36) = 110 + 0
        InitValue_Config_1650(37) = 100 + 0
        InitValue_Config_1650(38) = 90 + 0
        InitValue_Config_1650(39) = 80 + 0
        InitValue_Config_1650(40) = 60 + 0
        InitValue_Config_1650(41) = 40 + 0
        InitValue_Config_1650(42) = 20 + 0
        InitValue_Config_1650(43) = 0 + 0
        InitValue_Config_1650(44) = 0 + 0

        InitValue_Config_1650(45) = 0 + 0
        InitValue_Config_1650(46) = 6000 + 0
        InitValue_Config_1650(47) = 100 + 0
        InitValue_Config_1650(48) = 1 + 0
        InitValue_Config_1650(49) = 0 + 0

        InitValue_Config_1650(50) = 0 + 0
        InitValue_Config_1650(51) = 100 + 0
        InitValue_Config_1650(52) = 90 + 0
        InitValue_Config_1650(53) = 50 + 0
        InitValue_Config_1650(54) = 1 + 0
        InitValue_Config_1650(55) = 0 + 0

        InitValue_Config_1650(56) = 90 + 0
        InitValue_Config_1650(57) = 80 + 0
        InitValue_Config_1650(58) = 50 + 0
        InitValue_Config_1650(59) = 1 + 0
        InitValue_Config_1650(60) = 0 + 0

        InitValue_Config_1650(61) = 10 + 0
        InitValue_Config_1650(62) = 20 + 0
        InitValue_Config_1650(63) = 50 + 0
        InitValue_Config_1650(64) = 1 + 0
        InitValue_Config_1650(65) = 0 + 0

        InitValue_Config_1650(66) = 20 + 0
        InitValue_Config_1650(67) = 30 + 0
        InitValue_Config_1650(68) = 50 + 0
        InitValue_Config_1650(69) = 1 + 0
        InitValue_Config_1650(70) = 0 + 0

        InitValue_Config_1650(71) = 21 + 0
        InitValue_Config_1650(72) = 28 + 0
        InitValue_Config_1650(73) = 39 + 0
        InitValue_Config_1650(74) = 56 + 0

        InitValue_Config_1650(75) = 116 + 0
        InitValue_Config_1650(76) = 258 + 0
        InitValue_Config_1650(77) = 300 + 0
        InitValue_Config_1650(78) = 140 + 0
        InitValue_Config_1650(79) = 110 + 0
        InitValue_Config_1650(80) = 100 + 0
        InitValue_Config_1650(81) = 90 + 0
        InitValue_Config_1650(82) = 80 + 0
        InitValue_Config_1650(83) = 60 + 0
        InitValue_Config_1650(84) = 40 + 0
        InitValue_Config_1650(85) = 20 + 0

        ' These four words lie outside the duplicated halves and alternate 100 and 500.
        InitValue_Config_1650(86) = 100 + 0
        InitValue_Config_1650(87) = 500 + 0
        InitValue_Config_1650(88) = 100 + 0
        InitValue_Config_1650(89) = 500 + 0

        ' Writes 20 six-word groups, 120 words, which covers the whole array, with 20 at offset 4
        ' of each group and 0 elsewhere. This loop must run before the individual writes below, or
        ' it would reset their values to 0.
        For i = 0 To 19
            InitValue_Config_1800(0 + 6 * i) = 0 + 0
            InitValue_Config_1800(1 + 6 * i) = 0 + 0
            InitValue_Config_1800(2 + 6 * i) = 0 + 0
            InitValue_Config_1800(3 + 6 * i) = 0 + 0
            InitValue_Config_1800(4 + 6 * i) = 20 + 0
            InitValue_Config_1800(5 + 6 * i) = 0 + 0
        Next i

        ' These writes replace offset 0 of the first six groups (indices 0, 6, 12, 18, 24 and 30).
        ' Offset 0 of every group is the word later read into selectindex(0) to selectindex(19).
        InitValue_Config_1800(0) = 2 + 0
        InitValue_Config_1800(6) = 25 + 0
        InitValue_Config_1800(12) = 28 + 0
        InitValue_Config_1800(18) = 29 + 0
        InitValue_Config_1800(24) = 8 + 0
        InitValue_Config_1800(30) = 9 + 0

        ' Writes only offsets 0 and 1 of each four-word group (20 groups, 80 words). Offsets 2 and
        ' 3 keep their existing value, which is 0 after declaration.
        For i = 0 To 19
            InitValue_Config_1950(0 + 4 * i) = 0 + 0
            InitValue_Config_1950(1 + 4 * i) = 500 + 0
        Next i

        ' This overrides offset 1 of groups 0 to 6 (indices 1, 5, 9 and on to 25) after the loop
        ' has set it to 500. Groups 7 to 19 keep 500.
        InitValue_Config_1950(1) = 507 + 0
        InitValue_Config_1950(5) = 508 + 0
        InitValue_Config_1950(9) = 501 + 0
        InitValue_Config_1950(13) = 502 + 0
        InitValue_Config_1950(17) = 562 + 0
        InitValue_Config_1950(21) = 505 + 0
        InitValue_Config_1950(25) = 506 + 0

        ' The block is four seven-word groups starting at 0, 7, 14 and 21. Each group is x, 0, 0,
        ' 40, 200, 0, 500, and only the first word differs: 1, 2, 0, 0.
        InitValue_Config_2050(0) = 1 + 0
        InitValue_Config_2050(1) = 0 + 0
        InitValue_Config_2050(2) = 0 + 0
        InitValue_Config_2050(3) = 40 + 0
        InitValue_Config_2050(4) = 200 + 0
        InitValue_Config_2050(5) = 0 + 0
        InitValue_Config_2050(6) = 500 + 0
        InitValue_Config_2050(7) = 2 + 0
        InitValue_Config_2050(8) = 0 + 0
        InitValue_Config_2050(9) = 0 + 0
        InitValue_Config_2050(10) = 40 + 0
        InitValue_Config_2050(11) = 200 + 0
        InitValue_Config_2050(12) = 0 + 0
        InitValue_Config_2050(13) = 500 + 0
        InitValue_Config_2050(14) = 0 + 0
        InitValue_Config_2050(15) = 0 + 0
        InitValue_Config_2050(16) = 0 + 0
        InitValue_Config_2050(17) = 40 + 0
        InitValue_Config_2050(18) = 200 + 0
        InitValue_Config_2050(19) = 0 + 0
        InitValue_Config_2050(20) = 500 + 0
        InitValue_Config_2050(21) = 0 + 0
        InitValue_Config_2050(22) = 0 + 0
        InitValue_Config_2050(23) = 0 + 0
        InitValue_Config_2050(24) = 40 + 0
        InitValue_Config_2050(25) = 200 + 0
        InitValue_Config_2050(26) = 0 + 0
        InitValue_Config_2050(27) = 500 + 0

        ' Eleven single words, indices 0 to 10, with no group layout.
        InitValue_Config_2100(0) = 30 + 0
        InitValue_Config_2100(1) = 30 + 0
        InitValue_Config_2100(2) = 0 + 0
        InitValue_Config_2100(3) = 50 + 0
        InitValue_Config_2100(4) = 50 + 0
        InitValue_Config_2100(5) = 1 + 0
        InitValue_Config_2100(6) = 100 + 0
        InitValue_Config_2100(7) = 100 + 0
        InitValue_Config_2100(8) = 5 + 0
        InitValue_Config_2100(9) = 1 + 0
        InitValue_Config_2100(10) = 1 + 0

        ' The trailing labels in this block cover only part of it. Indices 76 to 101 are never
        ' assigned here and stay 0, and index 75 is set near the end of SetInitvalue rather than
        ' in this run.
        InitValue_Config_2200(0) = 0
        InitValue_Config_2200(1) = 1               '   LanguageUse
        InitValue_Config_2200(2) = 0 '   AddSecurity
        InitValue_Config_2200(3) = 318             '   ModuleAddress
        InitValue_Config_2200(4) = 1               '   AddressType
        InitValue_Config_2200(5) = 1               '   ParaPromptAdd
        InitValue_Config_2200(6) = 2               '   Fuel & Temperature Level
        InitValue_Config_2200(7) = 1               '   GenConnectScreen
        InitValue_Config_2200(8) = 2               '   ShowScreenSave
        InitValue_Config_2200(9) = 0    '' DisMountV2
        InitValue_Config_2200(10) = 1    ' Emergency  ON DelayUse
        InitValue_Config_2200(11) = 240    ' Emergency DelayStart
        InitValue_Config_2200(12) = 1    ' HighTemperature ON DelayUse
        InitValue_Config_2200(13) = 1200    ' HighTemperature DelayStart
        InitValue_Config_2200(14) = 1150    ' HighTemperature DelayStop
        InitValue_Config_2200(15) = 600    ' HighTemperature WarningDelay
        InitValue_Config_2200(16) = 1    ' HighTemperature ON DelayUse
        InitValue_Config_2200(17) = 0    ' HighTemperature DelayStart
        InitValue_Config_2200(18) = 1200    ' HighTemperature DelayStop
        InitValue_Config_2200(19) = 1150    ' HighTemperature WarningDelay
        InitValue_Config_2200(20) = 600    ' HighTemperature ShunDownDelay
        InitValue_Config_2200(21) = 1    ' LowTemperature ON DelayUse
        InitValue_Config_2200(22) = 1    ' LowTemperature DelayStart
        InitValue_Config_2200(23) = 850    ' LowTemperature DelayStop
        InitValue_Config_2200(24) = 900    ' LowTemperature WarningDelay
        InitValue_Config_2200(25) = 600
        InitValue_Config_2200(26) = 1    ' LowTemperature ON DelayUse
        InitValue_Config_2200(27) = 0    ' LowTemperature DelayStart
        InitValue_Config_2200(28) = 850    ' LowTemperature DelayStop
        InitValue_Config_2200(29) = 900    ' LowTemperature WarningDelay
        InitValue_Config_2200(30) = 600    ' LowTemperature ShunDownDelay
        InitValue_Config_2200(31) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(32) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(33) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(34) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(35) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(36) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(37) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(38) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(39) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(40) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(41) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(42) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(43) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(44) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(45) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(46) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(47) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(48) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(49) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(50) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(51) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(52) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(53) = 0    ' HighFuel DelayStart
        InitValue_Config_2200(54) = 50    ' HighFuel DelayStop
        InitValue_Config_2200(55) = 1    ' HighFuel ON DelayUse
        InitValue_Config_2200(56) = 1    '       OnlyWarning
        InitValue_Config_2200(57) = 0    '       AudibleAlarmOff

        InitValue_Config_2200(58) = 0

        InitValue_Config_2200(59) = 0    '       DisplaySystem
        InitValue_Config_2200(60) = 1    '      NTCType

        ' These eight words, 61 to 68, follow the same pattern as InitValue_Config_2700(8) to
        ' (15). They differ only in the second word: 36864 here, 48128 there. Values at or above
        ' 32768 are valid only because the element type is UShort, and 65535 is its maximum.
        InitValue_Config_2200(61) = 43200
        InitValue_Config_2200(62) = 36864
        InitValue_Config_2200(63) = 65535
        InitValue_Config_2200(64) = 255
        InitValue_Config_2200(65) = 43200
        InitValue_Config_2200(66) = 256
        InitValue_Config_2200(67) = 43200
        InitValue_Config_2200(68) = 256
        InitValue_Config_2200(69) = 32768
        InitValue_Config_2200(70) = 21217
        InitValue_Config_2200(71) = 25905
        InitValue_Config_2200(72) = 1
        InitValue_Config_2200(73) = 1
        InitValue_Config_2200(74) = 2
        ' The assignments jump from 74 to 102, leaving the gap noted above at zero.
        InitValue_Config_2200(102) = 0

        InitValue_Config_2200(103) = 1
        InitValue_Config_2200(104) = 0              ' Max  ActivePower
        InitValue_Config_2200(105) = 0              ' Max  Reactivepower

        InitValue_Config_2200(106) = 2847
        InitValue_Config_2200(107) = 10
        InitValue_Config_2200(108) = 1
        InitValue_Config_2200(109) = 1

        ' Locate entries by index, because several trailing labels recur at different indices (for
        ' example "Phase Adj Dead Band" at 17, 24 and 31). Indices 89 and 121 receive no
        ' assignment and stay 0.
        InitValue_Config_2400(0) = 100
        InitValue_Config_2400(1) = 50
        InitValue_Config_2400(2) = 20
        InitValue_Config_2400(3) = 10
        InitValue_Config_2400(4) = 10
        InitValue_Config_2400(5) = 0           '    AutoDemander
        InitValue_Config_2400(6) = 600             '    AutoDemanderDelay
        InitValue_Config_2400(7) = 1                  '    DemanderInterval
        InitValue_Config_2400(8) = 10     '        DemanderLowLimit
        InitValue_Config_2400(9) = 1    '        DemanderHighLimit
        InitValue_Config_2400(10) = 0 '          DemanderLock
        InitValue_Config_2400(11) = 1 '          DemanderEmergencyOpen

        InitValue_Config_2400(12) = 0
        InitValue_Config_2400(13) = 200  'sync delay
        InitValue_Config_2400(14) = 20    '     Phase Adj Set Point
        InitValue_Config_2400(15) = 20    '     Voltage Adj Set Point
        InitValue_Config_2400(16) = 0    '     Frequency Adj Set Point
        InitValue_Config_2400(17) = 2000 '       Phase Adj Dead Band
        InitValue_Config_2400(18) = 100  '       Frequency Adj Dead Band
        InitValue_Config_2400(19) = 10    '     Freq Adj Time remain
        InitValue_Config_2400(20) = 10   '       Volt Adj Time remain
        InitValue_Config_2400(21) = 20  '        Phase Adj Gain
        InitValue_Config_2400(22) = 20   '      Voltage Adj Gain
        InitValue_Config_2400(23) = 0  '         Frequency Adj Gain
        InitValue_Config_2400(24) = 2000    '          Phase Adj Dead Band
        InitValue_Config_2400(25) = 100    '           Frequency Adj Dead Band
        InitValue_Config_2400(26) = 10     '           Freq Adj Time remain
        InitValue_Config_2400(27) = 10     '           Volt Adj Time remain
        InitValue_Config_2400(28) = 20   '        Phase Adj Gain
        InitValue_Config_2400(29) = 20   '         Voltage Adj Gain
        InitValue_Config_2400(30) = 20   '        Frequency Adj Gain
        InitValue_Config_2400(31) = 0   '         Phase Adj Dead Band
        InitValue_Config_2400(32) = 2000  '          Frequency Adj Dead Band
        InitValue_Config_2400(33) = 100  '           Freq Adj Time remain
        InitValue_Config_2400(34) = 10    '          Volt Adj Time remain

        ' Words 35 to 47 repeat the values of 12 to 24 in the same order (10, 1, 0, 1, 0, 200, 20,
        ' 20, 0, 2000, 100, 10, 10).
        InitValue_Config_2400(35) = 10    '          enble adjust
        InitValue_Config_2400(36) = 1       '          CheckRelay
        InitValue_Config_2400(37) = 0    '          SyncGenDelay
        InitValue_Config_2400(38) = 1    '              NoLoadDelay
        InitValue_Config_2400(39) = 0    '                     CloseLoadDelay
        InitValue_Config_2400(40) = 200    '                          DerateDelay
        InitValue_Config_2400(41) = 20    '                          DerateStep
        InitValue_Config_2400(42) = 20    '                          LoadStep
        InitValue_Config_2400(43) = 0    '                          LoadLimit
        InitValue_Config_2400(44) = 2000    '                          LoadHigh
        InitValue_Config_2400(45) = 100    '                          LoadLow
        InitValue_Config_2400(46) = 10    '                          DetectTime
        InitValue_Config_2400(47) = 10    '                          StabilityTime

        InitValue_Config_2400(48) = 20
        InitValue_Config_2400(49) = 20                                   '             LoadStep
        InitValue_Config_2400(50) = 0  '                               LoadLimit
        InitValue_Config_2400(51) = 2000 '                             LoadHigh
        InitValue_Config_2400(52) = 100  '                              LoadLow
        InitValue_Config_2400(53) = 10 '                               DetectTime
        InitValue_Config_2400(54) = 10  '                              StabilityTime

        InitValue_Config_2400(55) = 0  '                               DeadBand
        InitValue_Config_2400(56) = 600
        InitValue_Config_2400(57) = 0  '                               BalAdjPerm
        InitValue_Config_2400(58) = 0  '                               LoadSetUse
        InitValue_Config_2400(59) = 1  '                               LoadCTRate
        InitValue_Config_2400(60) = 16   '                              dampLimit

        InitValue_Config_2400(61) = 0
        InitValue_Config_2400(62) = 0      '                              VoltageAdjLimit
        InitValue_Config_2400(63) = 0      '                              VoltageAdjTimeLimit
        InitValue_Config_2400(64) = 50     '             VoltageAdjTimeStep
        InitValue_Config_2400(65) = 0      '                              PhaseAdjTimeLimit
        InitValue_Config_2400(66) = 80     '            PhaseAdjTimeStep
        InitValue_Config_2400(67) = 60              '                 FreqAdjTimeLimit
        InitValue_Config_2400(68) = 50      '                              FreqAdjTimeStep
        InitValue_Config_2400(69) = 80    '                              PhaseWindow
        InitValue_Config_2400(70) = 0    '                              VoltageAdjRst
        InitValue_Config_2400(71) = 90    '                              FreqAdjRst
        InitValue_Config_2400(72) = 30      '                              PhaseAdjRst

        InitValue_Config_2400(73) = 30    '                            VoltageAdjMax
        InitValue_Config_2400(74) = 100    '                            FreqAdjMax
        InitValue_Config_2400(75) = 50      '                            PhaseAdjMax
        InitValue_Config_2400(76) = 50      '                            Loadstepforsync
        InitValue_Config_2400(77) = 100    '                            Loaddeadbandforsync

        InitValue_Config_2400(78) = 0    '                            CloseRelayOutput
        InitValue_Config_2400(79) = 1    '                            CloseGenUse         '*s GenUse
        InitValue_Config_2400(80) = 0    '                            SingleSyncrMode     '*s ByPhase
        InitValue_Config_2400(81) = 1    '                            OutputOnPulse       '*s ContinueOut

        InitValue_Config_2400(82) = 300    '                              GenOnDelay
        InitValue_Config_2400(83) = 300    '                              GenOffDelay
        InitValue_Config_2400(84) = 600   '                               GenActionDelay
        InitValue_Config_2400(85) = 0  '                              GenOnLoadDelay
        InitValue_Config_2400(86) = 1000    '                               GenOffLoadDelay
        InitValue_Config_2400(87) = 1000    '                              BusOffPreGenDelay
        InitValue_Config_2400(88) = 500 '                              GenEmOffLoadDelay
        ' From 92 each value is double the one before (3, 6, 12, 24, 48), while 91 is 1.
        InitValue_Config_2400(90) = 16     '                                LoadRampRate       '*s 5s
        InitValue_Config_2400(91) = 1         '*s 0.1
        InitValue_Config_2400(92) = 3         '*s 0.3
        InitValue_Config_2400(93) = 6   '       *s 0.6
        InitValue_Config_2400(94) = 12        '*s 1.2
        InitValue_Config_2400(95) = 24        '*s 2.4
        InitValue_Config_2400(96) = 48         '*s 4.8
        InitValue_Config_2400(97) = 0                                  'FinalCloseLoadMode '*s计算 完成时是否为计算值
        InitValue_Config_2400(98) = 15       '                         ParallelTime
        InitValue_Config_2400(99) = 17      '                          RemoveLoadTime
        InitValue_Config_2400(100) = 0   '                             IslandReclose
        InitValue_Config_2400(101) = 0  '                              QuickBalanceEnable
        InitValue_Config_2400(102) = 0   '                             QBLoadCTRate
        InitValue_Config_2400(103) = 0  '                              QBLoadSetUse
        InitValue_Config_2400(104) = 0  '                              MLBLConfig
        InitValue_Config_2400(105) = 0  '                              QBLowLimit
        InitValue_Config_2400(106) = 0   '                             QBHighLimit
        InitValue_Config_2400(107) = 0   '                             MLBLReturnPower
        InitValue_Config_2400(108) = 0  '                              QBLowTime
        InitValue_Config_2400(109) = 0   '                             QBHighTime
        InitValue_Config_2400(110) = 0  '                              MLBLReturnTime
        InitValue_Config_2400(111) = 0  '                              QBPhaseWindow
        InitValue_Config_2400(112) = 0  '                              QBDeadTime
        InitValue_Config_2400(113) = 0   '                             NoLoadFailTime
        InitValue_Config_2400(114) = 0   '                             OutputExtPulseMode
        InitValue_Config_2400(115) = 50   '                        ExtSignalPulseLimit
        InitValue_Config_2400(116) = 1200       '                      GenMaxContinuOutTime
        InitValue_Config_2400(117) = 0   '                             BusConnectOxfOut
        InitValue_Config_2400(118) = 1       '                         CatchSyncAngle
        InitValue_Config_2400(119) = 1000                              '                     PhaseAdjOffset
        InitValue_Config_2400(120) = 1000  '                          FreqAdjOffset2
        InitValue_Config_2400(122) = 0    '                            PhasePulseCoeffi.Step
        InitValue_Config_2400(123) = 1010  '                       PhasePulseCoeffi.Max
        InitValue_Config_2400(124) = 1000  '                            PhasePulseCoeffi.Min
        InitValue_Config_2400(125) = 0    '                             FquencyPulseCoeffi.Step
        InitValue_Config_2400(126) = 1010  '                       FquencyPulseCoeffi.Max
        InitValue_Config_2400(127) = 1000  '                           FquencyPulseCoeffi.Min
        InitValue_Config_2400(128) = 0    '                             GenNotreadySelect
        InitValue_Config_2400(129) = 0    '                             GSyncOkDelay
        InitValue_Config_2400(130) = 0                             '             AdjRatio
        InitValue_Config_2400(131) = 300     '                               GenMaxElecCapacity
        InitValue_Config_2400(132) = 0     '                               GenMinElecCapacity
        InitValue_Config_2400(133) = 80      '                              MaxLoadCapacity
        InitValue_Config_2400(134) = 98       '                             MaxLoadPercent
        InitValue_Config_2400(135) = 5     '                                SetUPLoad2Percent
        InitValue_Config_2400(136) = 5     '                              SetUPLoad1Percent
        InitValue_Config_2400(137) = 95          '                           SetDownLoad1Percent
        InitValue_Config_2400(138) = 5    '                              SetDownLoad2Percent
        InitValue_Config_2400(139) = 5    '                              SetDownLoad3Percent
        InitValue_Config_2400(140) = 5     '                             SetUPLoad3Percent
        InitValue_Config_2400(141) = 95        '                           SetDownLoad4Percent
        InitValue_Config_2400(142) = 5      '                             SetDownLoad5Percent
        InitValue_Config_2400(143) = 100     '                               gensetpower
        InitValue_Config_2400(144) = 100                              '                 mainsetpower
        InitValue_Config_2400(145) = 100                              '                lowfrequencylimit
        ' Index 146 is the upper bound of this array, matching the count of 147 given to
        ' BigConfig_2400.
        InitValue_Config_2400(146) = 1023

        ' Four words, indices 0 to 3.
        InitValue_Config_2600(0) = 0 + 0
        InitValue_Config_2600(1) = 0 + 0
        InitValue_Config_2600(2) = 30 + 0
        InitValue_Config_2600(3) = 1 + 0

        InitValue_Config_2700(0) = 1        '   145
        InitValue_Config_2700(1) = 0        '   146
        InitValue_Config_2700(2) = 0         '  147
        InitValue_Config_2700(3) = 300       '  148
        InitValue_Config_2700(4) = 10      '  149
        InitValue_Config_2700(5) = 2       '  150
        InitValue_Config_2700(6) = 0       '  151
        InitValue_Config_2700(7) = 1                    '  152
        InitValue_Config_2700(8) = 43200                '  153
        InitValue_Config_2700(9) = 48128                '  154
        InitValue_Config_2700(10) = 65535           '154-160
        InitValue_Config_2700(11) = 255
        InitValue_Config_2700(12) = 43200
        InitValue_Config_2700(13) = 256
        InitValue_Config_2700(14) = 43200
        InitValue_Config_2700(15) = 256
        InitValue_Config_2700(16) = 0
        InitValue_Config_2700(17) = 0
        InitValue_Config_2700(18) = 0
        InitValue_Config_2700(19) = 0
        InitValue_Config_2700(20) = 0
        '161-202   四组              14
        InitValue_Config_2700(34) = 0
        InitValue_Config_2700(35) = 0
        InitValue_Config_2700(36) = 0
        InitValue_Config_2700(37) = 0
        InitValue_Config_2700(38) = 0
        InitValue_Config_2700(39) = 0
        InitValue_Config_2700(40) = 0
        InitValue_Config_2700(41) = 0
        InitValue_Config_2700(42) = 0
        ' These three writes come after the zero run on purpose. Index 41 was just set to 0 and
        ' ends as 1 because the later write wins, and 23 and 24 are set only here. Indices 21, 22
        ' and 25 to 33 receive no assignment in SetInitvalue and stay 0.
        InitValue_Config_2700(23) = 1
        InitValue_Config_2700(24) = 3
        InitValue_Config_2700(41) = 1

        ' Sets all 80 words to 500, indices 0 to 79, so the block has no zero defaults.
        For i = 0 To 79
            InitValue_Config_2900(i) = 500 + 0
        Next i
        ' Builds an identity table, word k = k for k from 0 to 494, which covers the whole array.
        For k = 0 To 494
            InitValue_Config_3000(k) = k
        Next k

        ' Both blocks get 16 six-word groups (96 words, the whole array) with 20 at offset 4, the
        ' same layout as InitValue_Config_1800 but without any overrides. Offset 0 of each group
        ' is therefore 0, and those are the words selectindex(20) to selectindex(51) are read
        ' from.
        For l = 0 To 15
            InitValue_Config_4000(0 + 6 * l) = 0 + 0
            InitValue_Config_4000(1 + 6 * l) = 0 + 0
            InitValue_Config_4000(2 + 6 * l) = 0 + 0
            InitValue_Config_4000(3 + 6 * l) = 0 + 0
            InitValue_Config_4000(4 + 6 * l) = 20 + 0
            InitValue_Config_4000(5 + 6 * l) = 0 + 0

            InitValue_Config_4100(0 + 6 * l) = 0 + 0
            InitValue_Config_4100(1 + 6 * l) = 0 + 0
            InitValue_Config_4100(2 + 6 * l) = 0 + 0
            InitValue_Config_4100(3 + 6 * l) = 0 + 0
            InitValue_Config_4100(4 + 6 * l) = 20 + 0
            InitValue_Config_4100(5 + 6 * l) = 0 + 0
        Next l

        ' Writes only offsets 0 and 1 of each four-word group in both blocks. Offsets 2 and 3 keep
        ' whatever they already held.
        For m = 0 To 15
            InitValue_Config_4200(0 + 4 * m) = 0 + 0
            InitValue_Config_4200(1 + 4 * m) = 0 + 0

            InitValue_Config_4300(0 + 4 * m) = 0 + 0
            InitValue_Config_4300(1 + 4 * m) = 0 + 0
        Next m

        ' Writes every one of the 64 words in each block, as 16 groups of four.
        For n = 0 To 15
            InitValue_Config_4400(0 + 4 * n) = 0 + 0
            InitValue_Config_4400(1 + 4 * n) = 0 + 0
            InitValue_Config_4400(2 + 4 * n) = 0 + 0
            InitValue_Config_4400(3 + 4 * n) = 0 + 0

            InitValue_Config_4500(0 + 4 * n) = 0 + 0
            InitValue_Config_4500(1 + 4 * n) = 0 + 0
            InitValue_Config_4500(2 + 4 * n) = 0 + 0
            InitValue_Config_4500(3 + 4 * n) = 0 + 0
        Next n

        ' Five groups of 26 words cover all 130 words, indices 0 to 129, with zeros.
        For o = 0 To 4
            InitValue_Config_4600(0 + 26 * o) = 0
            InitValue_Config_4600(1 + 26 * o) = 0
            InitValue_Config_4600(2 + 26 * o) = 0
            InitValue_Config_4600(3 + 26 * o) = 0
            InitValue_Config_4600(4 + 26 * o) = 0
            InitValue_Config_4600(5 + 26 * o) = 0
            InitValue_Config_4600(6 + 26 * o) = 0
            InitValue_Config_4600(7 + 26 * o) = 0
            InitValue_Config_4600(8 + 26 * o) = 0
            InitValue_Config_4600(9 + 26 * o) = 0
            InitValue_Config_4600(10 + 26 * o) = 0
            InitValue_Config_4600(11 + 26 * o) = 0
            InitValue_Config_4600(12 + 26 * o) = 0
            InitValue_Config_4600(13 + 26 * o) = 0
            InitValue_Config_4600(14 + 26 * o) = 0
            InitValue_Config_4600(15 + 26 * o) = 0
            InitValue_Config_4600(16 + 26 * o) = 0
            InitValue_Config_4600(17 + 26 * o) = 0
            InitValue_Config_4600(18 + 26 * o) = 0
            InitValue_Config_4600(19 + 26 * o) = 0
            InitValue_Config_4600(20 + 26 * o) = 0
            InitValue_Config_4600(21 + 26 * o) = 0
            InitValue_Config_4600(22 + 26 * o) = 0
            InitValue_Config_4600(23 + 26 * o) = 0
            InitValue_Config_4600(24 + 26 * o) = 0
            InitValue_Config_4600(25 + 26 * o) = 0
        Next o

        ' Ten groups of five cover all 50 words with zeros.
        For p = 0 To 9
            InitValue_Config_4680(0 + 5 * p) = 0
            InitValue_Config_4680(1 + 5 * p) = 0
            InitValue_Config_4680(2 + 5 * p) = 0
            InitValue_Config_4680(3 + 5 * p) = 0
            InitValue_Config_4680(4 + 5 * p) = 0
        Next p

        ' Gives both arrays the identity mapping 0 to 99, so CustomBusList must have at least 100
        ' entries or this loop fails at its first missing index.
        For q = 0 To 99
            InitValue_Config_4800(q) = q
            CustomBusList(q) = q
        Next q
        ' This is the only assignment to index 75 of InitValue_Config_2200, made after the main
        ' run for that block.
        InitValue_Config_2200(75) = 0
        ' Two thirteen-word groups start at 30 and 43. Each is a 2 followed by twelve zeros.
        InitValue_Config_9500(30) = 2
        InitValue_Config_9500(31) = 0
        InitValue_Config_9500(32) = 0
        InitValue_Config_9500(33) = 0
        InitValue_Config_9500(34) = 0
        InitValue_Config_9500(35) = 0
        InitValue_Config_9500(36) = 0
        InitValue_Config_9500(37) = 0
        InitValue_Config_9500(38) = 0
        InitValue_Config_9500(39) = 0
        InitValue_Config_9500(40) = 0
        InitValue_Config_9500(41) = 0
        InitValue_Config_9500(42) = 0

        InitValue_Config_9500(43) = 2
        InitValue_Config_9500(44) = 0
        InitValue_Config_9500(45) = 0
        InitValue_Config_9500(46) = 0
        InitValue_Config_9500(47) = 0
        InitValue_Config_9500(48) = 0
        InitValue_Config_9500(49) = 0
        InitValue_Config_9500(50) = 0
        InitValue_Config_9500(51) = 0
        InitValue_Config_9500(52) = 0
        InitValue_Config_9500(53) = 0
        InitValue_Config_9500(54) = 0
        InitValue_Config_9500(55) = 0

        ' Three three-word groups share the last two words 12339 and 12336, and their first word
        ' falls by one per group: 12600, 12599, 12598.
        InitValue_Config_9500(56) = 12600
        InitValue_Config_9500(57) = 12339
        InitValue_Config_9500(58) = 12336

        InitValue_Config_9500(59) = 12599
        InitValue_Config_9500(60) = 12339
        InitValue_Config_9500(61) = 12336

        InitValue_Config_9500(62) = 12598
        InitValue_Config_9500(63) = 12339
        InitValue_Config_9500(64) = 12336

        ' Words 65 to 71 are zeroed. Words 0 to 29, 72 and 73 receive no assignment in
        ' SetInitvalue and stay 0.
        InitValue_Config_9500(65) = 0
        InitValue_Config_9500(66) = 0
        InitValue_Config_9500(67) = 0

        InitValue_Config_9500(68) = 0
        InitValue_Config_9500(69) = 0
        InitValue_Config_9500(70) = 0
        InitValue_Config_9500(71) = 0

        ' Zeroes all 256 words of both blocks. This must come before the two word-0 writes below,
        ' which it would otherwise erase.
        For r = 0 To 255
            InitValue_Config_5000(r) = 0
            InitValue_Config_5500(r) = 0
        Next r

        ' 自定义同期
        InitValue_Config_5000(0) = 317             '    'CloseRelayInMode
        InitValue_Config_5500(0) = 316             '    'CloseRelayInMode

        ' for english
        For i = 0 To String_C.Length - 1
            initString(String_E(i), InitValue_Config_20000, i * 15)
        Next

        ' Same packing for the String_C labels into InitValue_Config_10000. A label of five
        ' three-byte characters plus one digit, such as entry 71, takes 16 bytes and still fits
        ' within the 29-byte limit.
        For i = 0 To String_C.Length - 1
            initString(String_C(i), InitValue_Config_10000, i * 15)
        Next

        ' InitValue_Config_9300 gets the same 16 six-word groups as InitValue_Config_4000, with 20
        ' at offset 4. Only offsets 0 and 1 of each four-word group of InitValue_Config_9400 are
        ' written, so offsets 2 and 3 keep their prior values.
        For u = 0 To 15
            InitValue_Config_9300(0 + 6 * u) = 0 + 0
            InitValue_Config_9300(1 + 6 * u) = 0 + 0
            InitValue_Config_9300(2 + 6 * u) = 0 + 0
            InitValue_Config_9300(3 + 6 * u) = 0 + 0
            InitValue_Config_9300(4 + 6 * u) = 20 + 0
            InitValue_Config_9300(5 + 6 * u) = 0 + 0

            InitValue_Config_9400(0 + 4 * u) = 0 + 0
            InitValue_Config_9400(1 + 4 * u) = 0 + 0

            InitValue_Config_9400(0 + 4 * u) = 0 + 0
            InitValue_Config_9400(1 + 4 * u) = 0 + 0
        Next u

        ' Each BigConfig is built only after every array has its final defaults. The count
        ' argument always equals the array's declared bound plus one, and the name is "Config_"
        ' plus the array's numeric suffix. A block added here needs a matching array, a count and
        ' a name kept in step.
        BigConfig_1000 = New BigConfig(InitValue_Config_1000, Addr_Config_Mains, 75, "Config_1000")
        BigConfig_1150 = New BigConfig(InitValue_Config_1150, Addr_Config_Gen, 131, "Config_1150")
        BigConfig_1350 = New BigConfig(InitValue_Config_1350, Addr_Config_GenLoad, 222, "Config_1350")
        BigConfig_1600 = New BigConfig(InitValue_Config_1600, Addr_Config_Timer, 17, "Config_1600")
        BigConfig_1650 = New BigConfig(InitValue_Config_1650, Addr_Config_SimulationInput, 90, "Config_1650")
        BigConfig_1800 = New BigConfig(InitValue_Config_1800, Addr_Config_Input, 120, "Config_1800")
        BigConfig_1950 = New BigConfig(InitValue_Config_1950, Addr_Config_Output, 80, "Config_1950")
        BigConfig_2050 = New BigConfig(InitValue_Config_2050, Addr_Config_SimulationOutput, 28, "Config_2050")
        BigConfig_2100 = New BigConfig(InitValue_Config_2100, Addr_Config_Switch, 11, "Config_2100")
        BigConfig_2200 = New BigConfig(InitValue_Config_2200, Addr_Config_Module, 110, "Config_2200")
        BigConfig_2400 = New BigConfig(InitValue_Config_2400, Addr_Config_Sync, 147, "Config_2400")
        BigConfig_2600 = New BigConfig(InitValue_Config_2600, Addr_Config_NTMachine, 4, "Config_2600")
        BigConfig_2700 = New BigConfig(InitValue_Config_2700, Addr_Config_Show, 43, "Config_2700")
        BigConfig_3000 = New BigConfig(InitValue_Config_3000, Addr_Config_UseDefine, 495, "Config_3000")
        BigConfig_4000 = New BigConfig(InitValue_Config_4000, Addr_Config_DIN16_1, 96, "Config_4000")
        BigConfig_4100 = New BigConfig(InitValue_Config_4100, Addr_Config_DIN16_2, 96, "Config_4100")
        BigConfig_4200 = New BigConfig(InitValue_Config_4200, Addr_Config_DOUT16_1, 64, "Config_4200")
        BigConfig_4300 = New BigConfig(InitValue_Config_4300, Addr_Config_DOUT16_2, 64, "Config_4300")
        BigConfig_4400 = New BigConfig(InitValue_Config_4400, Addr_Config_LA16_1, 64, "Config_4400")
        BigConfig_4500 = New BigConfig(InitValue_Config_4500, Addr_Config_LA16_2, 64, "Config_4500")
        BigConfig_4600 = New BigConfig(InitValue_Config_4600, Addr_Config_CustomOut, 130, "Config_4600")
        BigConfig_4680 = New BigConfig(InitValue_Config_4680, Addr_Config_CustomTime, 50, "Config_4680")
        BigConfig_4800 = New BigConfig(InitValue_Config_4800, Addr_Config_BusDefine, 100, "Config_4800")
        BigConfig_5000 = New BigConfig(InitValue_Config_5000, Addr_Config_UseConfig1, 256, "Config_5000")
        BigConfig_5500 = New BigConfig(InitValue_Config_5500, Addr_Config_UseConfig2, 256, "Config_5500")
        BigConfig_6000 = New BigConfig(InitValue_Config_6000, Addr_Config_Adjust, 53, "Config_6000")
        BigConfig_6100 = New BigConfig(InitValue_Config_6100, Addr_Config_PLC, 83, "Config_6100")
        BigConfig_9500 = New BigConfig(InitValue_Config_9500, Addr_Config_9500, 74, "Config_9500")
        BigConfig_10000 = New BigConfig(InitValue_Config_10000, Addr_Config_StringsCN, 3000, "Config_10000")
        BigConfig_20000 = New BigConfig(InitValue_Config_20000, Addr_Config_StringsEN, 3000, "Config_20000")
        ' These two take literal UInteger addresses (the UI suffix), 9300 and 9400, instead of an
        ' Addr_Config_* value.
        BigConfig_9300 = New BigConfig(InitValue_Config_9300, 9300UI, 96, "Config_9300")
        BigConfig_9400 = New BigConfig(InitValue_Config_9400, 9400UI, 64, "Config_9400")
        ' Visual Basic identifiers ignore case, so Bigconfig_2900 names the same variable as
        ' BigConfig_2900.
        Bigconfig_2900 = New BigConfig(InitValue_Config_2900, Addr_Config_UseDefineBit, 80, "Config_2900")
        ' Fills selectindex(0) to selectindex(19) from offset 0 of each six-word group of
        ' BigConfig_1800's list. For example, v = 3 reads ConfigList(18), the same offset that
        ' InitValue_Config_1800(18) was set to 29 above. These loops depend on the objects built
        ' just before them.
        For v = 0 To 19
            selectindex(v) = BigConfig_1800.ConfigList(0 + v * 6).IndataValue
        Next v
        ' Subtracting 20 maps w = 20 to 35 onto groups 0 to 15. For example, w = 25 reads
        ' ConfigList(30) of BigConfig_4000.
        For w = 20 To 35
            selectindex(w) = BigConfig_4000.ConfigList(0 + (w - 20) * 6).IndataValue
        Next w
        ' x = 36 to 51 maps to groups 0 to 15 of BigConfig_4100. For example, x = 36 reads
        ' ConfigList(0).
        For x = 36 To 51
            selectindex(x) = BigConfig_4100.ConfigList(0 + (x - 36) * 6).IndataValue
        Next x
        ' y = 52 to 67 maps to groups 0 to 15 of BigConfig_9300, which completes 68 selectindex
        ' entries (20 + 16 + 16 + 16).
        For y = 52 To 67
            selectindex(y) = BigConfig_9300.ConfigList(0 + (y - 52) * 6).IndataValue
        Next y
    End Sub

    ''' <summary>
    ''' Packs str into exactly Length words of Config starting at Start. It trims the text, encodes
    ''' it as UTF-8 one character at a time without splitting a character, stops before the byte
    ''' count would reach Length * 2, and pads with zero bytes to exactly Length * 2 bytes. Each
    ''' byte pair then becomes one word. At least one zero byte always follows the text, so with the
    ''' default Length of 15 at most 29 text bytes are kept. Start + Length - 1 must be a valid
    ''' index of Config.
    ''' </summary>
    Public Sub initString(ByVal str As String, ByRef Config() As UShort, ByVal Start As Short, Optional ByVal Length As Short = 15)

        ' A Nothing string returns before any write, so the target words keep their previous
        ' contents rather than being zeroed.
        If str Is Nothing Then Return
        ' Trimming turns whitespace-only labels such as " " into an empty string, which skips the
        ' encoding loop and produces Length zero words.
        str = str.Trim()

        Dim bytes As New List(Of Byte)

        ' UTF-8 uses one byte for ASCII characters and three for common Chinese characters, so the
        ' byte budget, not the character count, decides how much text fits.
        Dim encode As System.Text.UTF8Encoding = New System.Text.UTF8Encoding
        Dim ch As String
        Dim b() As Byte
        Dim i As UShort
        ' Mid is one-based, so i runs from 1 to the string length and each step encodes a single
        ' character.
        For i = 1 To str.Length
            ch = Mid(str, i, 1)
            b = encode.GetBytes(ch)
            ' A character is kept only if the total stays below Length * 2, so the last byte is
            ' always left for padding. With Length 15 and 27 bytes already stored, a three-byte
            ' character gives 27 + 3 = 30 >= 30, so it is dropped whole and the text ends at 27
            ' bytes.
            If b.Length + bytes.Count >= (Length * 2) Then
                Exit For
            End If
            bytes.AddRange(b)
        Next
        ' The loop counts from bytes.Count + 1 to Length * 2, adding Length * 2 - bytes.Count zero
        ' bytes so the list always holds exactly Length * 2 bytes. For example, 7 text bytes get
        ' 23 zeros to make 30.
        Dim count As UShort = bytes.Count + 1
        Dim count2 As UShort = Length * 2
        For count = count To count2
            bytes.Add(0)
        Next

        ' Each word is built from bytes j*2 and j*2 + 1 in the machine's byte order, which puts
        ' the first byte low on little-endian hardware. For "input 1", word 0 becomes 105 + 110 *
        ' 256 = 28265 and word 3 holds 49, the code for "1" followed by a zero byte. Words 4 to 14
        ' are 0.
        For j As Integer = 0 To Length - 1
            Config(Start + j) = BitConverter.ToUInt16(bytes.ToArray, (j * 2))
        Next

    End Sub

End Module
