Imports HPM6_PPU.Mod_Enum_HPM6_PPU
Imports System.Text
Imports NorleNix.Common
''' <summary>
''' Every field and Sub in this Module is shared program-wide and exists only once. SetInitvalue
''' fills the arrays, builds the BigConfig_ variables from them and fills selectindex, and each
''' later reader sees that single set of storage. initString is used only by SetInitvalue, to pack
''' the two label lists.
''' </summary>
Module Initvalue_HPM6_PPU

    ''' <summary>
    ''' Chinese port labels. Entry i is packed into words i * 15 to i * 15 + 14 of
    ''' InitValue_Config_10000. There are 170 entries, and 170 * 15 = 2550 matches that block's
    ''' size, so adding an entry overruns it. The list must stay index-for-index parallel with
    ''' String_E.
    ''' </summary>
    Public String_C() As String = {"输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", "输入口7", "输入口8", "输入口9", "输入口10",
        "输入口11", "输入口12", "输入口13", "输入口14", "输入口15", "输入口16", "输入口17", "输入口18", "输入口19", "输入口20",
        "PLC功能1", "PLC功能2", "PLC功能3", "PLC功能4", "PLC功能5", "PLC功能6", "PLC功能7", "PLC功能8", "PLC功能9", "PLC功能10",
        "PLC功能11", "PLC功能12", "PLC功能13", "PLC功能14", "PLC功能15", "PLC功能16", "PLC功能17", "PLC功能18", "PLC功能19", "PLC功能20",
        "输出口1", "输出口2", "输出口3", "输出口4", "输出口5", "输出口6", "输出口7", "输出口8", "输出口9", "输出口10",
        "输出口11", "输出口12", "输出口13", "输出口14", "输出口15", "输出口16", "输出口17", "输出口18", "输出口19", "输出口20",
        " ", " ", " ", " ", " ",
        "模拟输入口1", "模拟输入口2", "重载1", "重载2", "重载3", "重载4", "非重要负载1", "非重要负载2", "非重要负载3",
        "输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", "输入口7", "输入口8",
        "输入口9", "输入口10", "输入口11", "输入口12", "输入口13", "输入口14", "输入口15", "输入口16",
        "输出口1", "输出口2", "输出口3", "输出口4", "输出口5", "输出口6", "输出口7", "输出口8",
        "输出口9", "输出口10", "输出口11", "输出口12", "输出口13", "输出口14", "输出口15", "输出口16",
        "灯输出口1", "灯输出口2", "灯输出口3", "灯输出口4", "灯输出口5", "灯输出口6", "灯输出口7", "灯输出口8",
        "灯输出口9", "灯输出口10", "灯输出口11", "灯输出口12", "灯输出口13", "灯输出口14", "灯输出口15", "灯输出口16",
        "输入口1", "输入口2", "输入口3", "输入口4", "输入口5", "输入口6", "输入口7", "输入口8",
        "输入口9", "输入口10", "输入口11", "输入口12", "输入口13", "输入口14", "输入口15", "输入口16",
        "输出口1", "输出口2", "输出口3", "输出口4", "输出口5", "输出口6", "输出口7", "输出口8",
        "输出口9", "输出口10", "输出口11", "输出口12", "输出口13", "输出口14", "输出口15", "输出口16",
        "灯输出口1", "灯输出口2", "灯输出口3", "灯输出口4", "灯输出口5", "灯输出口6", "灯输出口7", "灯输出口8",
        "灯输出口9", "灯输出口10", "灯输出口11", "灯输出口12", "灯输出口13", "灯输出口14", "灯输出口15", "灯输出口16"}
    ''' <summary>
    ''' English port labels, packed the same way into InitValue_Config_20000. They must match
    ''' String_C in count and order, because both lists are walked with the same index.
    ''' </summary>
    Public String_E() As String = {"input 1", "input 2", "input 3", "input 4", "input 5", "input 6", "input 7", "input 8", "input 9", "input 10",
        "input 11", "input 12", "input 13", "input 14", "input 15", "input 16", "input 17", "input 18", "input 19", "input 20",
        "PLC function 1", "PLC function 2", "PLC function 3", "PLC function 4", "PLC function 5", "PLC function 6", "PLC function 7", "PLC function 8", "PLC function 9", "PLC function 10",
        "PLC function 11", "PLC function 12", "PLC function 13", "PLC function 14", "PLC function 15", "PLC function 16", "PLC function 17", "PLC function 18", "PLC function 19", "PLC function 20",
        "output 1", "output 2", "output 3", "output 4", "output 5", "output 6", "output 7", "output 8", "output 9", "output 10",
        "output 11", "output 12", "output 13", "output 14", "output 15", "output 16", "output 17", "output 18", "output 19", "output 20",
        " ", " ", " ", " ", " ",
        "AI 1", "AI 2", "HC 1", "HC 2", "HC 3", "HC 4", "HEL 1", "HEL 2", "HEL 3",
        "input 1", "input 2", "input 3", "input 4", "input 5", "input 6", "input 7", "input 8",
        "input 9", "input 10", "input 11", "input 12", "input 13", "input 14", "input 15", "input 16",
        "output 1", "output 2", "output 3", "output 4", "output 5", "output 6", "output 7", "output 8",
        "output 9", "output 10", "output 11", "output 12", "output 13", "output 14", "output 15", "output 16",
        "LED 1", "LED 2", "LED 3", "LED 4", "LED 5", "LED 6", "LED 7", "LED 8",
        "LED 9", "LED 10", "LED 11", "LED 12", "LED 13", "LED 14", "LED 15", "LED 16",
        "input 1", "input 2", "input 3", "input 4", "input 5", "input 6", "input 7", "input 8",
        "input 9", "input 10", "input 11", "input 12", "input 13", "input 14", "input 15", "input 16",
        "output 1", "output 2", "output 3", "output 4", "output 5", "output 6", "output 7", "output 8",
        "output 9", "output 10", "output 11", "output 12", "output 13", "output 14", "output 15", "output 16",
        "LED 1", "LED 2", "LED 3", "LED 4", "LED 5", "LED 6", "LED 7", "LED 8",
        "LED 9", "LED 10", "LED 11", "LED 12", "LED 13", "LED 14", "LED 15", "LED 16"}
    ''' <summary>
    ''' VB array bounds are upper indices, so (74) declares 75 words. Every block is Public and this
    ''' routine never clears a block as a whole. Any word it does not write keeps whatever the array
    ''' already holds, so a second call does not reset those words.
    ''' </summary>
    Public InitValue_Config_1000(74) As UInt16
    ''' <summary>
    ''' Words 0 to 130 are all written below, so this block has no spare word. Shrinking the bound
    ''' makes the write to word 130 throw IndexOutOfRangeException when SetInitvalue runs.
    ''' </summary>
    Public InitValue_Config_1150(130) As UInt16
    ''' <summary>
    ''' Every word from 0 to 220 is written one by one below, so any change to the bound needs
    ''' matching edits to those writes.
    ''' </summary>
    Public InitValue_Config_1350(220) As UInt16
    ''' <summary>
    ''' All 17 words, 0 to 16, are written below and none is written twice.
    ''' </summary>
    Public InitValue_Config_1600(16) As UInt16
    ''' <summary>
    ''' All 90 words are written, and 0 to 85 form the two mirrored halves described in
    ''' SetInitvalue.
    ''' </summary>
    Public InitValue_Config_1650(89) As UInt16
    ''' <summary>
    ''' The 1800 loop writes up to 5 + 6 * 19 = 119, which is exactly this bound, so the group size
    ''' of 6 and the count of 20 must change together with it.
    ''' </summary>
    Public InitValue_Config_1800(119) As UInt16
    ''' <summary>
    ''' The 1950 loop reaches at most word 1 + 4 * 19 = 77. Word 79 is inside the array but is never
    ''' written.
    ''' </summary>
    Public InitValue_Config_1950(79) As UInt16
    ''' <summary>
    ''' 28 words, 0 to 27, are taken up by four 7-word records.
    ''' </summary>
    Public InitValue_Config_2050(27) As UInt16
    Public InitValue_Config_2100(10) As UInt16 '2100
    ''' <summary>
    ''' 110 words, 0 to 109. Word 75 is the only one set apart from the others, near the end of
    ''' SetInitvalue.
    ''' </summary>
    Public InitValue_Config_2200(109) As UInt16
    ''' <summary>
    ''' 151 words, 0 to 150. Words 89 and 121 are the only ones SetInitvalue leaves unwritten.
    ''' </summary>
    Public InitValue_Config_2400(150) As UInt16
    Public InitValue_Config_2600(3) As UInt16
    ''' <summary>
    ''' 43 words. SetInitvalue writes only 0 to 20, 23, 24 and 34 to 42.
    ''' </summary>
    Public InitValue_Config_2700(42) As UInt16
    ''' <summary>
    ''' 495 words, one for each value of the 0 to 494 identity loop.
    ''' </summary>
    Public InitValue_Config_3000(494) As UInt16
    ''' <summary>
    ''' 96 words, which is 16 groups of 6. The largest index the loop writes is 5 + 6 * 15 = 95.
    ''' </summary>
    Public InitValue_Config_4000(95) As UInt16
    Public InitValue_Config_4100(95) As UInt16
    ''' <summary>
    ''' 64 words, which is 16 groups of 4. Only words 0 and 1 of each group are written, so the
    ''' highest written word is 61.
    ''' </summary>
    Public InitValue_Config_4200(63) As UInt16
    Public InitValue_Config_4300(63) As UInt16
    ''' <summary>
    ''' Same 64-word, 16-by-4 shape as the 4200 and 4300 blocks, but here every word is written.
    ''' </summary>
    Public InitValue_Config_4400(63) As UInt16
    Public InitValue_Config_4500(63) As UInt16
    ''' <summary>
    ''' 130 words, which is 5 groups of 26. The last index written is 25 + 26 * 4 = 129.
    ''' </summary>
    Public InitValue_Config_4600(129) As UInt16
    ''' <summary>
    ''' 50 words, which is 10 groups of 5. The last index written is 4 + 5 * 9 = 49.
    ''' </summary>
    Public InitValue_Config_4680(49) As UInt16
    ''' <summary>
    ''' 100 words. The identity loop fills them with 0 to 99.
    ''' </summary>
    Public InitValue_Config_4800(99) As UInt16
    ''' <summary>
    ''' 256 words. The 5000 and 5500 blocks are zeroed together in one loop, and then word 0 of each
    ''' is set.
    ''' </summary>
    Public InitValue_Config_5000(255) As UInt16
    Public InitValue_Config_5500(255) As UInt16
    ''' <summary>
    ''' SetInitvalue never writes these 53 words, so BigConfig_6000 is given the array as it stands.
    ''' </summary>
    Public InitValue_Config_6000(52) As UInt16
    ''' <summary>
    ''' Like the 6000 block, these 83 words are never written by SetInitvalue.
    ''' </summary>
    Public InitValue_Config_6100(82) As UInt16
    ''' <summary>
    ''' 2550 words hold the Chinese labels at 15 words each. initString rewrites the whole block on
    ''' every call, padding included.
    ''' </summary>
    Public InitValue_Config_10000(2549) As UInt16

    ''' <summary>
    ''' Same size and layout as the Chinese block, filled from String_E.
    ''' </summary>
    Public InitValue_Config_20000(2549) As UInt16
    ''' <summary>
    ''' 74 words, of which only words 30 to 71 receive values below.
    ''' </summary>
    Public InitValue_Config_9500(73) As UInt16
    ''' <summary>
    ''' 80 words, each set to 500 by one loop.
    ''' </summary>
    Public InitValue_Config_2900(79) As UInt16
    ''' <summary>
    ''' Writes the factory default words into every block, packs the label strings, wraps each block
    ''' in a BigConfig, and then fills selectindex from three of them. The BigConfig objects must
    ''' exist before the selectindex loops at the end run.
    ''' </summary>
    Sub SetInitvalue()
        ' After words 0 to 4, this block is laid out as 14 records of 5 words, starting at offsets
        ' 5, 10 and so on up to 70.
        InitValue_Config_1000(0) = 400
        InitValue_Config_1000(1) = 500
        ' Words 2 to 4 here, 0, 100 and 100, hold the same three values as words 9 to 11 of the
        ' 1150 block.
        InitValue_Config_1000(2) = 0
        InitValue_Config_1000(3) = 100
        InitValue_Config_1000(4) = 100
        ' The records at 5 to 30 and at 35 to 60 form two sets of six with one shape. In each set
        ' the first words run 1, 1, 0, 1, 1, 0 and the last words run 1, 2, 2, 1025, 1026, 1026,
        ' so only the middle three words differ between the sets.
        InitValue_Config_1000(5) = 1
        ' In every record from 5 to 60, the second and third words differ by exactly 10. Which one
        ' is larger varies: here it is 1100 then 1090, while the record at 20 has 950 then 960.
        ' Each pair must keep its own order.
        InitValue_Config_1000(6) = 1100
        InitValue_Config_1000(7) = 1090
        InitValue_Config_1000(8) = 50
        InitValue_Config_1000(9) = 1
        InitValue_Config_1000(10) = 1
        InitValue_Config_1000(11) = 1200
        InitValue_Config_1000(12) = 1190
        InitValue_Config_1000(13) = 30
        InitValue_Config_1000(14) = 2
        InitValue_Config_1000(15) = 0
        InitValue_Config_1000(16) = 1300
        InitValue_Config_1000(17) = 1290
        InitValue_Config_1000(18) = 10
        InitValue_Config_1000(19) = 2
        InitValue_Config_1000(20) = 1
        InitValue_Config_1000(21) = 950
        InitValue_Config_1000(22) = 960
        InitValue_Config_1000(23) = 50
        InitValue_Config_1000(24) = 1025
        InitValue_Config_1000(25) = 1
        InitValue_Config_1000(26) = 800
        InitValue_Config_1000(27) = 810
        InitValue_Config_1000(28) = 30
        InitValue_Config_1000(29) = 1026
        InitValue_Config_1000(30) = 0
        InitValue_Config_1000(31) = 700
        InitValue_Config_1000(32) = 710
        InitValue_Config_1000(33) = 20
        InitValue_Config_1000(34) = 1026
        ' The second set of six records starts here. Its first and last words repeat those at 5 to
        ' 34 in the same order.
        InitValue_Config_1000(35) = 1
        InitValue_Config_1000(36) = 1050
        InitValue_Config_1000(37) = 1040
        InitValue_Config_1000(38) = 50
        InitValue_Config_1000(39) = 1
        InitValue_Config_1000(40) = 1
        InitValue_Config_1000(41) = 1100
        InitValue_Config_1000(42) = 1090
        InitValue_Config_1000(43) = 80
        InitValue_Config_1000(44) = 2
        InitValue_Config_1000(45) = 0
        InitValue_Config_1000(46) = 1200
        InitValue_Config_1000(47) = 1190
        InitValue_Config_1000(48) = 60
        InitValue_Config_1000(49) = 2
        InitValue_Config_1000(50) = 1
        InitValue_Config_1000(51) = 960
        InitValue_Config_1000(52) = 970
        InitValue_Config_1000(53) = 50
        InitValue_Config_1000(54) = 1025
        InitValue_Config_1000(55) = 1
        InitValue_Config_1000(56) = 930
        InitValue_Config_1000(57) = 940
        InitValue_Config_1000(58) = 100
        InitValue_Config_1000(59) = 1026
        InitValue_Config_1000(60) = 0
        InitValue_Config_1000(61) = 920
        InitValue_Config_1000(62) = 930
        InitValue_Config_1000(63) = 80
        InitValue_Config_1000(64) = 1026
        ' The records at 65 and 70 break the 10-apart rule: their middle pairs are 20, 15 and 60,
        ' 50. Both end with 1537 rather than one of the values used by the two sets of six.
        InitValue_Config_1000(65) = 0
        InitValue_Config_1000(66) = 20
        InitValue_Config_1000(67) = 15
        InitValue_Config_1000(68) = 1
        InitValue_Config_1000(69) = 1537
        InitValue_Config_1000(70) = 0
        InitValue_Config_1000(71) = 60
        InitValue_Config_1000(72) = 50
        InitValue_Config_1000(73) = 1
        InitValue_Config_1000(74) = 1537

        ' Words 0 to 8 are nine single values. Words 9 to 11 then repeat 0, 100, 100, the same as
        ' words 2 to 4 of the 1000 block.
        InitValue_Config_1150(0) = 1
        InitValue_Config_1150(1) = 400
        InitValue_Config_1150(2) = 950
        InitValue_Config_1150(3) = 1050
        InitValue_Config_1150(4) = 800
        InitValue_Config_1150(5) = 500
        InitValue_Config_1150(6) = 940
        InitValue_Config_1150(7) = 1010
        InitValue_Config_1150(8) = 850
        InitValue_Config_1150(9) = 0
        InitValue_Config_1150(10) = 100
        InitValue_Config_1150(11) = 100
        ' From word 12 the 1000 block's layout returns: two sets of six 5-word records, at 12 to
        ' 41 and at 42 to 71. In each set the first words run 1, 1, 0, 1, 1, 0, the fourth words
        ' run 50, 30, 10, 50, 30, 10, and the last words run 1, 2, 2, 769, 770, 770.
        InitValue_Config_1150(12) = 1
        InitValue_Config_1150(13) = 1050
        InitValue_Config_1150(14) = 1040
        InitValue_Config_1150(15) = 50
        InitValue_Config_1150(16) = 1
        InitValue_Config_1150(17) = 1
        InitValue_Config_1150(18) = 1150
        InitValue_Config_1150(19) = 1140
        InitValue_Config_1150(20) = 30
        InitValue_Config_1150(21) = 2
        InitValue_Config_1150(22) = 0
        InitValue_Config_1150(23) = 1200
        InitValue_Config_1150(24) = 1190
        InitValue_Config_1150(25) = 10
        InitValue_Config_1150(26) = 2
        InitValue_Config_1150(27) = 1
        InitValue_Config_1150(28) = 950
        InitValue_Config_1150(29) = 960
        InitValue_Config_1150(30) = 50
        ' 769 and 770 take the last-word places that 1025 and 1026 hold in the 1000 block's
        ' matching records. The two blocks differ in this respect, so one should not be copied
        ' into the other.
        InitValue_Config_1150(31) = 769
        InitValue_Config_1150(32) = 1
        InitValue_Config_1150(33) = 800
        InitValue_Config_1150(34) = 810
        InitValue_Config_1150(35) = 30
        InitValue_Config_1150(36) = 770
        InitValue_Config_1150(37) = 0
        InitValue_Config_1150(38) = 700
        InitValue_Config_1150(39) = 710
        InitValue_Config_1150(40) = 10
        InitValue_Config_1150(41) = 770
        ' As in the 1000 block, the second and third words of each record in the two sets are 10
        ' apart. Here 700 comes before 710, so the smaller value is first.
        InitValue_Config_1150(42) = 1
        InitValue_Config_1150(43) = 1050
        InitValue_Config_1150(44) = 1040
        InitValue_Config_1150(45) = 50
        InitValue_Config_1150(46) = 1
        InitValue_Config_1150(47) = 1
        InitValue_Config_1150(48) = 1070
        InitValue_Config_1150(49) = 1060
        InitValue_Config_1150(50) = 30
        InitValue_Config_1150(51) = 2
        InitValue_Config_1150(52) = 0
        InitValue_Config_1150(53) = 1100
        InitValue_Config_1150(54) = 1090
        InitValue_Config_1150(55) = 10
        InitValue_Config_1150(56) = 2
        InitValue_Config_1150(57) = 1
        InitValue_Config_1150(58) = 950
        InitValue_Config_1150(59) = 960
        InitValue_Config_1150(60) = 50
        InitValue_Config_1150(61) = 769
        InitValue_Config_1150(62) = 1
        InitValue_Config_1150(63) = 930
        InitValue_Config_1150(64) = 940
        InitValue_Config_1150(65) = 30
        InitValue_Config_1150(66) = 770
        InitValue_Config_1150(67) = 0
        InitValue_Config_1150(68) = 900
        InitValue_Config_1150(69) = 910
        InitValue_Config_1150(70) = 10
        InitValue_Config_1150(71) = 770
        ' Words 72 to 81 are two identical records of 0, 20, 19, 1, 1537.
        InitValue_Config_1150(72) = 0
        InitValue_Config_1150(73) = 20
        InitValue_Config_1150(74) = 19
        InitValue_Config_1150(75) = 1
        InitValue_Config_1150(76) = 1537
        InitValue_Config_1150(77) = 0
        InitValue_Config_1150(78) = 20
        InitValue_Config_1150(79) = 19
        InitValue_Config_1150(80) = 1
        InitValue_Config_1150(81) = 1537
        ' The records at 82, 87, 92 and 97 all have 100, 50, 50 in the middle. The first two end
        ' with 769 and the last two with 1537, and only the record at 82 starts with 1.
        InitValue_Config_1150(82) = 1
        InitValue_Config_1150(83) = 100
        InitValue_Config_1150(84) = 50
        InitValue_Config_1150(85) = 50
        InitValue_Config_1150(86) = 769
        InitValue_Config_1150(87) = 0
        InitValue_Config_1150(88) = 100
        InitValue_Config_1150(89) = 50
        InitValue_Config_1150(90) = 50
        InitValue_Config_1150(91) = 769
        InitValue_Config_1150(92) = 0
        InitValue_Config_1150(93) = 100
        InitValue_Config_1150(94) = 50
        InitValue_Config_1150(95) = 50
        InitValue_Config_1150(96) = 1537
        InitValue_Config_1150(97) = 0
        InitValue_Config_1150(98) = 100
        InitValue_Config_1150(99) = 50
        InitValue_Config_1150(100) = 50
        InitValue_Config_1150(101) = 1537
        ' Two 3-word runs, at 102 and at 105, each hold 1, 50, 1537. They shift the records after
        ' them off a 5-word stride.
        InitValue_Config_1150(102) = 1
        InitValue_Config_1150(103) = 50
        InitValue_Config_1150(104) = 1537
        InitValue_Config_1150(105) = 1
        InitValue_Config_1150(106) = 50
        InitValue_Config_1150(107) = 1537
        ' Words 108 and 109 are single zeros. 5-word records then start at 110, 115, 121 and 126,
        ' with a lone 0 at 120 between them, so the offsets cannot be computed from one fixed
        ' step.
        InitValue_Config_1150(108) = 0
        InitValue_Config_1150(109) = 0
        InitValue_Config_1150(110) = 0
        InitValue_Config_1150(111) = 60
        InitValue_Config_1150(112) = 50
        InitValue_Config_1150(113) = 1
        InitValue_Config_1150(114) = 1537
        InitValue_Config_1150(115) = 0
        InitValue_Config_1150(116) = 60
        InitValue_Config_1150(117) = 50
        InitValue_Config_1150(118) = 1
        InitValue_Config_1150(119) = 1537
        InitValue_Config_1150(120) = 0
        InitValue_Config_1150(121) = 0
        InitValue_Config_1150(122) = 100
        InitValue_Config_1150(123) = 50
        InitValue_Config_1150(124) = 50
        InitValue_Config_1150(125) = 1537
        InitValue_Config_1150(126) = 0
        InitValue_Config_1150(127) = 100
        InitValue_Config_1150(128) = 50
        InitValue_Config_1150(129) = 50
        InitValue_Config_1150(130) = 1537

        ' Words 0 to 4 are single values. After them come 28 records of 5 words, from 5 up to 144,
        ' and then the 11-word runs that start at 145.
        InitValue_Config_1350(0) = 500
        InitValue_Config_1350(1) = 500
        InitValue_Config_1350(2) = 276
        InitValue_Config_1350(3) = 210
        InitValue_Config_1350(4) = 500
        ' From word 5 to word 84, the second word of each record is 10 more than the third: 1000
        ' and 990 here, down to 200 and 190 at 80. From word 85 on, only the records at 95 to 120
        ' keep that gap.
        InitValue_Config_1350(5) = 1
        InitValue_Config_1350(6) = 1000
        InitValue_Config_1350(7) = 990
        InitValue_Config_1350(8) = 200
        InitValue_Config_1350(9) = 1
        InitValue_Config_1350(10) = 1
        InitValue_Config_1350(11) = 1100
        InitValue_Config_1350(12) = 1090
        InitValue_Config_1350(13) = 600
        InitValue_Config_1350(14) = 2
        InitValue_Config_1350(15) = 1
        InitValue_Config_1350(16) = 1300
        InitValue_Config_1350(17) = 1290
        InitValue_Config_1350(18) = 300
        InitValue_Config_1350(19) = 2
        InitValue_Config_1350(20) = 1
        InitValue_Config_1350(21) = 1500
        InitValue_Config_1350(22) = 1490
        InitValue_Config_1350(23) = 100
        InitValue_Config_1350(24) = 2
        InitValue_Config_1350(25) = 0
        InitValue_Config_1350(26) = 1200
        InitValue_Config_1350(27) = 1190
        InitValue_Config_1350(28) = 120
        InitValue_Config_1350(29) = 2
        InitValue_Config_1350(30) = 0
        InitValue_Config_1350(31) = 1400
        InitValue_Config_1350(32) = 1390
        InitValue_Config_1350(33) = 360
        InitValue_Config_1350(34) = 2
        InitValue_Config_1350(35) = 1
        InitValue_Config_1350(36) = 1200
        InitValue_Config_1350(37) = 1190
        InitValue_Config_1350(38) = 100
        InitValue_Config_1350(39) = 1
        InitValue_Config_1350(40) = 1
        InitValue_Config_1350(41) = 1300
        InitValue_Config_1350(42) = 1290
        InitValue_Config_1350(43) = 50
        InitValue_Config_1350(44) = 2
        InitValue_Config_1350(45) = 1
        InitValue_Config_1350(46) = 80
        InitValue_Config_1350(47) = 70
        InitValue_Config_1350(48) = 50
        InitValue_Config_1350(49) = 1
        InitValue_Config_1350(50) = 1
        InitValue_Config_1350(51) = 150
        InitValue_Config_1350(52) = 140
        InitValue_Config_1350(53) = 20
        InitValue_Config_1350(54) = 2
        InitValue_Config_1350(55) = 1
        InitValue_Config_1350(56) = 200
        InitValue_Config_1350(57) = 190
        InitValue_Config_1350(58) = 50
        InitValue_Config_1350(59) = 769
        InitValue_Config_1350(60) = 0
        InitValue_Config_1350(61) = 200
        InitValue_Config_1350(62) = 190
        InitValue_Config_1350(63) = 50
        InitValue_Config_1350(64) = 769
        InitValue_Config_1350(65) = 1
        InitValue_Config_1350(66) = 200
        InitValue_Config_1350(67) = 190
        InitValue_Config_1350(68) = 100
        InitValue_Config_1350(69) = 1
        InitValue_Config_1350(70) = 0
        InitValue_Config_1350(71) = 200
        InitValue_Config_1350(72) = 190
        InitValue_Config_1350(73) = 100
        InitValue_Config_1350(74) = 2
        InitValue_Config_1350(75) = 0
        InitValue_Config_1350(76) = 200
        InitValue_Config_1350(77) = 190
        InitValue_Config_1350(78) = 100
        InitValue_Config_1350(79) = 1
        InitValue_Config_1350(80) = 0
        InitValue_Config_1350(81) = 200
        InitValue_Config_1350(82) = 190
        InitValue_Config_1350(83) = 100
        InitValue_Config_1350(84) = 1
        InitValue_Config_1350(85) = 1
        ' The records at 85 and 90 have 70 before 75, so the smaller value comes first. They
        ' differ only in their first word, and 4097 appears as a last word only in these two
        ' records.
        InitValue_Config_1350(86) = 70
        InitValue_Config_1350(87) = 75
        InitValue_Config_1350(88) = 50
        InitValue_Config_1350(89) = 4097
        InitValue_Config_1350(90) = 0
        InitValue_Config_1350(91) = 70
        InitValue_Config_1350(92) = 75
        InitValue_Config_1350(93) = 50
        InitValue_Config_1350(94) = 4097
        InitValue_Config_1350(95) = 1
        ' Six records at 95 to 120 all carry 1000 and 990. Their fourth words run 50, 80, 100
        ' twice, and their first words are 1 for the first three and 0 for the last three.
        InitValue_Config_1350(96) = 1000
        InitValue_Config_1350(97) = 990
        InitValue_Config_1350(98) = 50
        InitValue_Config_1350(99) = 1
        InitValue_Config_1350(100) = 1
        InitValue_Config_1350(101) = 1000
        InitValue_Config_1350(102) = 990
        InitValue_Config_1350(103) = 80
        InitValue_Config_1350(104) = 1
        InitValue_Config_1350(105) = 1
        InitValue_Config_1350(106) = 1000
        InitValue_Config_1350(107) = 990
        InitValue_Config_1350(108) = 100
        InitValue_Config_1350(109) = 1
        InitValue_Config_1350(110) = 0
        InitValue_Config_1350(111) = 1000
        InitValue_Config_1350(112) = 990
        InitValue_Config_1350(113) = 50
        InitValue_Config_1350(114) = 1
        InitValue_Config_1350(115) = 0
        InitValue_Config_1350(116) = 1000
        InitValue_Config_1350(117) = 990
        InitValue_Config_1350(118) = 80
        InitValue_Config_1350(119) = 1
        InitValue_Config_1350(120) = 0
        InitValue_Config_1350(121) = 1000
        InitValue_Config_1350(122) = 990
        InitValue_Config_1350(123) = 100
        InitValue_Config_1350(124) = 1
        InitValue_Config_1350(125) = 1
        ' Four records at 125 to 140 are all 200, 180, 600, 769. Their first words alternate 1, 0,
        ' 1, 0.
        InitValue_Config_1350(126) = 200
        InitValue_Config_1350(127) = 180
        InitValue_Config_1350(128) = 600
        InitValue_Config_1350(129) = 769
        InitValue_Config_1350(130) = 0
        InitValue_Config_1350(131) = 200
        InitValue_Config_1350(132) = 180
        InitValue_Config_1350(133) = 600
        InitValue_Config_1350(134) = 769
        InitValue_Config_1350(135) = 1
        InitValue_Config_1350(136) = 200
        InitValue_Config_1350(137) = 180
        InitValue_Config_1350(138) = 600
        InitValue_Config_1350(139) = 769
        InitValue_Config_1350(140) = 0
        InitValue_Config_1350(141) = 200
        InitValue_Config_1350(142) = 180
        InitValue_Config_1350(143) = 600
        InitValue_Config_1350(144) = 769
        InitValue_Config_1350(145) = 0
        InitValue_Config_1350(146) = 0
        InitValue_Config_1350(147) = 90
        InitValue_Config_1350(148) = 60
        InitValue_Config_1350(149) = 5
        InitValue_Config_1350(150) = 5
        InitValue_Config_1350(151) = 5
        InitValue_Config_1350(152) = 120
        ' Words 145 to 188 form four identical 11-word runs starting at 145, 156, 167 and 178.
        InitValue_Config_1350(153) = 0
        InitValue_Config_1350(154) = 128
        InitValue_Config_1350(155) = 128
        InitValue_Config_1350(156) = 0
        InitValue_Config_1350(157) = 0
        InitValue_Config_1350(158) = 90
        InitValue_Config_1350(159) = 60
        InitValue_Config_1350(160) = 5
        InitValue_Config_1350(161) = 5
        InitValue_Config_1350(162) = 5
        InitValue_Config_1350(163) = 120
        InitValue_Config_1350(164) = 0
        InitValue_Config_1350(165) = 128
        InitValue_Config_1350(166) = 128
        InitValue_Config_1350(167) = 0
        InitValue_Config_1350(168) = 0
        InitValue_Config_1350(169) = 90
        InitValue_Config_1350(170) = 60
        InitValue_Config_1350(171) = 5
        InitValue_Config_1350(172) = 5
        InitValue_Config_1350(173) = 5
        InitValue_Config_1350(174) = 120
        InitValue_Config_1350(175) = 0
        InitValue_Config_1350(176) = 128
        InitValue_Config_1350(177) = 128
        InitValue_Config_1350(178) = 0
        InitValue_Config_1350(179) = 0
        InitValue_Config_1350(180) = 90
        InitValue_Config_1350(181) = 60
        InitValue_Config_1350(182) = 5
        InitValue_Config_1350(183) = 5
        InitValue_Config_1350(184) = 5
        InitValue_Config_1350(185) = 120
        InitValue_Config_1350(186) = 0
        InitValue_Config_1350(187) = 128
        InitValue_Config_1350(188) = 128
        ' The last 11-word run ends at 188. Words 189 to 200 are single values, and words 196 to
        ' 198 repeat the 30, 100, 0 at 189 to 191.
        InitValue_Config_1350(189) = 30
        InitValue_Config_1350(190) = 100
        InitValue_Config_1350(191) = 0
        InitValue_Config_1350(192) = 1
        InitValue_Config_1350(193) = 100
        InitValue_Config_1350(194) = 180
        InitValue_Config_1350(195) = 70
        InitValue_Config_1350(196) = 30
        InitValue_Config_1350(197) = 100
        InitValue_Config_1350(198) = 0
        InitValue_Config_1350(199) = 50
        InitValue_Config_1350(200) = 50
        ' Four records of 0, 100, 50, 50, 769 start here and at 206, 211 and 216. The last of them
        ' ends on word 220, the final index of the block.
        InitValue_Config_1350(201) = 0
        InitValue_Config_1350(202) = 100
        InitValue_Config_1350(203) = 50
        InitValue_Config_1350(204) = 50
        InitValue_Config_1350(205) = 769
        InitValue_Config_1350(206) = 0
        InitValue_Config_1350(207) = 100
        InitValue_Config_1350(208) = 50
        InitValue_Config_1350(209) = 50
        InitValue_Config_1350(210) = 769
        InitValue_Config_1350(211) = 0
        InitValue_Config_1350(212) = 100
        InitValue_Config_1350(213) = 50
        InitValue_Config_1350(214) = 50
        InitValue_Config_1350(215) = 769
        InitValue_Config_1350(216) = 0
        InitValue_Config_1350(217) = 100
        InitValue_Config_1350(218) = 50
        InitValue_Config_1350(219) = 50
        InitValue_Config_1350(220) = 769


        ' Nothing later in the routine writes this block again, so these 17 values are the ones in
        ' the array when BigConfig_1600 is built with a count of 17.
        InitValue_Config_1600(0) = 5
        InitValue_Config_1600(1) = 30
        InitValue_Config_1600(2) = 8
        InitValue_Config_1600(3) = 5
        InitValue_Config_1600(4) = 120
        InitValue_Config_1600(5) = 20
        InitValue_Config_1600(6) = 5
        InitValue_Config_1600(7) = 20
        InitValue_Config_1600(8) = 1
        InitValue_Config_1600(9) = 1
        InitValue_Config_1600(10) = 1
        InitValue_Config_1600(11) = 1
        InitValue_Config_1600(12) = 0
        InitValue_Config_1600(13) = 15
        InitValue_Config_1600(14) = 20
        InitValue_Config_1600(15) = 2
        InitValue_Config_1600(16) = 2


        ' Words 43 to 85 repeat words 0 to 42 value for value. Words 86 to 89 stand alone, so an
        ' edit to one half usually needs the same edit in the other.
        InitValue_Config_1650(0) = 0
        InitValue_Config_1650(1) = 0
        InitValue_Config_1650(2) = 0
        InitValue_Config_1650(3) = 6000
        InitValue_Config_1650(4) = 100
        InitValue_Config_1650(5) = 1
        InitValue_Config_1650(6) = 0
        InitValue_Config_1650(7) = 0
        InitValue_Config_1650(8) = 100
        InitValue_Config_1650(9) = 90
        InitValue_Config_1650(10) = 50
        InitValue_Config_1650(11) = 1
        InitValue_Config_1650(12) = 0
        InitValue_Config_1650(13) = 90
        InitValue_Config_1650(14) = 80
        InitValue_Config_1650(15) = 50
        InitValue_Config_1650(16) = 1
        InitValue_Config_1650(17) = 0
        InitValue_Config_1650(18) = 10
        InitValue_Config_1650(19) = 20
        InitValue_Config_1650(20) = 50
        InitValue_Config_1650(21) = 1
        InitValue_Config_1650(22) = 0
        InitValue_Config_1650(23) = 20
        InitValue_Config_1650(24) = 30
        InitValue_Config_1650(25) = 50
        InitValue_Config_1650(26) = 1
        InitValue_Config_1650(27) = 0
        ' Words 28 to 42 are a 15-value table. It rises from 21 to 300 at word 34 and then falls
        ' to 20 at word 42. The mirror at 71 to 85 must keep the same values in the same order.
        InitValue_Config_1650(28) = 21
        InitValue_Config_1650(29) = 28
        InitValue_Config_1650(30) = 39
        InitValue_Config_1650(31) = 56
        InitValue_Config_1650(32) = 116
        InitValue_Config_1650(33) = 258
        InitValue_Config_1650(34) = 300
        InitValue_Config_1650(35) = 140
        InitValue_Config_1650(36) = 110
        InitValue_Config_1650(37) = 100
        InitValue_Config_1650(38) = 90
        InitValue_Config_1650(39) = 80
        InitValue_Config_1650(40) = 60
        InitValue_Config_1650(41) = 40
        InitValue_Config_1650(42) = 20
        InitValue_Config_1650(43) = 0
        InitValue_Config_1650(44) = 0
        InitValue_Config_1650(45) = 0
        InitValue_Config_1650(46) = 6000
        InitValue_Config_1650(47) = 100
        InitValue_Config_1650(48) = 1
        InitValue_Config_1650(49) = 0
        InitValue_Config_1650(50) = 0
        InitValue_Config_1650(51) = 100
        InitValue_Config_1650(52) = 90
        InitValue_Config_1650(53) = 50
        InitValue_Config_1650(54) = 1
        InitValue_Config_1650(55) = 0
        InitValue_Config_1650(56) = 90
        InitValue_Config_1650(57) = 80
        InitValue_Config_1650(58) = 50
        InitValue_Config_1650(59) = 1
        InitValue_Config_1650(60) = 0
        InitValue_Config_1650(61) = 10
        InitValue_Config_1650(62) = 20
        InitValue_Config_1650(63) = 50
        InitValue_Config_1650(64) = 1
        InitValue_Config_1650(65) = 0
        InitValue_Config_1650(66) = 20
        InitValue_Config_1650(67) = 30
        InitValue_Config_1650(68) = 50
        InitValue_Config_1650(69) = 1
        InitValue_Config_1650(70) = 0
        InitValue_Config_1650(71) = 21
        InitValue_Config_1650(72) = 28
        InitValue_Config_1650(73) = 39
        InitValue_Config_1650(74) = 56
        InitValue_Config_1650(75) = 116
        InitValue_Config_1650(76) = 258
        InitValue_Config_1650(77) = 300
        InitValue_Config_1650(78) = 140
        InitValue_Config_1650(79) = 110
        InitValue_Config_1650(80) = 100
        InitValue_Config_1650(81) = 90
        InitValue_Config_1650(82) = 80
        InitValue_Config_1650(83) = 60
        InitValue_Config_1650(84) = 40
        InitValue_Config_1650(85) = 20
        ' Words 86 to 89 are two pairs of 100, 500 and have no mirror in the first half.
        InitValue_Config_1650(86) = 100
        InitValue_Config_1650(87) = 500
        InitValue_Config_1650(88) = 100
        InitValue_Config_1650(89) = 500

        ' Covers all 20 groups of 6 words, which is all 120 words of the block, before individual
        ' groups are changed below.
        For i As Integer = 0 To 19
            ' Word 4 of each group is set to 20 and the other five words to 0. After the loop,
            ' only word 0 of groups 0 to 5 is changed.
            InitValue_Config_1800(0 + 6 * i) = 0
            InitValue_Config_1800(1 + 6 * i) = 0
            InitValue_Config_1800(2 + 6 * i) = 0
            InitValue_Config_1800(3 + 6 * i) = 0
            InitValue_Config_1800(4 + 6 * i) = 20
            InitValue_Config_1800(5 + 6 * i) = 0
        Next

        ' These overrides have to follow the loop above, which would otherwise reset them to 0.
        ' They set the first word of groups 0 to 5, at offsets 0, 6, 12, 18, 24 and 30.
        InitValue_Config_1800(0) = 2
        ' These six first words are the ones that the first selectindex loop at the end of the
        ' routine reads, at index 0 + i * 6 for i = 0 to 5. Groups 6 to 19 still hold 0 in that
        ' word.
        InitValue_Config_1800(6) = 25
        InitValue_Config_1800(12) = 28
        InitValue_Config_1800(18) = 29
        InitValue_Config_1800(24) = 8
        InitValue_Config_1800(30) = 9
        ' 20 groups of 4 words make up the 80-word block. Only words 0 and 1 of each group are
        ' set, so words 2 and 3 keep their previous value.
        For i As Integer = 0 To 19
            InitValue_Config_1950(0 + 4 * i) = 0
            InitValue_Config_1950(1 + 4 * i) = 500
        Next
        ' Replaces the 500 written above in word 1 of groups 0 to 6, at offsets 1, 5, 9 and so on
        ' up to 25. These lines must stay after the loop.
        InitValue_Config_1950(1) = 507
        InitValue_Config_1950(5) = 508
        InitValue_Config_1950(9) = 501
        InitValue_Config_1950(13) = 502
        InitValue_Config_1950(17) = 562
        InitValue_Config_1950(21) = 505
        ' Group 6 is the last group changed. Word 1 of groups 7 to 19, at offsets 29 to 77, keeps
        ' the 500 written by the loop.
        InitValue_Config_1950(25) = 506

        ' Four records of 7 words make up the 28-word block. They differ only in their first word.
        InitValue_Config_2050(0) = 1
        InitValue_Config_2050(1) = 0
        InitValue_Config_2050(2) = 0
        InitValue_Config_2050(3) = 40
        InitValue_Config_2050(4) = 200
        InitValue_Config_2050(5) = 0
        InitValue_Config_2050(6) = 500
        ' Across the four records at 0, 7, 14 and 21, the first words run 1, 2, 0, 0. Words 1 to 6
        ' of every record are 0, 0, 40, 200, 0, 500.
        InitValue_Config_2050(7) = 2
        InitValue_Config_2050(8) = 0
        InitValue_Config_2050(9) = 0
        InitValue_Config_2050(10) = 40
        InitValue_Config_2050(11) = 200
        InitValue_Config_2050(12) = 0
        InitValue_Config_2050(13) = 500
        InitValue_Config_2050(14) = 0
        InitValue_Config_2050(15) = 0
        InitValue_Config_2050(16) = 0
        InitValue_Config_2050(17) = 40
        InitValue_Config_2050(18) = 200
        InitValue_Config_2050(19) = 0
        InitValue_Config_2050(20) = 500
        InitValue_Config_2050(21) = 0
        InitValue_Config_2050(22) = 0
        InitValue_Config_2050(23) = 0
        InitValue_Config_2050(24) = 40
        InitValue_Config_2050(25) = 200
        InitValue_Config_2050(26) = 0
        InitValue_Config_2050(27) = 500

        ' The 11 words contain three equal pairs, 30 and 30 at 0 to 1, 50 and 50 at 3 to 4, and
        ' 100 and 100 at 6 to 7, each followed by a single word. The block ends with 1, 1 at 9 and
        ' 10.
        InitValue_Config_2100(0) = 30
        InitValue_Config_2100(1) = 30
        InitValue_Config_2100(2) = 0
        InitValue_Config_2100(3) = 50
        InitValue_Config_2100(4) = 50
        InitValue_Config_2100(5) = 1
        InitValue_Config_2100(6) = 100
        InitValue_Config_2100(7) = 100
        InitValue_Config_2100(8) = 5
        InitValue_Config_2100(9) = 1
        InitValue_Config_2100(10) = 1
        '2200
        InitValue_Config_2200(0) = 0
        InitValue_Config_2200(1) = 1
        InitValue_Config_2200(2) = 0
        InitValue_Config_2200(3) = 318
        InitValue_Config_2200(4) = 1
        InitValue_Config_2200(5) = 1
        InitValue_Config_2200(6) = 2
        InitValue_Config_2200(7) = 1
        InitValue_Config_2200(8) = 2
        InitValue_Config_2200(9) = 0
        InitValue_Config_2200(10) = 1
        InitValue_Config_2200(11) = 240
        ' Four 5-word records start at 12, 17, 22 and 27. The first two share 1200, 1150, 600 and
        ' the second two share 850, 900, 600. In each pair the first word goes 1 and then 0, and
        ' every record ends with 1.
        InitValue_Config_2200(12) = 1
        InitValue_Config_2200(13) = 1200
        InitValue_Config_2200(14) = 1150
        InitValue_Config_2200(15) = 600
        InitValue_Config_2200(16) = 1
        InitValue_Config_2200(17) = 0
        InitValue_Config_2200(18) = 1200
        InitValue_Config_2200(19) = 1150
        InitValue_Config_2200(20) = 600
        InitValue_Config_2200(21) = 1
        InitValue_Config_2200(22) = 1
        InitValue_Config_2200(23) = 850
        InitValue_Config_2200(24) = 900
        InitValue_Config_2200(25) = 600
        InitValue_Config_2200(26) = 1
        InitValue_Config_2200(27) = 0
        InitValue_Config_2200(28) = 850
        InitValue_Config_2200(29) = 900
        InitValue_Config_2200(30) = 600
        InitValue_Config_2200(31) = 1
        ' Eight 3-word runs of 0, 50, 1 fill words 32 to 55 exactly.
        InitValue_Config_2200(32) = 0
        InitValue_Config_2200(33) = 50
        InitValue_Config_2200(34) = 1
        InitValue_Config_2200(35) = 0
        InitValue_Config_2200(36) = 50
        InitValue_Config_2200(37) = 1
        InitValue_Config_2200(38) = 0
        InitValue_Config_2200(39) = 50
        InitValue_Config_2200(40) = 1
        InitValue_Config_2200(41) = 0
        InitValue_Config_2200(42) = 50
        InitValue_Config_2200(43) = 1
        InitValue_Config_2200(44) = 0
        InitValue_Config_2200(45) = 50
        InitValue_Config_2200(46) = 1
        InitValue_Config_2200(47) = 0
        InitValue_Config_2200(48) = 50
        InitValue_Config_2200(49) = 1
        InitValue_Config_2200(50) = 0
        InitValue_Config_2200(51) = 50
        InitValue_Config_2200(52) = 1
        InitValue_Config_2200(53) = 0
        InitValue_Config_2200(54) = 50
        InitValue_Config_2200(55) = 1
        InitValue_Config_2200(56) = 1
        InitValue_Config_2200(57) = 0
        InitValue_Config_2200(58) = 0
        InitValue_Config_2200(59) = 0
        InitValue_Config_2200(60) = 1
        ' Words 61 to 68 equal words 8 to 15 of the 2700 block in all but their second word, which
        ' is 36864 here and 48128 there. Values such as 43200, 36864 and 65535 are above 32767, so
        ' they fit only because the arrays are UInt16. 65535 is the largest value a word can hold.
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
        ' Word 75 is filled near the end of this routine, not here.
        InitValue_Config_2200(76) = 2 ' NTF
        InitValue_Config_2200(77) = 0
        InitValue_Config_2200(78) = 0
        InitValue_Config_2200(79) = 0
        InitValue_Config_2200(80) = 0
        InitValue_Config_2200(81) = 0
        InitValue_Config_2200(82) = 0
        InitValue_Config_2200(83) = 0
        InitValue_Config_2200(84) = 0
        InitValue_Config_2200(85) = 0
        InitValue_Config_2200(86) = 0
        InitValue_Config_2200(87) = 0
        InitValue_Config_2200(88) = 0
        InitValue_Config_2200(89) = 2 ' NTF
        InitValue_Config_2200(90) = 0
        InitValue_Config_2200(91) = 0
        InitValue_Config_2200(92) = 0
        InitValue_Config_2200(93) = 0
        InitValue_Config_2200(94) = 0
        InitValue_Config_2200(95) = 0
        InitValue_Config_2200(96) = 0
        InitValue_Config_2200(97) = 0
        InitValue_Config_2200(98) = 0
        InitValue_Config_2200(99) = 0
        InitValue_Config_2200(100) = 0
        InitValue_Config_2200(101) = 0
        InitValue_Config_2200(102) = 0
        InitValue_Config_2200(103) = 1
        InitValue_Config_2200(104) = 0
        InitValue_Config_2200(105) = 0
        InitValue_Config_2200(106) = 2847
        InitValue_Config_2200(107) = 10
        InitValue_Config_2200(108) = 1
        InitValue_Config_2200(109) = 1

        '2400

        InitValue_Config_2400(0) = 100
        InitValue_Config_2400(1) = 50
        InitValue_Config_2400(2) = 20
        InitValue_Config_2400(3) = 10
        InitValue_Config_2400(4) = 10
        InitValue_Config_2400(5) = 0
        InitValue_Config_2400(6) = 600
        InitValue_Config_2400(7) = 1
        InitValue_Config_2400(8) = 10
        InitValue_Config_2400(9) = 1
        InitValue_Config_2400(10) = 0
        InitValue_Config_2400(11) = 1
        InitValue_Config_2400(12) = 0
        InitValue_Config_2400(13) = 200
        ' Five 7-word runs of 20, 20, 0, 2000, 100, 10, 10 start at 14, 21, 29, 41 and 48. An
        ' extra 20 at word 28 and the words 36 to 40 between them make the gaps 7, 8, 12 and 7,
        ' not one fixed stride.
        InitValue_Config_2400(14) = 20
        InitValue_Config_2400(15) = 20
        InitValue_Config_2400(16) = 0
        InitValue_Config_2400(17) = 2000
        InitValue_Config_2400(18) = 100
        InitValue_Config_2400(19) = 10
        InitValue_Config_2400(20) = 10
        InitValue_Config_2400(21) = 20
        InitValue_Config_2400(22) = 20
        InitValue_Config_2400(23) = 0
        InitValue_Config_2400(24) = 2000
        InitValue_Config_2400(25) = 100
        InitValue_Config_2400(26) = 10
        InitValue_Config_2400(27) = 10
        InitValue_Config_2400(28) = 20
        InitValue_Config_2400(29) = 20
        InitValue_Config_2400(30) = 20
        InitValue_Config_2400(31) = 0
        InitValue_Config_2400(32) = 2000
        InitValue_Config_2400(33) = 100
        InitValue_Config_2400(34) = 10
        InitValue_Config_2400(35) = 10
        ' Words 36 to 40, 1, 0, 1, 0, 200, repeat words 9 to 13 value for value.
        InitValue_Config_2400(36) = 1
        InitValue_Config_2400(37) = 0
        InitValue_Config_2400(38) = 1
        InitValue_Config_2400(39) = 0
        InitValue_Config_2400(40) = 200
        InitValue_Config_2400(41) = 20
        InitValue_Config_2400(42) = 20
        InitValue_Config_2400(43) = 0
        InitValue_Config_2400(44) = 2000
        InitValue_Config_2400(45) = 100
        InitValue_Config_2400(46) = 10
        InitValue_Config_2400(47) = 10
        InitValue_Config_2400(48) = 20
        InitValue_Config_2400(49) = 20
        InitValue_Config_2400(50) = 0
        InitValue_Config_2400(51) = 2000
        InitValue_Config_2400(52) = 100
        InitValue_Config_2400(53) = 10
        InitValue_Config_2400(54) = 10
        InitValue_Config_2400(55) = 0
        InitValue_Config_2400(56) = 600
        InitValue_Config_2400(57) = 0
        InitValue_Config_2400(58) = 0
        InitValue_Config_2400(59) = 1
        InitValue_Config_2400(60) = 16
        InitValue_Config_2400(61) = 0
        InitValue_Config_2400(62) = 0
        InitValue_Config_2400(63) = 0
        InitValue_Config_2400(64) = 50
        InitValue_Config_2400(65) = 0
        InitValue_Config_2400(66) = 80
        InitValue_Config_2400(67) = 60
        InitValue_Config_2400(68) = 50
        InitValue_Config_2400(69) = 80
        InitValue_Config_2400(70) = 0
        InitValue_Config_2400(71) = 90
        InitValue_Config_2400(72) = 30
        InitValue_Config_2400(73) = 30
        InitValue_Config_2400(74) = 100
        InitValue_Config_2400(75) = 50
        InitValue_Config_2400(76) = 50
        InitValue_Config_2400(77) = 100
        InitValue_Config_2400(78) = 0
        InitValue_Config_2400(79) = 1
        InitValue_Config_2400(80) = 0
        InitValue_Config_2400(81) = 1
        InitValue_Config_2400(82) = 300
        InitValue_Config_2400(83) = 300
        InitValue_Config_2400(84) = 600
        InitValue_Config_2400(85) = 0
        InitValue_Config_2400(86) = 1000
        InitValue_Config_2400(87) = 1000
        InitValue_Config_2400(88) = 500
        ' Word 89 is skipped here and keeps its previous value.
        InitValue_Config_2400(90) = 16
        ' Words 91 to 96 run 1, 3, 6, 12, 24, 48. From word 93 on, each word is double the one
        ' before.
        InitValue_Config_2400(91) = 1
        InitValue_Config_2400(92) = 3
        InitValue_Config_2400(93) = 6
        InitValue_Config_2400(94) = 12
        InitValue_Config_2400(95) = 24
        InitValue_Config_2400(96) = 48
        InitValue_Config_2400(97) = 0
        InitValue_Config_2400(98) = 15
        InitValue_Config_2400(99) = 17
        ' Words 100 to 114 are fifteen zeros in a row.
        InitValue_Config_2400(100) = 0
        InitValue_Config_2400(101) = 0
        InitValue_Config_2400(102) = 0
        InitValue_Config_2400(103) = 0
        InitValue_Config_2400(104) = 0
        InitValue_Config_2400(105) = 0
        InitValue_Config_2400(106) = 0
        InitValue_Config_2400(107) = 0
        InitValue_Config_2400(108) = 0
        InitValue_Config_2400(109) = 0
        InitValue_Config_2400(110) = 0
        InitValue_Config_2400(111) = 0
        InitValue_Config_2400(112) = 0
        InitValue_Config_2400(113) = 0
        InitValue_Config_2400(114) = 0
        InitValue_Config_2400(115) = 50
        InitValue_Config_2400(116) = 1200
        InitValue_Config_2400(117) = 0
        InitValue_Config_2400(118) = 1
        InitValue_Config_2400(119) = 1000
        InitValue_Config_2400(120) = 1000
        ' Word 121 is skipped here and keeps its previous value.
        InitValue_Config_2400(122) = 0
        InitValue_Config_2400(123) = 1010
        InitValue_Config_2400(124) = 1000
        InitValue_Config_2400(125) = 0
        InitValue_Config_2400(126) = 1010
        InitValue_Config_2400(127) = 1000
        InitValue_Config_2400(128) = 0
        InitValue_Config_2400(129) = 0
        InitValue_Config_2400(130) = 0
        InitValue_Config_2400(131) = 300
        InitValue_Config_2400(132) = 0
        ' After 80 and 98 at words 133 and 134, words 135 to 138 and 139 to 142 are two identical
        ' runs of 5, 5, 95, 5.
        InitValue_Config_2400(133) = 80
        InitValue_Config_2400(134) = 98
        InitValue_Config_2400(135) = 5
        InitValue_Config_2400(136) = 5
        InitValue_Config_2400(137) = 95
        InitValue_Config_2400(138) = 5
        InitValue_Config_2400(139) = 5
        InitValue_Config_2400(140) = 5
        InitValue_Config_2400(141) = 95
        InitValue_Config_2400(142) = 5
        InitValue_Config_2400(143) = 100
        InitValue_Config_2400(144) = 100
        InitValue_Config_2400(145) = 100
        InitValue_Config_2400(146) = 1023
        InitValue_Config_2400(147) = 100
        InitValue_Config_2400(148) = 160
        InitValue_Config_2400(149) = 0
        InitValue_Config_2400(150) = 600
        ' All four words of the 2600 block are written here, and nothing later changes them.
        InitValue_Config_2600(0) = 0
        InitValue_Config_2600(1) = 0
        InitValue_Config_2600(2) = 30
        InitValue_Config_2600(3) = 1
        ' Words 0 to 7 of the 2700 block are single values. Words 8 to 15 are the run that matches
        ' words 61 to 68 of the 2200 block apart from word 9.
        InitValue_Config_2700(0) = 1
        InitValue_Config_2700(1) = 0
        InitValue_Config_2700(2) = 0
        InitValue_Config_2700(3) = 300
        InitValue_Config_2700(4) = 10
        InitValue_Config_2700(5) = 2
        InitValue_Config_2700(6) = 0
        InitValue_Config_2700(7) = 1
        InitValue_Config_2700(8) = 43200
        InitValue_Config_2700(9) = 48128
        InitValue_Config_2700(10) = 65535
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
        InitValue_Config_2700(34) = 0
        InitValue_Config_2700(35) = 0
        InitValue_Config_2700(36) = 0
        InitValue_Config_2700(37) = 0
        InitValue_Config_2700(38) = 0
        InitValue_Config_2700(39) = 0
        InitValue_Config_2700(40) = 0
        InitValue_Config_2700(41) = 0
        InitValue_Config_2700(42) = 0
        ' Words 21, 22 and 25 to 33 of this block are never written and keep their previous value.
        ' The order of the lines within the block does not matter.
        InitValue_Config_2700(23) = 1
        InitValue_Config_2700(24) = 3
        ' Sets all 80 words to the same value.
        For i As Integer = 0 To 79
            InitValue_Config_2900(i) = 500
        Next
    
        ' Every word holds its own index, 0 to 494, across the full 495-word block.
        For i As Integer = 0 To 494
            ' The loop variable is Integer and the words are UInt16. The largest value stored is
            ' 494, so the narrowing assignment never overflows.
            InitValue_Config_3000(i) = i
        Next

        ' 16 groups of 6 words cover all 96 words in each of the two blocks, which share one
        ' layout.
        For i As Integer = 0 To 15
            ' The pattern is the same as the 1800 block: word 4 of each group is 20 and the rest
            ' are 0. Word 0 of each group is what the selectindex loops at the end read for
            ' indices 20 to 51, so every one of those reads lands on a word that holds 0 here.
            InitValue_Config_4000(0 + 6 * i) = 0
            InitValue_Config_4000(1 + 6 * i) = 0
            InitValue_Config_4000(2 + 6 * i) = 0
            InitValue_Config_4000(3 + 6 * i) = 0
            InitValue_Config_4000(4 + 6 * i) = 20
            InitValue_Config_4000(5 + 6 * i) = 0
            InitValue_Config_4100(0 + 6 * i) = 0
            InitValue_Config_4100(1 + 6 * i) = 0
            InitValue_Config_4100(2 + 6 * i) = 0
            InitValue_Config_4100(3 + 6 * i) = 0
            InitValue_Config_4100(4 + 6 * i) = 20
            InitValue_Config_4100(5 + 6 * i) = 0
        Next

        ' Only words 0 and 1 of each 4-word group are written. Words 2 and 3 in both blocks keep
        ' their previous value.
        For i As Integer = 0 To 15
            InitValue_Config_4200(0 + 4 * i) = 0
            InitValue_Config_4200(1 + 4 * i) = 0
            InitValue_Config_4300(0 + 4 * i) = 0
            InitValue_Config_4300(1 + 4 * i) = 0
        Next

        ' All four words of each of the 16 groups are written, so every word of both 64-word
        ' blocks is zeroed.
        For i As Integer = 0 To 15
            InitValue_Config_4400(0 + 4 * i) = 0
            InitValue_Config_4400(1 + 4 * i) = 0
            InitValue_Config_4400(2 + 4 * i) = 0
            InitValue_Config_4400(3 + 4 * i) = 0
            InitValue_Config_4500(0 + 4 * i) = 0
            InitValue_Config_4500(1 + 4 * i) = 0
            InitValue_Config_4500(2 + 4 * i) = 0
            InitValue_Config_4500(3 + 4 * i) = 0
        Next

        ' 5 groups of 26 words cover the whole 130-word block.
        For i As Integer = 0 To 4
            InitValue_Config_4600(0 + 26 * i) = 0
            InitValue_Config_4600(1 + 26 * i) = 0
            InitValue_Config_4600(2 + 26 * i) = 0
            InitValue_Config_4600(3 + 26 * i) = 0
            InitValue_Config_4600(4 + 26 * i) = 0
            InitValue_Config_4600(5 + 26 * i) = 0
            InitValue_Config_4600(6 + 26 * i) = 0
            InitValue_Config_4600(7 + 26 * i) = 0
            InitValue_Config_4600(8 + 26 * i) = 0
            InitValue_Config_4600(9 + 26 * i) = 0
            InitValue_Config_4600(10 + 26 * i) = 0
            InitValue_Config_4600(11 + 26 * i) = 0
            InitValue_Config_4600(12 + 26 * i) = 0
            InitValue_Config_4600(13 + 26 * i) = 0
            InitValue_Config_4600(14 + 26 * i) = 0
            InitValue_Config_4600(15 + 26 * i) = 0
            InitValue_Config_4600(16 + 26 * i) = 0
            InitValue_Config_4600(17 + 26 * i) = 0
            InitValue_Config_4600(18 + 26 * i) = 0
            InitValue_Config_4600(19 + 26 * i) = 0
            InitValue_Config_4600(20 + 26 * i) = 0
            InitValue_Config_4600(21 + 26 * i) = 0
            InitValue_Config_4600(22 + 26 * i) = 0
            InitValue_Config_4600(23 + 26 * i) = 0
            InitValue_Config_4600(24 + 26 * i) = 0
            InitValue_Config_4600(25 + 26 * i) = 0
        Next
        ' 10 groups of 5 words cover the whole 50-word block.
        For i As Integer = 0 To 9
            InitValue_Config_4680(0 + 5 * i) = 0
            InitValue_Config_4680(1 + 5 * i) = 0
            InitValue_Config_4680(2 + 5 * i) = 0
            InitValue_Config_4680(3 + 5 * i) = 0
            InitValue_Config_4680(4 + 5 * i) = 0
        Next
        ' The same identity values, 0 to 99, go into both the block and CustomBusList, so
        ' CustomBusList must hold at least 100 entries.
        For i As Integer = 0 To 99
            InitValue_Config_4800(i) = i
            CustomBusList(i) = i
        Next

        ' This is the one word of the module block that the sequential writes above skip. Without
        ' it, word 75 would keep its previous value.
        InitValue_Config_2200(75) = 0
        ' Only words 30 to 71 are written. Words 0 to 29, 72 and 73 keep their previous value.
        InitValue_Config_9500(30) = 2
        ' Words 30 to 42 and 43 to 55 are two 13-word runs, each a 2 followed by twelve zeros.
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
        ' Words 56 to 64 are three 3-word runs. Each run ends with 12339, 12336, and the first
        ' words step down by one: 12600, 12599, 12598.
        InitValue_Config_9500(56) = 12600
        InitValue_Config_9500(57) = 12339
        InitValue_Config_9500(58) = 12336
        InitValue_Config_9500(59) = 12599
        InitValue_Config_9500(60) = 12339
        InitValue_Config_9500(61) = 12336
        InitValue_Config_9500(62) = 12598
        InitValue_Config_9500(63) = 12339
        InitValue_Config_9500(64) = 12336
        InitValue_Config_9500(65) = 0
        InitValue_Config_9500(66) = 0
        InitValue_Config_9500(67) = 0
        InitValue_Config_9500(68) = 0
        InitValue_Config_9500(69) = 0
        InitValue_Config_9500(70) = 0
        InitValue_Config_9500(71) = 0
        ' Zeros all 256 words of both blocks before word 0 is set below. Swapping the order would
        ' wipe out those two values.
        For i As Integer = 0 To 255
            InitValue_Config_5000(i) = 0
            InitValue_Config_5500(i) = 0
        Next


        ' Only word 0 of each block differs from zero.
        InitValue_Config_5000(0) = 317
        ' Both writes come after the zeroing loop, so these are the only nonzero words in the two
        ' blocks.
        InitValue_Config_5500(0) = 316
        ' Both loops are bounded by String_C.Length, so String_E must have at least as many
        ' entries. 170 labels times 15 words fills exactly the 2550 words of each string block,
        ' and every word of both blocks is rewritten on each call.
        For i As Integer = 0 To String_C.Length - 1
            ' Label i is written at words i * 15 to i * 15 + 14. For i = 65, "AI 1", that is words
            ' 975 to 989. The largest start, 169 * 15 = 2535, fits in initString's Int16 Start
            ' parameter.
            initString(String_E(i), InitValue_Config_20000, i * 15, 15)
        Next
        For i As Integer = 0 To String_C.Length - 1
            ' In UTF-8 each CJK character takes 3 bytes, so the longest Chinese labels, such as
            ' "模拟输入口1", take 5 * 3 + 1 = 16 bytes. That is under the 29-byte limit in initString,
            ' so no label in either list is cut short.
            initString(String_C(i), InitValue_Config_10000, i * 15, 15)
        Next
        ' The count passed here must equal the element count of the array, which is the declared
        ' upper bound plus one: (74) gives 75, (130) gives 131, and so on for each block below.
        BigConfig_1000 = New BigConfig(InitValue_Config_1000, Addr_Config_Mains, 75, "Config_1000")
        ' Each line pairs one array with one Addr_Config_ constant, a word count and a name string
        ' that repeats the array's numeric suffix. The counts must follow the bounds declared at
        ' the top of the module.
        BigConfig_1150 = New BigConfig(InitValue_Config_1150, Addr_Config_Gen, 131, "Config_1150")
        BigConfig_1350 = New BigConfig(InitValue_Config_1350, Addr_Config_GenLoad, 221, "Config_1350")
        BigConfig_1600 = New BigConfig(InitValue_Config_1600, Addr_Config_Timer, 17, "Config_1600")
        BigConfig_1650 = New BigConfig(InitValue_Config_1650, Addr_Config_SimulationInput, 90, "Config_1650")
        BigConfig_1800 = New BigConfig(InitValue_Config_1800, Addr_Config_Input, 120, "Config_1800")
        BigConfig_1950 = New BigConfig(InitValue_Config_1950, Addr_Config_Output, 80, "Config_1950")
        BigConfig_2050 = New BigConfig(InitValue_Config_2050, Addr_Config_SimulationOutput, 28, "Config_2050")
        BigConfig_2100 = New BigConfig(InitValue_Config_2100, Addr_Config_Switch, 11, "Config_2100")
        ' Word 75 of this block is assigned earlier in this routine, before this line, so it
        ' already holds 0 when the array is passed here.
        BigConfig_2200 = New BigConfig(InitValue_Config_2200, Addr_Config_Module, 110, "Config_2200")
        BigConfig_2400 = New BigConfig(InitValue_Config_2400, Addr_Config_Sync, 151, "Config_2400")
        BigConfig_2600 = New BigConfig(InitValue_Config_2600, Addr_Config_NTMachine, 4, "Config_2600")
        BigConfig_2700 = New BigConfig(InitValue_Config_2700, Addr_Config_Show, 43, "Config_2700")
        ' 495 matches the identity loop that wrote 0 to 494 into this block.
        BigConfig_3000 = New BigConfig(InitValue_Config_3000, Addr_Config_UseDefine, 495, "Config_3000")
        BigConfig_4000 = New BigConfig(InitValue_Config_4000, Addr_Config_DIN16_1, 96, "Config_4000")
        BigConfig_4100 = New BigConfig(InitValue_Config_4100, Addr_Config_DIN16_2, 96, "Config_4100")
        BigConfig_4200 = New BigConfig(InitValue_Config_4200, Addr_Config_DOUT16_1, 64, "Config_4200")
        BigConfig_4300 = New BigConfig(InitValue_Config_4300, Addr_Config_DOUT16_2, 64, "Config_4300")
        BigConfig_4400 = New BigConfig(InitValue_Config_4400, Addr_Config_LA16_1, 64, "Config_4400")
        BigConfig_4500 = New BigConfig(InitValue_Config_4500, Addr_Config_LA16_2, 64, "Config_4500")
        BigConfig_4600 = New BigConfig(InitValue_Config_4600, Addr_Config_CustomOut, 130, "Config_4600")
        BigConfig_4680 = New BigConfig(InitValue_Config_4680, Addr_Config_CustomTime, 50, "Config_4680")
        ' The count is 100, the same range as the identity loop. CustomBusList received the same
        ' values but is not passed to any BigConfig here.
        BigConfig_4800 = New BigConfig(InitValue_Config_4800, Addr_Config_BusDefine, 100, "Config_4800")
        ' The 5000 and 5500 blocks share the size 256 and were zeroed together. They differ only
        ' in word 0.
        BigConfig_5000 = New BigConfig(InitValue_Config_5000, Addr_Config_UseConfig1, 256, "Config_5000")
        BigConfig_5500 = New BigConfig(InitValue_Config_5500, Addr_Config_UseConfig2, 256, "Config_5500")
        ' This routine writes no word of the 6000 and 6100 blocks. Their BigConfig objects get
        ' whatever those arrays hold, which is all zero at first load.
        BigConfig_6000 = New BigConfig(InitValue_Config_6000, Addr_Config_Adjust, 53, "Config_6000")
        BigConfig_6100 = New BigConfig(InitValue_Config_6100, Addr_Config_PLC, 83, "Config_6100")
        ' This block is passed with 74 words even though only words 30 to 71 were set above.
        BigConfig_9500 = New BigConfig(InitValue_Config_9500, Addr_Config_9500, 74, "Config_9500")
        BigConfig_10000 = New BigConfig(InitValue_Config_10000, Addr_Config_StringsCN, 2550, "Config_10000")
        BigConfig_20000 = New BigConfig(InitValue_Config_20000, Addr_Config_StringsEN, 2550, "Config_20000")

        ' Visual Basic identifiers are not case-sensitive, so Bigconfig_2900 with a lowercase c
        ' names the same variable as BigConfig_2900. Its array was filled with 500 earlier in this
        ' routine.
        Bigconfig_2900 = New BigConfig(InitValue_Config_2900, Addr_Config_UseDefineBit, 80, "Config_2900")
        ' Reads back the first word of each of the 20 six-word groups in the input block. It has
        ' to run after BigConfig_1800 is built, or ConfigList is not available.
        For i As Integer = 0 To 19
            ' For i = 0 to 5 the index lands on words 0, 6, 12, 18, 24 and 30 of the array, which
            ' were set to 2, 25, 28, 29, 8 and 9. For i = 6 to 19 it lands on words that hold 0.
            selectindex(i) = BigConfig_1800.ConfigList(0 + i * 6).IndataValue
        Next
        ' selectindex 20 to 35 take the first word of the 16 groups of BigConfig_4000, offset by
        ' 20, so i = 20 reads group 0.
        For i As Integer = 20 To 35
            ' For i = 20 the list index is 0, and for i = 35 it is 15 * 6 = 90, the first word of
            ' the last group in the 96-word block.
            selectindex(i) = BigConfig_4000.ConfigList(0 + (i - 20) * 6).IndataValue
        Next
        ' selectindex 36 to 51 take the same word from the 16 groups of BigConfig_4100, so
        ' selectindex needs at least 52 entries.
        For i As Integer = 36 To 51
            ' For i = 51 the list index is 15 * 6 = 90 as well. This loop and the one above read
            ' the same group positions from two separate blocks.
            selectindex(i) = BigConfig_4100.ConfigList(0 + (i - 36) * 6).IndataValue
        Next

    End Sub
    ''' <summary>
    ''' Writes one label into a fixed-width field of Length words, UTF-8 encoded and zero-filled.
    ''' Start is Int16, so the caller's offset must stay below 32768.
    ''' </summary>
    Sub initString(ByVal str As String, ByRef Config() As UInt16, ByVal Start As Int16, Optional ByVal Length As Int16 = 15)
        ' A Nothing label returns without writing, leaving the target words as they were rather
        ' than clearing them.
        If str Is Nothing Then Return
        ' Trims first, so an all-space label ends up empty, the text loop never runs, and the
        ' whole field is written as zeros.
        str = str.Trim()
        ' Holds the encoded text bytes. Its Count is checked against Length * 2 before each
        ' character is added.
        Dim list As New List(Of Byte)
        ' GetBytes returns only the encoded characters and never a byte order mark, so the field
        ' starts with the text itself.
        Dim UTF8Ed As New UTF8Encoding
        ' Mid counts from 1, so i starts at 1 and ends at the trimmed length. The UInt16 counter
        ' easily covers the label lengths used here.
        For i As UInt16 = 1 To str.Length
            ' Encodes one character at a time so a multi-byte UTF-8 sequence is either kept whole
            ' or left out, never cut in half at the field boundary.
            Dim bytes As Byte() = UTF8Ed.GetBytes(Mid(str, i, 1))
            ' Stops at the first character whose UTF-8 bytes would fill all Length * 2 bytes, so
            ' at most Length * 2 - 1 bytes of text are kept and at least one zero byte always ends
            ' the field. With Length 15 that is 29 bytes. A CJK character takes 3 bytes, so a
            ' tenth one would bring the total to 30 and is dropped. Any shorter characters after
            ' that point are dropped too, because the loop exits instead of skipping.
            If (bytes.Length + list.Count >= Length * 2) Then
                Exit For
            End If
            ' Bytes are added only after the check passes, so list.Count stays at or below Length
            ' * 2 - 1. For "输入口1", three 3-byte characters and one 1-byte digit give 10 bytes,
            ' which the padding loop then extends to 30.
            list.AddRange(bytes)
        Next
        ' Pads with zero bytes up to Length * 2 so every pair of bytes exists for the packing loop
        ' below. Short or empty text leaves the rest of the field all zero.
        For i As UInt16 = list.Count + 1 To Length * 2
            ' When list.Count is already 29 with Length 15, this loop runs once, for i = 30. The
            ' counter's value is not used, only the number of passes.
            list.Add(0)
        Next
        ' Writes exactly Length words from Start on, so Config must hold at least Start + Length
        ' elements or this throws.
        For i As Integer = 0 To Length - 1
            ' Packs bytes 2i and 2i+1 into one word in host byte order, which is little-endian on
            ' Windows, so the first byte of each pair is the low byte. For example, "AI 1" gives
            ' 0x4941, 0x3120, then thirteen zero words.
            Config(Start + i) = System.BitConverter.ToUInt16(list.ToArray(), i * 2)
        Next
    End Sub
End Module
