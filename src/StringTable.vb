Imports System.Runtime.InteropServices

<StructLayout(LayoutKind.Auto, CharSet:=CharSet.Auto)>
Partial Friend Class StringTable
    ''' <summary>
    ''' Interface texts live in one UTF-8 byte array, and each GetStringN method returns the text
    ''' stored in a fixed byte range of it. A text is decoded on its first request, and the result
    ''' is reused for every later request.
    ''' </summary>
    Friend Shared EncodedData As Byte() = New Byte(5476) {}
    ''' <summary>
    ''' Cache is indexed by the same number as the getter name. Its valid indices run from 0 to 436,
    ''' so it needs a length of at least 437.
    ''' </summary>
    Friend Shared Cache As String() = New String(436) {}

    ''' <summary>
    ''' Decodes count bytes of EncodedData starting at offset, then stores the text in Cache(index).
    ''' </summary>
    Private Shared Function DecodeAndCache(ByVal index As Integer, ByVal offset As Integer, ByVal count As Integer) As String
        ' The count is a number of bytes, not characters. A character outside ASCII takes 2 to 4
        ' bytes in UTF-8, so the returned string's Length can be smaller than count.
        Dim value As String = System.Text.Encoding.UTF8.GetString(EncodedData, offset, count)
        ' The store comes after a successful decode. If decoding throws, the slot stays Nothing,
        ' and the next call for that text tries again.
        Cache(index) = value
        ' The local value is returned rather than Cache(index) read back. This way the caller gets
        ' the string decoded on this call, even if another thread wrote the slot in between.
        Return value
    End Function

    ''' <summary>
    ''' Returns interface texts by number, with each GetStringN reading one fixed byte range of the
    ''' shared UTF-8 array EncodedData. A getter first reads its own Cache slot and calls
    ''' DecodeAndCache only while that slot is Nothing, passing the same index plus its offset and
    ''' byte count; the helper decodes the range, stores the string in the slot and returns it. The
    ''' ranges follow one another in index order, each offset being the previous offset plus the
    ''' previous count, and together they run from 0 to 5477, the allocated length of EncodedData,
    ''' with text 35 as the only empty range. No call order is required, but EncodedData must hold
    ''' its final bytes before a text is first requested, because a cached string is not rebuilt
    ''' when the array changes. Cache is shared static state with no locking, so two threads may
    ''' decode the same text at once and both write to its slot. GetString0 itself covers the first
    ''' 16 bytes, offsets 0 to 15.
    ''' </summary>
    Public Shared Function GetString0() As String
        ' The two-argument If evaluates its second operand only when the first is Nothing. Because
        ' of that, DecodeAndCache runs only while the slot is empty, and later calls are just an
        ' array read.
        Return If(Cache(0), DecodeAndCache(0, 0, 16))
    End Function

    ''' <summary>
    ''' This getter reads slot 1 and also passes 1 as the first argument to DecodeAndCache. These
    ''' two numbers must agree, or the getter would fill one slot while checking another and decode
    ''' again on every call.
    ''' </summary>
    Public Shared Function GetString1() As String
        ' Starts at 16, right after text 0's 16 bytes. It spans 17 bytes, so text 2 begins at 16 +
        ' 17 = 33.
        Return If(Cache(1), DecodeAndCache(1, 16, 17))
    End Function

    ''' <summary>
    ''' The If tests the slot only for Nothing. So if any code other than DecodeAndCache puts a
    ''' string in Cache(2), this getter returns that string unchanged and never reads its bytes.
    ''' </summary>
    Public Shared Function GetString2() As String
        ' Starts at 33 and takes 12 bytes, so the next range begins at 45.
        Return If(Cache(2), DecodeAndCache(2, 33, 12))
    End Function

    Public Shared Function GetString3() As String
        ' Text 3 runs from 45 to 51 and ends at 52, where text 4 begins. Shrinking this count
        ' without moving every later offset would leave bytes that no getter reads, and enlarging
        ' it would overlap text 4.
        Return If(Cache(3), DecodeAndCache(3, 45, 7))
    End Function

    Public Shared Function GetString4() As String
        ' Bytes 52 to 57 form text 4. Its end, 52 + 6 = 58, is the start that GetString5 passes.
        Return If(Cache(4), DecodeAndCache(4, 52, 6))
    End Function

    Public Shared Function GetString5() As String
        ' This range has the same 6-byte length as text 4, so it covers 58 to 63 and the next one
        ' begins at 64.
        Return If(Cache(5), DecodeAndCache(5, 58, 6))
    End Function

    Public Shared Function GetString6() As String
        ' A 17-byte range from 64 to 80, and 64 + 17 = 81 is text 7's offset.
        Return If(Cache(6), DecodeAndCache(6, 64, 17))
    End Function

    Public Shared Function GetString7() As String
        ' Covers 81 to 90, so text 8's long range starts at 91, the first byte after this one.
        Return If(Cache(7), DecodeAndCache(7, 81, 10))
    End Function

    Public Shared Function GetString8() As String
        ' A 59-byte range from 91 to 149. Text 9 therefore starts at 150.
        Return If(Cache(8), DecodeAndCache(8, 91, 59))
    End Function

    Public Shared Function GetString9() As String
        ' Starts at 150, right after text 8's 59 bytes. It spans 150 to 155, which leaves 156 for
        ' text 10.
        Return If(Cache(9), DecodeAndCache(9, 150, 6))
    End Function

    Public Shared Function GetString10() As String
        ' Seven bytes from 156 to 162, and 156 + 7 = 163 is where text 11 starts.
        Return If(Cache(10), DecodeAndCache(10, 156, 7))
    End Function

    Public Shared Function GetString11() As String
        ' Offsets 163 to 172. Text 12 picks up at 173.
        Return If(Cache(11), DecodeAndCache(11, 163, 10))
    End Function

    Public Shared Function GetString12() As String
        ' Twelve bytes, 173 through 184, ending where text 13 starts at 185.
        Return If(Cache(12), DecodeAndCache(12, 173, 12))
    End Function

    Public Shared Function GetString13() As String
        Return If(Cache(13), DecodeAndCache(13, 185, 6))
    End Function

    Public Shared Function GetString14() As String
        ' Sixteen bytes, 191 to 206, so text 15 starts at 207.
        Return If(Cache(14), DecodeAndCache(14, 191, 16))
    End Function

    Public Shared Function GetString15() As String
        Return If(Cache(15), DecodeAndCache(15, 207, 6))
    End Function

    Public Shared Function GetString16() As String
        ' Twenty-two bytes from 213 to 234. The next offset is 213 + 22 = 235.
        Return If(Cache(16), DecodeAndCache(16, 213, 22))
    End Function

    Public Shared Function GetString17() As String
        Return If(Cache(17), DecodeAndCache(17, 235, 14))
    End Function

    Public Shared Function GetString18() As String
        ' Sixteen bytes from 249, so text 19 begins at 249 + 16 = 265.
        Return If(Cache(18), DecodeAndCache(18, 249, 16))
    End Function

    Public Shared Function GetString19() As String
        Return If(Cache(19), DecodeAndCache(19, 265, 12))
    End Function

    Public Shared Function GetString20() As String
        Return If(Cache(20), DecodeAndCache(20, 277, 7))
    End Function

    Public Shared Function GetString21() As String
        ' Fourteen bytes from 284 to 297, which makes 298 the start of text 22.
        Return If(Cache(21), DecodeAndCache(21, 284, 14))
    End Function

    Public Shared Function GetString22() As String
        Return If(Cache(22), DecodeAndCache(22, 298, 9))
    End Function

    Public Shared Function GetString23() As String
        Return If(Cache(23), DecodeAndCache(23, 307, 16))
    End Function

    Public Shared Function GetString24() As String
        ' Twelve bytes from 323, and 323 + 12 = 335 opens text 25.
        Return If(Cache(24), DecodeAndCache(24, 323, 12))
    End Function

    Public Shared Function GetString25() As String
        Return If(Cache(25), DecodeAndCache(25, 335, 18))
    End Function

    Public Shared Function GetString26() As String
        ' Twenty-three bytes, 353 to 375. Text 27 starts at 376.
        Return If(Cache(26), DecodeAndCache(26, 353, 23))
    End Function

    Public Shared Function GetString27() As String
        ' Eight bytes, 376 to 383, so text 28's short range starts at 384.
        Return If(Cache(27), DecodeAndCache(27, 376, 8))
    End Function

    Public Shared Function GetString28() As String
        ' Only 3 bytes, from 384 to 386. Since UTF-8 characters can span several bytes, this may
        ' decode to fewer than 3 characters.
        Return If(Cache(28), DecodeAndCache(28, 384, 3))
    End Function

    Public Shared Function GetString29() As String
        ' Begins at 387, right after text 28's 3 bytes, and runs 6 bytes to 392.
        Return If(Cache(29), DecodeAndCache(29, 387, 6))
    End Function

    Public Shared Function GetString30() As String
        ' Bytes 393 to 398. Text 31 follows at 399.
        Return If(Cache(30), DecodeAndCache(30, 393, 6))
    End Function

    Public Shared Function GetString31() As String
        ' Eighteen bytes from 399 to 416, so 417 starts text 32.
        Return If(Cache(31), DecodeAndCache(31, 399, 18))
    End Function

    Public Shared Function GetString32() As String
        ' Here 417 + 7 = 424 gives the offset of text 33.
        Return If(Cache(32), DecodeAndCache(32, 417, 7))
    End Function

    Public Shared Function GetString33() As String
        ' Nine bytes from 424 to 432, ending just before text 34 at 433.
        Return If(Cache(33), DecodeAndCache(33, 424, 9))
    End Function

    Public Shared Function GetString34() As String
        ' Ends at 433 + 5 = 438. Text 35 starts at that same offset.
        Return If(Cache(34), DecodeAndCache(34, 433, 5))
    End Function

    ''' <summary>
    ''' Text 35 decodes to an empty string, and an empty string is not Nothing. After the first
    ''' call, the If returns the cached empty value without calling DecodeAndCache again.
    ''' </summary>
    Public Shared Function GetString35() As String
        ' A count of 0 decodes to an empty string without reading EncodedData, and it holds for
        ' any offset up to the array length.
        Return If(Cache(35), DecodeAndCache(35, 438, 0))
    End Function

    Public Shared Function GetString36() As String
        ' Shares offset 438 with text 35 because text 35 covers no bytes. Its 9 bytes run to 446,
        ' and text 37 starts at 447.
        Return If(Cache(36), DecodeAndCache(36, 438, 9))
    End Function

    Public Shared Function GetString37() As String
        ' Fourteen bytes from 447 to 460. Text 38 begins at 461.
        Return If(Cache(37), DecodeAndCache(37, 447, 14))
    End Function

    Public Shared Function GetString38() As String
        ' Thirty-nine bytes, 461 to 499, so text 39 starts at 500.
        Return If(Cache(38), DecodeAndCache(38, 461, 39))
    End Function

    Public Shared Function GetString39() As String
        ' At 88 bytes, this is the longest range in the table, running from 500 to 587. Text 40
        ' starts at 500 + 88 = 588.
        Return If(Cache(39), DecodeAndCache(39, 500, 88))
    End Function

    Public Shared Function GetString40() As String
        ' Twenty-five bytes from 588 to 612. The next text starts at 613.
        Return If(Cache(40), DecodeAndCache(40, 588, 25))
    End Function

    Public Shared Function GetString41() As String
        ' Here 613 + 19 = 632, where text 42 begins.
        Return If(Cache(41), DecodeAndCache(41, 613, 19))
    End Function

    Public Shared Function GetString42() As String
        ' Eight bytes, 632 to 639, with text 43 following at 640.
        Return If(Cache(42), DecodeAndCache(42, 632, 8))
    End Function

    Public Shared Function GetString43() As String
        Return If(Cache(43), DecodeAndCache(43, 640, 16))
    End Function

    Public Shared Function GetString44() As String
        ' Thirty-one bytes from 656 to 686, and 656 + 31 = 687 is text 45's offset.
        Return If(Cache(44), DecodeAndCache(44, 656, 31))
    End Function

    Public Shared Function GetString45() As String
        Return If(Cache(45), DecodeAndCache(45, 687, 13))
    End Function

    Public Shared Function GetString46() As String
        ' Twenty-one bytes, 700 through 720, which hands 721 to text 47.
        Return If(Cache(46), DecodeAndCache(46, 700, 21))
    End Function

    Public Shared Function GetString47() As String
        Return If(Cache(47), DecodeAndCache(47, 721, 6))
    End Function

    Public Shared Function GetString48() As String
        ' Ten bytes from 727, and 727 + 10 = 737 starts text 49.
        Return If(Cache(48), DecodeAndCache(48, 727, 10))
    End Function

    Public Shared Function GetString49() As String
        Return If(Cache(49), DecodeAndCache(49, 737, 11))
    End Function

    Public Shared Function GetString50() As String
        ' Twenty-nine bytes, 748 to 776. Text 51 follows at 777.
        Return If(Cache(50), DecodeAndCache(50, 748, 29))
    End Function

    Public Shared Function GetString51() As String
        Return If(Cache(51), DecodeAndCache(51, 777, 12))
    End Function

    Public Shared Function GetString52() As String
        ' Seventeen bytes from 789 to 805, so 806 starts text 53.
        Return If(Cache(52), DecodeAndCache(52, 789, 17))
    End Function

    Public Shared Function GetString53() As String
        Return If(Cache(53), DecodeAndCache(53, 806, 8))
    End Function

    Public Shared Function GetString54() As String
        ' Three bytes, 814 to 816. A UTF-8 decode never yields more characters than bytes, so the
        ' result has at most 3 characters, and text 55 starts at 817.
        Return If(Cache(54), DecodeAndCache(54, 814, 3))
    End Function

    Public Shared Function GetString55() As String
        Return If(Cache(55), DecodeAndCache(55, 817, 5))
    End Function

    Public Shared Function GetString56() As String
        Return If(Cache(56), DecodeAndCache(56, 822, 12))
    End Function

    Public Shared Function GetString57() As String
        ' Four bytes at 834 to 837. Text 58 starts at 838.
        Return If(Cache(57), DecodeAndCache(57, 834, 4))
    End Function

    Public Shared Function GetString58() As String
        Return If(Cache(58), DecodeAndCache(58, 838, 7))
    End Function

    Public Shared Function GetString59() As String
        ' Four bytes again, 845 to 848, followed by text 60 at 849.
        Return If(Cache(59), DecodeAndCache(59, 845, 4))
    End Function

    Public Shared Function GetString60() As String
        ' Eighteen bytes, 849 to 866, and 849 + 18 = 867 starts text 61.
        Return If(Cache(60), DecodeAndCache(60, 849, 18))
    End Function

    Public Shared Function GetString61() As String
        Return If(Cache(61), DecodeAndCache(61, 867, 8))
    End Function

    Public Shared Function GetString62() As String
        Return If(Cache(62), DecodeAndCache(62, 875, 9))
    End Function

    Public Shared Function GetString63() As String
        ' Ten bytes from 884 to 893. Text 64 starts at 894.
        Return If(Cache(63), DecodeAndCache(63, 884, 10))
    End Function

    Public Shared Function GetString64() As String
        ' Twenty-five bytes from 894, ending at 918, so text 65 begins at 919.
        Return If(Cache(64), DecodeAndCache(64, 894, 25))
    End Function

    Public Shared Function GetString65() As String
        Return If(Cache(65), DecodeAndCache(65, 919, 16))
    End Function

    Public Shared Function GetString66() As String
        ' Thirty-five bytes, 935 to 969, one of the longer ranges. Text 67 starts at 970.
        Return If(Cache(66), DecodeAndCache(66, 935, 35))
    End Function

    Public Shared Function GetString67() As String
        Return If(Cache(67), DecodeAndCache(67, 970, 8))
    End Function

    Public Shared Function GetString68() As String
        ' Eighteen bytes from 978 to 995. Text 69 opens at 996.
        Return If(Cache(68), DecodeAndCache(68, 978, 18))
    End Function

    Public Shared Function GetString69() As String
        Return If(Cache(69), DecodeAndCache(69, 996, 11))
    End Function

    Public Shared Function GetString70() As String
        ' The offset 1007 equals 996 + 11, the end of text 69. This range takes 10 bytes, up to
        ' 1016.
        Return If(Cache(70), DecodeAndCache(70, 1007, 10))
    End Function

    Public Shared Function GetString71() As String
        Return If(Cache(71), DecodeAndCache(71, 1017, 11))
    End Function

    Public Shared Function GetString72() As String
        ' Twelve bytes from 1028 to 1039, and text 73 starts at 1040.
        Return If(Cache(72), DecodeAndCache(72, 1028, 12))
    End Function

    Public Shared Function GetString73() As String
        Return If(Cache(73), DecodeAndCache(73, 1040, 6))
    End Function

    Public Shared Function GetString74() As String
        Return If(Cache(74), DecodeAndCache(74, 1046, 7))
    End Function

    Public Shared Function GetString75() As String
        ' Twenty-one bytes from 1053 to 1073, and 1053 + 21 = 1074 is the start of text 76.
        Return If(Cache(75), DecodeAndCache(75, 1053, 21))
    End Function

    Public Shared Function GetString76() As String
        Return If(Cache(76), DecodeAndCache(76, 1074, 9))
    End Function

    Public Shared Function GetString77() As String
        Return If(Cache(77), DecodeAndCache(77, 1083, 10))
    End Function

    Public Shared Function GetString78() As String
        ' Fourteen bytes, 1093 to 1106. Text 79 begins at 1107.
        Return If(Cache(78), DecodeAndCache(78, 1093, 14))
    End Function

    Public Shared Function GetString79() As String
        Return If(Cache(79), DecodeAndCache(79, 1107, 7))
    End Function

    Public Shared Function GetString80() As String
        ' Fifteen bytes from 1114, ending at 1128, so text 81 starts at 1129.
        Return If(Cache(80), DecodeAndCache(80, 1114, 15))
    End Function

    Public Shared Function GetString81() As String
        Return If(Cache(81), DecodeAndCache(81, 1129, 10))
    End Function

    Public Shared Function GetString82() As String
        Return If(Cache(82), DecodeAndCache(82, 1139, 9))
    End Function

    Public Shared Function GetString83() As String
        Return If(Cache(83), DecodeAndCache(83, 1148, 11))
    End Function

    Public Shared Function GetString84() As String
        ' Twelve bytes from 1159 to 1170, so 1171 is the next offset.
        Return If(Cache(84), DecodeAndCache(84, 1159, 12))
    End Function

    Public Shared Function GetString85() As String
        Return If(Cache(85), DecodeAndCache(85, 1171, 7))
    End Function

    Public Shared Function GetString86() As String
        Return If(Cache(86), DecodeAndCache(86, 1178, 10))
    End Function

    Public Shared Function GetString87() As String
        ' Four bytes, 1188 to 1191, so text 88 starts at 1192.
        Return If(Cache(87), DecodeAndCache(87, 1188, 4))
    End Function

    Public Shared Function GetString88() As String
        Return If(Cache(88), DecodeAndCache(88, 1192, 7))
    End Function

    Public Shared Function GetString89() As String
        Return If(Cache(89), DecodeAndCache(89, 1199, 11))
    End Function

    Public Shared Function GetString90() As String
        ' Eight bytes from 1210 to 1217. Text 91 follows at 1218.
        Return If(Cache(90), DecodeAndCache(90, 1210, 8))
    End Function

    Public Shared Function GetString91() As String
        Return If(Cache(91), DecodeAndCache(91, 1218, 9))
    End Function

    Public Shared Function GetString92() As String
        Return If(Cache(92), DecodeAndCache(92, 1227, 12))
    End Function

    Public Shared Function GetString93() As String
        ' Thirty-eight bytes, 1239 to 1276, and 1239 + 38 = 1277 starts text 94.
        Return If(Cache(93), DecodeAndCache(93, 1239, 38))
    End Function

    Public Shared Function GetString94() As String
        Return If(Cache(94), DecodeAndCache(94, 1277, 11))
    End Function

    Public Shared Function GetString95() As String
        ' Twenty-six bytes from 1288 to 1313. Text 96 begins at 1314.
        Return If(Cache(95), DecodeAndCache(95, 1288, 26))
    End Function

    Public Shared Function GetString96() As String
        Return If(Cache(96), DecodeAndCache(96, 1314, 15))
    End Function

    Public Shared Function GetString97() As String
        ' Twenty-three bytes from 1329 to 1351, so 1352 starts text 98.
        Return If(Cache(97), DecodeAndCache(97, 1329, 23))
    End Function

    Public Shared Function GetString98() As String
        Return If(Cache(98), DecodeAndCache(98, 1352, 12))
    End Function

    Public Shared Function GetString99() As String
        Return If(Cache(99), DecodeAndCache(99, 1364, 15))
    End Function

    Public Shared Function GetString100() As String
        ' Nineteen bytes, 1379 to 1397. Text 101 starts at 1398.
        Return If(Cache(100), DecodeAndCache(100, 1379, 19))
    End Function

    Public Shared Function GetString101() As String
        Return If(Cache(101), DecodeAndCache(101, 1398, 11))
    End Function

    Public Shared Function GetString102() As String
        Return If(Cache(102), DecodeAndCache(102, 1409, 11))
    End Function

    Public Shared Function GetString103() As String
        ' Twenty-nine bytes from 1420 to 1448, with text 104 next at 1449.
        Return If(Cache(103), DecodeAndCache(103, 1420, 29))
    End Function

    Public Shared Function GetString104() As String
        ' Twenty-three bytes, 1449 to 1471, and 1472 starts text 105.
        Return If(Cache(104), DecodeAndCache(104, 1449, 23))
    End Function

    Public Shared Function GetString105() As String
        Return If(Cache(105), DecodeAndCache(105, 1472, 15))
    End Function

    Public Shared Function GetString106() As String
        ' Sixteen bytes from 1487 to 1502. Text 107 starts at 1503.
        Return If(Cache(106), DecodeAndCache(106, 1487, 16))
    End Function

    Public Shared Function GetString107() As String
        Return If(Cache(107), DecodeAndCache(107, 1503, 11))
    End Function

    Public Shared Function GetString108() As String
        Return If(Cache(108), DecodeAndCache(108, 1514, 7))
    End Function

    Public Shared Function GetString109() As String
        ' Thirteen bytes, 1521 to 1533. Text 110 picks up at 1534.
        Return If(Cache(109), DecodeAndCache(109, 1521, 13))
    End Function

    Public Shared Function GetString110() As String
        Return If(Cache(110), DecodeAndCache(110, 1534, 8))
    End Function

    Public Shared Function GetString111() As String
        Return If(Cache(111), DecodeAndCache(111, 1542, 6))
    End Function

    Public Shared Function GetString112() As String
        Return If(Cache(112), DecodeAndCache(112, 1548, 12))
    End Function

    Public Shared Function GetString113() As String
        ' Twenty-three bytes, 1560 to 1582, so 1583 is text 114's offset.
        Return If(Cache(113), DecodeAndCache(113, 1560, 23))
    End Function

    Public Shared Function GetString114() As String
        Return If(Cache(114), DecodeAndCache(114, 1583, 11))
    End Function

    Public Shared Function GetString115() As String
        Return If(Cache(115), DecodeAndCache(115, 1594, 10))
    End Function

    Public Shared Function GetString116() As String
        Return If(Cache(116), DecodeAndCache(116, 1604, 10))
    End Function

    Public Shared Function GetString117() As String
        Return If(Cache(117), DecodeAndCache(117, 1614, 11))
    End Function

    Public Shared Function GetString118() As String
        ' Twenty-one bytes from 1625 to 1645. Text 119 begins at 1646.
        Return If(Cache(118), DecodeAndCache(118, 1625, 21))
    End Function

    Public Shared Function GetString119() As String
        Return If(Cache(119), DecodeAndCache(119, 1646, 9))
    End Function

    Public Shared Function GetString120() As String
        ' Texts 120 to 123 each take 8 bytes, starting at 1655, 1663, 1671 and 1679. The run ends
        ' at 1679 + 8 = 1687, where text 124 starts.
        Return If(Cache(120), DecodeAndCache(120, 1655, 8))
    End Function

    Public Shared Function GetString121() As String
        Return If(Cache(121), DecodeAndCache(121, 1663, 8))
    End Function

    Public Shared Function GetString122() As String
        Return If(Cache(122), DecodeAndCache(122, 1671, 8))
    End Function

    Public Shared Function GetString123() As String
        Return If(Cache(123), DecodeAndCache(123, 1679, 8))
    End Function

    Public Shared Function GetString124() As String
        Return If(Cache(124), DecodeAndCache(124, 1687, 6))
    End Function

    Public Shared Function GetString125() As String
        ' Thirteen bytes from 1693, and 1693 + 13 = 1706 is the offset for text 126.
        Return If(Cache(125), DecodeAndCache(125, 1693, 13))
    End Function

    Public Shared Function GetString126() As String
        Return If(Cache(126), DecodeAndCache(126, 1706, 12))
    End Function

    Public Shared Function GetString127() As String
        Return If(Cache(127), DecodeAndCache(127, 1718, 8))
    End Function

    Public Shared Function GetString128() As String
        Return If(Cache(128), DecodeAndCache(128, 1726, 11))
    End Function

    Public Shared Function GetString129() As String
        ' Ten bytes, 1737 to 1746. Text 130's 55-byte range starts at 1747.
        Return If(Cache(129), DecodeAndCache(129, 1737, 10))
    End Function

    Public Shared Function GetString130() As String
        ' A 55-byte range from 1747 to 1801. Text 131 starts at 1802.
        Return If(Cache(130), DecodeAndCache(130, 1747, 55))
    End Function

    Public Shared Function GetString131() As String
        Return If(Cache(131), DecodeAndCache(131, 1802, 7))
    End Function

    Public Shared Function GetString132() As String
        Return If(Cache(132), DecodeAndCache(132, 1809, 12))
    End Function

    Public Shared Function GetString133() As String
        Return If(Cache(133), DecodeAndCache(133, 1821, 9))
    End Function

    Public Shared Function GetString134() As String
        Return If(Cache(134), DecodeAndCache(134, 1830, 5))
    End Function

    Public Shared Function GetString135() As String
        ' Seventeen bytes from 1835 to 1851. Text 136 begins at 1852.
        Return If(Cache(135), DecodeAndCache(135, 1835, 17))
    End Function

    Public Shared Function GetString136() As String
        Return If(Cache(136), DecodeAndCache(136, 1852, 12))
    End Function

    Public Shared Function GetString137() As String
        Return If(Cache(137), DecodeAndCache(137, 1864, 5))
    End Function

    Public Shared Function GetString138() As String
        Return If(Cache(138), DecodeAndCache(138, 1869, 13))
    End Function

    Public Shared Function GetString139() As String
        ' Three bytes, 1882 to 1884, so the result has at most 3 characters. Text 140 starts at
        ' 1885.
        Return If(Cache(139), DecodeAndCache(139, 1882, 3))
    End Function

    Public Shared Function GetString140() As String
        Return If(Cache(140), DecodeAndCache(140, 1885, 12))
    End Function

    Public Shared Function GetString141() As String
        ' Here 1897 + 7 = 1904, the start of text 142's 43-byte range.
        Return If(Cache(141), DecodeAndCache(141, 1897, 7))
    End Function

    Public Shared Function GetString142() As String
        ' A 43-byte range, from 1904 to 1946. The next offset is 1904 + 43 = 1947.
        Return If(Cache(142), DecodeAndCache(142, 1904, 43))
    End Function

    Public Shared Function GetString143() As String
        Return If(Cache(143), DecodeAndCache(143, 1947, 8))
    End Function

    Public Shared Function GetString144() As String
        Return If(Cache(144), DecodeAndCache(144, 1955, 14))
    End Function

    Public Shared Function GetString145() As String
        Return If(Cache(145), DecodeAndCache(145, 1969, 12))
    End Function

    Public Shared Function GetString146() As String
        Return If(Cache(146), DecodeAndCache(146, 1981, 12))
    End Function

    Public Shared Function GetString147() As String
        ' Twenty bytes from 1993 to 2012. Text 148 starts at 2013.
        Return If(Cache(147), DecodeAndCache(147, 1993, 20))
    End Function

    Public Shared Function GetString148() As String
        Return If(Cache(148), DecodeAndCache(148, 2013, 11))
    End Function

    Public Shared Function GetString149() As String
        Return If(Cache(149), DecodeAndCache(149, 2024, 6))
    End Function

    Public Shared Function GetString150() As String
        Return If(Cache(150), DecodeAndCache(150, 2030, 11))
    End Function

    Public Shared Function GetString151() As String
        ' From text 150 to text 183 every count is 10 or 11 bytes, except a single 9 at text 167.
        ' Here 2041 + 10 = 2051 starts text 152.
        Return If(Cache(151), DecodeAndCache(151, 2041, 10))
    End Function

    Public Shared Function GetString152() As String
        Return If(Cache(152), DecodeAndCache(152, 2051, 11))
    End Function

    Public Shared Function GetString153() As String
        Return If(Cache(153), DecodeAndCache(153, 2062, 11))
    End Function

    Public Shared Function GetString154() As String
        Return If(Cache(154), DecodeAndCache(154, 2073, 11))
    End Function

    Public Shared Function GetString155() As String
        Return If(Cache(155), DecodeAndCache(155, 2084, 10))
    End Function

    Public Shared Function GetString156() As String
        Return If(Cache(156), DecodeAndCache(156, 2094, 11))
    End Function

    Public Shared Function GetString157() As String
        Return If(Cache(157), DecodeAndCache(157, 2105, 10))
    End Function

    Public Shared Function GetString158() As String
        Return If(Cache(158), DecodeAndCache(158, 2115, 11))
    End Function

    Public Shared Function GetString159() As String
        Return If(Cache(159), DecodeAndCache(159, 2126, 10))
    End Function

    Public Shared Function GetString160() As String
        Return If(Cache(160), DecodeAndCache(160, 2136, 11))
    End Function

    Public Shared Function GetString161() As String
        Return If(Cache(161), DecodeAndCache(161, 2147, 10))
    End Function

    Public Shared Function GetString162() As String
        Return If(Cache(162), DecodeAndCache(162, 2157, 11))
    End Function

    Public Shared Function GetString163() As String
        Return If(Cache(163), DecodeAndCache(163, 2168, 10))
    End Function

    Public Shared Function GetString164() As String
        Return If(Cache(164), DecodeAndCache(164, 2178, 11))
    End Function

    Public Shared Function GetString165() As String
        Return If(Cache(165), DecodeAndCache(165, 2189, 10))
    End Function

    Public Shared Function GetString166() As String
        Return If(Cache(166), DecodeAndCache(166, 2199, 11))
    End Function

    Public Shared Function GetString167() As String
        ' This is the one 9-byte range in that stretch, covering 2210 to 2218. Text 168 starts at
        ' 2219.
        Return If(Cache(167), DecodeAndCache(167, 2210, 9))
    End Function

    Public Shared Function GetString168() As String
        Return If(Cache(168), DecodeAndCache(168, 2219, 11))
    End Function

    Public Shared Function GetString169() As String
        Return If(Cache(169), DecodeAndCache(169, 2230, 11))
    End Function

    Public Shared Function GetString170() As String
        Return If(Cache(170), DecodeAndCache(170, 2241, 10))
    End Function

    Public Shared Function GetString171() As String
        Return If(Cache(171), DecodeAndCache(171, 2251, 11))
    End Function

    Public Shared Function GetString172() As String
        Return If(Cache(172), DecodeAndCache(172, 2262, 10))
    End Function

    Public Shared Function GetString173() As String
        Return If(Cache(173), DecodeAndCache(173, 2272, 11))
    End Function

    Public Shared Function GetString174() As String
        Return If(Cache(174), DecodeAndCache(174, 2283, 10))
    End Function

    Public Shared Function GetString175() As String
        Return If(Cache(175), DecodeAndCache(175, 2293, 11))
    End Function

    Public Shared Function GetString176() As String
        Return If(Cache(176), DecodeAndCache(176, 2304, 10))
    End Function

    Public Shared Function GetString177() As String
        Return If(Cache(177), DecodeAndCache(177, 2314, 11))
    End Function

    Public Shared Function GetString178() As String
        Return If(Cache(178), DecodeAndCache(178, 2325, 11))
    End Function

    Public Shared Function GetString179() As String
        Return If(Cache(179), DecodeAndCache(179, 2336, 11))
    End Function

    Public Shared Function GetString180() As String
        Return If(Cache(180), DecodeAndCache(180, 2347, 11))
    End Function

    Public Shared Function GetString181() As String
        Return If(Cache(181), DecodeAndCache(181, 2358, 10))
    End Function

    Public Shared Function GetString182() As String
        Return If(Cache(182), DecodeAndCache(182, 2368, 11))
    End Function

    Public Shared Function GetString183() As String
        Return If(Cache(183), DecodeAndCache(183, 2379, 10))
    End Function

    Public Shared Function GetString184() As String
        ' Texts 184 to 198 each take exactly 10 bytes, so text n in this run starts at 2389 + 10 ×
        ' (n − 184). For text 190 that is 2389 + 60 = 2449, the offset GetString190 passes.
        Return If(Cache(184), DecodeAndCache(184, 2389, 10))
    End Function

    Public Shared Function GetString185() As String
        Return If(Cache(185), DecodeAndCache(185, 2399, 10))
    End Function

    Public Shared Function GetString186() As String
        Return If(Cache(186), DecodeAndCache(186, 2409, 10))
    End Function

    Public Shared Function GetString187() As String
        Return If(Cache(187), DecodeAndCache(187, 2419, 10))
    End Function

    Public Shared Function GetString188() As String
        Return If(Cache(188), DecodeAndCache(188, 2429, 10))
    End Function

    Public Shared Function GetString189() As String
        Return If(Cache(189), DecodeAndCache(189, 2439, 10))
    End Function

    Public Shared Function GetString190() As String
        Return If(Cache(190), DecodeAndCache(190, 2449, 10))
    End Function

    Public Shared Function GetString191() As String
        Return If(Cache(191), DecodeAndCache(191, 2459, 10))
    End Function

    Public Shared Function GetString192() As String
        Return If(Cache(192), DecodeAndCache(192, 2469, 10))
    End Function

    Public Shared Function GetString193() As String
        Return If(Cache(193), DecodeAndCache(193, 2479, 10))
    End Function

    Public Shared Function GetString194() As String
        Return If(Cache(194), DecodeAndCache(194, 2489, 10))
    End Function

    Public Shared Function GetString195() As String
        Return If(Cache(195), DecodeAndCache(195, 2499, 10))
    End Function

    Public Shared Function GetString196() As String
        Return If(Cache(196), DecodeAndCache(196, 2509, 10))
    End Function

    Public Shared Function GetString197() As String
        Return If(Cache(197), DecodeAndCache(197, 2519, 10))
    End Function

    Public Shared Function GetString198() As String
        Return If(Cache(198), DecodeAndCache(198, 2529, 10))
    End Function

    Public Shared Function GetString199() As String
        ' The 10-byte run ends with text 198 at 2529 + 10 = 2539, which is where this 11-byte
        ' range begins.
        Return If(Cache(199), DecodeAndCache(199, 2539, 11))
    End Function

    Public Shared Function GetString200() As String
        Return If(Cache(200), DecodeAndCache(200, 2550, 10))
    End Function

    Public Shared Function GetString201() As String
        Return If(Cache(201), DecodeAndCache(201, 2560, 11))
    End Function

    Public Shared Function GetString202() As String
        Return If(Cache(202), DecodeAndCache(202, 2571, 10))
    End Function

    Public Shared Function GetString203() As String
        Return If(Cache(203), DecodeAndCache(203, 2581, 11))
    End Function

    Public Shared Function GetString204() As String
        Return If(Cache(204), DecodeAndCache(204, 2592, 10))
    End Function

    Public Shared Function GetString205() As String
        Return If(Cache(205), DecodeAndCache(205, 2602, 11))
    End Function

    Public Shared Function GetString206() As String
        Return If(Cache(206), DecodeAndCache(206, 2613, 10))
    End Function

    Public Shared Function GetString207() As String
        Return If(Cache(207), DecodeAndCache(207, 2623, 11))
    End Function

    Public Shared Function GetString208() As String
        Return If(Cache(208), DecodeAndCache(208, 2634, 10))
    End Function

    Public Shared Function GetString209() As String
        ' Texts 208 and 209 are two 10-byte ranges in a row, at 2634 and 2644. They come just
        ' before the 11-byte run that starts at 2654.
        Return If(Cache(209), DecodeAndCache(209, 2644, 10))
    End Function

    Public Shared Function GetString210() As String
        Return If(Cache(210), DecodeAndCache(210, 2654, 11))
    End Function

    Public Shared Function GetString211() As String
        Return If(Cache(211), DecodeAndCache(211, 2665, 11))
    End Function

    Public Shared Function GetString212() As String
        Return If(Cache(212), DecodeAndCache(212, 2676, 11))
    End Function

    Public Shared Function GetString213() As String
        Return If(Cache(213), DecodeAndCache(213, 2687, 11))
    End Function

    Public Shared Function GetString214() As String
        ' Texts 210 to 218 each take 11 bytes, so text 214 starts at 2654 + 4 × 11 = 2698, the
        ' value passed here.
        Return If(Cache(214), DecodeAndCache(214, 2698, 11))
    End Function

    Public Shared Function GetString215() As String
        Return If(Cache(215), DecodeAndCache(215, 2709, 11))
    End Function

    Public Shared Function GetString216() As String
        Return If(Cache(216), DecodeAndCache(216, 2720, 11))
    End Function

    Public Shared Function GetString217() As String
        Return If(Cache(217), DecodeAndCache(217, 2731, 11))
    End Function

    Public Shared Function GetString218() As String
        Return If(Cache(218), DecodeAndCache(218, 2742, 11))
    End Function

    Public Shared Function GetString219() As String
        ' Nine bytes from 2753. That offset is where the 11-byte run ended, at 2742 + 11.
        Return If(Cache(219), DecodeAndCache(219, 2753, 9))
    End Function

    Public Shared Function GetString220() As String
        Return If(Cache(220), DecodeAndCache(220, 2762, 17))
    End Function

    Public Shared Function GetString221() As String
        Return If(Cache(221), DecodeAndCache(221, 2779, 8))
    End Function

    Public Shared Function GetString222() As String
        Return If(Cache(222), DecodeAndCache(222, 2787, 16))
    End Function

    Public Shared Function GetString223() As String
        Return If(Cache(223), DecodeAndCache(223, 2803, 20))
    End Function

    Public Shared Function GetString224() As String
        Return If(Cache(224), DecodeAndCache(224, 2823, 20))
    End Function

    Public Shared Function GetString225() As String
        ' Three bytes, 2843 to 2845. Text 226 starts at 2846.
        Return If(Cache(225), DecodeAndCache(225, 2843, 3))
    End Function

    Public Shared Function GetString226() As String
        Return If(Cache(226), DecodeAndCache(226, 2846, 21))
    End Function

    Public Shared Function GetString227() As String
        ' Four bytes, 2867 to 2870. Text 228 starts at 2871.
        Return If(Cache(227), DecodeAndCache(227, 2867, 4))
    End Function

    Public Shared Function GetString228() As String
        Return If(Cache(228), DecodeAndCache(228, 2871, 22))
    End Function

    Public Shared Function GetString229() As String
        Return If(Cache(229), DecodeAndCache(229, 2893, 5))
    End Function

    Public Shared Function GetString230() As String
        Return If(Cache(230), DecodeAndCache(230, 2898, 20))
    End Function

    Public Shared Function GetString231() As String
        ' Twenty-six bytes from 2918 to 2943. Text 232 begins at 2944.
        Return If(Cache(231), DecodeAndCache(231, 2918, 26))
    End Function

    Public Shared Function GetString232() As String
        Return If(Cache(232), DecodeAndCache(232, 2944, 10))
    End Function

    Public Shared Function GetString233() As String
        Return If(Cache(233), DecodeAndCache(233, 2954, 20))
    End Function

    Public Shared Function GetString234() As String
        Return If(Cache(234), DecodeAndCache(234, 2974, 11))
    End Function

    Public Shared Function GetString235() As String
        Return If(Cache(235), DecodeAndCache(235, 2985, 8))
    End Function

    Public Shared Function GetString236() As String
        Return If(Cache(236), DecodeAndCache(236, 2993, 8))
    End Function

    Public Shared Function GetString237() As String
        ' Five bytes from 3001 to 3005, so text 238 starts at 3006.
        Return If(Cache(237), DecodeAndCache(237, 3001, 5))
    End Function

    Public Shared Function GetString238() As String
        Return If(Cache(238), DecodeAndCache(238, 3006, 10))
    End Function

    Public Shared Function GetString239() As String
        Return If(Cache(239), DecodeAndCache(239, 3016, 7))
    End Function

    Public Shared Function GetString240() As String
        Return If(Cache(240), DecodeAndCache(240, 3023, 7))
    End Function

    Public Shared Function GetString241() As String
        Return If(Cache(241), DecodeAndCache(241, 3030, 11))
    End Function

    Public Shared Function GetString242() As String
        Return If(Cache(242), DecodeAndCache(242, 3041, 12))
    End Function

    Public Shared Function GetString243() As String
        ' Sixteen bytes from 3053 to 3068, and 3069 starts text 244.
        Return If(Cache(243), DecodeAndCache(243, 3053, 16))
    End Function

    Public Shared Function GetString244() As String
        Return If(Cache(244), DecodeAndCache(244, 3069, 13))
    End Function

    Public Shared Function GetString245() As String
        Return If(Cache(245), DecodeAndCache(245, 3082, 6))
    End Function

    Public Shared Function GetString246() As String
        Return If(Cache(246), DecodeAndCache(246, 3088, 7))
    End Function

    Public Shared Function GetString247() As String
        Return If(Cache(247), DecodeAndCache(247, 3095, 7))
    End Function

    Public Shared Function GetString248() As String
        Return If(Cache(248), DecodeAndCache(248, 3102, 7))
    End Function

    Public Shared Function GetString249() As String
        Return If(Cache(249), DecodeAndCache(249, 3109, 8))
    End Function

    Public Shared Function GetString250() As String
        ' Seventeen bytes, 3117 to 3133. Text 251 starts at 3134.
        Return If(Cache(250), DecodeAndCache(250, 3117, 17))
    End Function

    Public Shared Function GetString251() As String
        Return If(Cache(251), DecodeAndCache(251, 3134, 7))
    End Function

    Public Shared Function GetString252() As String
        Return If(Cache(252), DecodeAndCache(252, 3141, 6))
    End Function

    Public Shared Function GetString253() As String
        Return If(Cache(253), DecodeAndCache(253, 3147, 7))
    End Function

    Public Shared Function GetString254() As String
        ' Twenty bytes, 3154 to 3173. Text 255 begins at 3174.
        Return If(Cache(254), DecodeAndCache(254, 3154, 20))
    End Function

    Public Shared Function GetString255() As String
        Return If(Cache(255), DecodeAndCache(255, 3174, 12))
    End Function

    Public Shared Function GetString256() As String
        Return If(Cache(256), DecodeAndCache(256, 3186, 8))
    End Function

    Public Shared Function GetString257() As String
        Return If(Cache(257), DecodeAndCache(257, 3194, 19))
    End Function

    Public Shared Function GetString258() As String
        Return If(Cache(258), DecodeAndCache(258, 3213, 20))
    End Function

    Public Shared Function GetString259() As String
        ' Twenty-three bytes from 3233 to 3255. This ends right before text 260's 49-byte range at
        ' 3256.
        Return If(Cache(259), DecodeAndCache(259, 3233, 23))
    End Function

    Public Shared Function GetString260() As String
        ' A 49-byte range, from 3256 to 3304. The next offset is 3305.
        Return If(Cache(260), DecodeAndCache(260, 3256, 49))
    End Function

    Public Shared Function GetString261() As String
        Return If(Cache(261), DecodeAndCache(261, 3305, 7))
    End Function

    Public Shared Function GetString262() As String
        Return If(Cache(262), DecodeAndCache(262, 3312, 6))
    End Function

    Public Shared Function GetString263() As String
        Return If(Cache(263), DecodeAndCache(263, 3318, 13))
    End Function

    Public Shared Function GetString264() As String
        ' Nineteen bytes from 3331 to 3349, and 3350 starts text 265.
        Return If(Cache(264), DecodeAndCache(264, 3331, 19))
    End Function

    Public Shared Function GetString265() As String
        Return If(Cache(265), DecodeAndCache(265, 3350, 7))
    End Function

    Public Shared Function GetString266() As String
        ' Twenty-two bytes, 3357 to 3378. Text 267's 70-byte range begins at 3379.
        Return If(Cache(266), DecodeAndCache(266, 3357, 22))
    End Function

    Public Shared Function GetString267() As String
        ' A 70-byte range, from 3379 to 3448, the second longest here. Text 268 starts at 3379 +
        ' 70 = 3449.
        Return If(Cache(267), DecodeAndCache(267, 3379, 70))
    End Function

    Public Shared Function GetString268() As String
        Return If(Cache(268), DecodeAndCache(268, 3449, 12))
    End Function

    Public Shared Function GetString269() As String
        Return If(Cache(269), DecodeAndCache(269, 3461, 6))
    End Function

    Public Shared Function GetString270() As String
        Return If(Cache(270), DecodeAndCache(270, 3467, 7))
    End Function

    Public Shared Function GetString271() As String
        ' Fifteen bytes from 3474 to 3488. Text 272 follows at 3489.
        Return If(Cache(271), DecodeAndCache(271, 3474, 15))
    End Function

    Public Shared Function GetString272() As String
        Return If(Cache(272), DecodeAndCache(272, 3489, 7))
    End Function

    Public Shared Function GetString273() As String
        Return If(Cache(273), DecodeAndCache(273, 3496, 7))
    End Function

    Public Shared Function GetString274() As String
        Return If(Cache(274), DecodeAndCache(274, 3503, 6))
    End Function

    Public Shared Function GetString275() As String
        Return If(Cache(275), DecodeAndCache(275, 3509, 7))
    End Function

    Public Shared Function GetString276() As String
        ' Four bytes, 3516 to 3519. Text 277 starts at 3520.
        Return If(Cache(276), DecodeAndCache(276, 3516, 4))
    End Function

    Public Shared Function GetString277() As String
        Return If(Cache(277), DecodeAndCache(277, 3520, 7))
    End Function

    Public Shared Function GetString278() As String
        Return If(Cache(278), DecodeAndCache(278, 3527, 7))
    End Function

    Public Shared Function GetString279() As String
        Return If(Cache(279), DecodeAndCache(279, 3534, 7))
    End Function

    Public Shared Function GetString280() As String
        Return If(Cache(280), DecodeAndCache(280, 3541, 10))
    End Function

    Public Shared Function GetString281() As String
        ' Nineteen bytes from 3551 to 3569. Text 282 begins at 3570.
        Return If(Cache(281), DecodeAndCache(281, 3551, 19))
    End Function

    Public Shared Function GetString282() As String
        Return If(Cache(282), DecodeAndCache(282, 3570, 10))
    End Function

    Public Shared Function GetString283() As String
        Return If(Cache(283), DecodeAndCache(283, 3580, 18))
    End Function

    Public Shared Function GetString284() As String
        ' Twenty-two bytes, 3598 to 3619, so 3620 is the next offset.
        Return If(Cache(284), DecodeAndCache(284, 3598, 22))
    End Function

    Public Shared Function GetString285() As String
        Return If(Cache(285), DecodeAndCache(285, 3620, 8))
    End Function

    Public Shared Function GetString286() As String
        Return If(Cache(286), DecodeAndCache(286, 3628, 8))
    End Function

    Public Shared Function GetString287() As String
        Return If(Cache(287), DecodeAndCache(287, 3636, 10))
    End Function

    Public Shared Function GetString288() As String
        Return If(Cache(288), DecodeAndCache(288, 3646, 9))
    End Function

    Public Shared Function GetString289() As String
        ' Five bytes, 3655 to 3659, so text 290 starts at 3660.
        Return If(Cache(289), DecodeAndCache(289, 3655, 5))
    End Function

    Public Shared Function GetString290() As String
        Return If(Cache(290), DecodeAndCache(290, 3660, 10))
    End Function

    Public Shared Function GetString291() As String
        Return If(Cache(291), DecodeAndCache(291, 3670, 6))
    End Function

    Public Shared Function GetString292() As String
        Return If(Cache(292), DecodeAndCache(292, 3676, 10))
    End Function

    Public Shared Function GetString293() As String
        Return If(Cache(293), DecodeAndCache(293, 3686, 6))
    End Function

    Public Shared Function GetString294() As String
        Return If(Cache(294), DecodeAndCache(294, 3692, 11))
    End Function

    Public Shared Function GetString295() As String
        Return If(Cache(295), DecodeAndCache(295, 3703, 7))
    End Function

    Public Shared Function GetString296() As String
        ' Twenty bytes from 3710 to 3729. Text 297 begins at 3730.
        Return If(Cache(296), DecodeAndCache(296, 3710, 20))
    End Function

    Public Shared Function GetString297() As String
        Return If(Cache(297), DecodeAndCache(297, 3730, 10))
    End Function

    Public Shared Function GetString298() As String
        Return If(Cache(298), DecodeAndCache(298, 3740, 6))
    End Function

    Public Shared Function GetString299() As String
        Return If(Cache(299), DecodeAndCache(299, 3746, 9))
    End Function

    Public Shared Function GetString300() As String
        Return If(Cache(300), DecodeAndCache(300, 3755, 9))
    End Function

    Public Shared Function GetString301() As String
        Return If(Cache(301), DecodeAndCache(301, 3764, 11))
    End Function

    Public Shared Function GetString302() As String
        Return If(Cache(302), DecodeAndCache(302, 3775, 7))
    End Function

    Public Shared Function GetString303() As String
        Return If(Cache(303), DecodeAndCache(303, 3782, 20))
    End Function

    Public Shared Function GetString304() As String
        Return If(Cache(304), DecodeAndCache(304, 3802, 16))
    End Function

    Public Shared Function GetString305() As String
        Return If(Cache(305), DecodeAndCache(305, 3818, 9))
    End Function

    Public Shared Function GetString306() As String
        Return If(Cache(306), DecodeAndCache(306, 3827, 20))
    End Function

    Public Shared Function GetString307() As String
        ' Twenty-four bytes, 3847 to 3870. Text 308 starts at 3871.
        Return If(Cache(307), DecodeAndCache(307, 3847, 24))
    End Function

    Public Shared Function GetString308() As String
        Return If(Cache(308), DecodeAndCache(308, 3871, 22))
    End Function

    Public Shared Function GetString309() As String
        ' Thirty bytes from 3893 to 3922. Text 310 begins at 3923.
        Return If(Cache(309), DecodeAndCache(309, 3893, 30))
    End Function

    Public Shared Function GetString310() As String
        Return If(Cache(310), DecodeAndCache(310, 3923, 15))
    End Function

    Public Shared Function GetString311() As String
        ' Thirty-one bytes, 3938 to 3968, and 3969 starts text 312.
        Return If(Cache(311), DecodeAndCache(311, 3938, 31))
    End Function

    Public Shared Function GetString312() As String
        Return If(Cache(312), DecodeAndCache(312, 3969, 16))
    End Function

    Public Shared Function GetString313() As String
        Return If(Cache(313), DecodeAndCache(313, 3985, 20))
    End Function

    Public Shared Function GetString314() As String
        ' Texts 314 to 317 alternate 30-byte and 15-byte ranges, starting at 4005, 4035, 4050 and
        ' 4080. The run ends at 4080 + 15 = 4095, where text 318 starts.
        Return If(Cache(314), DecodeAndCache(314, 4005, 30))
    End Function

    Public Shared Function GetString315() As String
        Return If(Cache(315), DecodeAndCache(315, 4035, 15))
    End Function

    Public Shared Function GetString316() As String
        Return If(Cache(316), DecodeAndCache(316, 4050, 30))
    End Function

    Public Shared Function GetString317() As String
        Return If(Cache(317), DecodeAndCache(317, 4080, 15))
    End Function

    Public Shared Function GetString318() As String
        Return If(Cache(318), DecodeAndCache(318, 4095, 20))
    End Function

    Public Shared Function GetString319() As String
        Return If(Cache(319), DecodeAndCache(319, 4115, 17))
    End Function

    Public Shared Function GetString320() As String
        Return If(Cache(320), DecodeAndCache(320, 4132, 7))
    End Function

    Public Shared Function GetString321() As String
        Return If(Cache(321), DecodeAndCache(321, 4139, 20))
    End Function

    Public Shared Function GetString322() As String
        Return If(Cache(322), DecodeAndCache(322, 4159, 14))
    End Function

    Public Shared Function GetString323() As String
        ' Four bytes, 4173 to 4176. Text 324 begins at 4177.
        Return If(Cache(323), DecodeAndCache(323, 4173, 4))
    End Function

    Public Shared Function GetString324() As String
        Return If(Cache(324), DecodeAndCache(324, 4177, 10))
    End Function

    Public Shared Function GetString325() As String
        Return If(Cache(325), DecodeAndCache(325, 4187, 7))
    End Function

    Public Shared Function GetString326() As String
        Return If(Cache(326), DecodeAndCache(326, 4194, 5))
    End Function

    Public Shared Function GetString327() As String
        Return If(Cache(327), DecodeAndCache(327, 4199, 10))
    End Function

    Public Shared Function GetString328() As String
        ' Four bytes from 4209 to 4212, and 4213 starts text 329.
        Return If(Cache(328), DecodeAndCache(328, 4209, 4))
    End Function

    Public Shared Function GetString329() As String
        Return If(Cache(329), DecodeAndCache(329, 4213, 11))
    End Function

    Public Shared Function GetString330() As String
        Return If(Cache(330), DecodeAndCache(330, 4224, 5))
    End Function

    Public Shared Function GetString331() As String
        ' Nineteen bytes, 4229 to 4247. Text 332 starts at 4248.
        Return If(Cache(331), DecodeAndCache(331, 4229, 19))
    End Function

    Public Shared Function GetString332() As String
        Return If(Cache(332), DecodeAndCache(332, 4248, 11))
    End Function

    Public Shared Function GetString333() As String
        Return If(Cache(333), DecodeAndCache(333, 4259, 5))
    End Function

    Public Shared Function GetString334() As String
        Return If(Cache(334), DecodeAndCache(334, 4264, 13))
    End Function

    Public Shared Function GetString335() As String
        Return If(Cache(335), DecodeAndCache(335, 4277, 8))
    End Function

    Public Shared Function GetString336() As String
        Return If(Cache(336), DecodeAndCache(336, 4285, 19))
    End Function

    Public Shared Function GetString337() As String
        Return If(Cache(337), DecodeAndCache(337, 4304, 12))
    End Function

    Public Shared Function GetString338() As String
        Return If(Cache(338), DecodeAndCache(338, 4316, 6))
    End Function

    Public Shared Function GetString339() As String
        Return If(Cache(339), DecodeAndCache(339, 4322, 19))
    End Function

    Public Shared Function GetString340() As String
        Return If(Cache(340), DecodeAndCache(340, 4341, 9))
    End Function

    Public Shared Function GetString341() As String
        ' From text 341 to text 347, 5-byte ranges alternate with longer ones. The offsets run
        ' 4350 + 5 = 4355, then 4362 + 5 = 4367, then 4378 + 5 = 4383, and finally 4394 + 5 =
        ' 4399.
        Return If(Cache(341), DecodeAndCache(341, 4350, 5))
    End Function

    Public Shared Function GetString342() As String
        Return If(Cache(342), DecodeAndCache(342, 4355, 7))
    End Function

    Public Shared Function GetString343() As String
        Return If(Cache(343), DecodeAndCache(343, 4362, 5))
    End Function

    Public Shared Function GetString344() As String
        Return If(Cache(344), DecodeAndCache(344, 4367, 11))
    End Function

    Public Shared Function GetString345() As String
        Return If(Cache(345), DecodeAndCache(345, 4378, 5))
    End Function

    Public Shared Function GetString346() As String
        Return If(Cache(346), DecodeAndCache(346, 4383, 11))
    End Function

    Public Shared Function GetString347() As String
        Return If(Cache(347), DecodeAndCache(347, 4394, 5))
    End Function

    Public Shared Function GetString348() As String
        Return If(Cache(348), DecodeAndCache(348, 4399, 10))
    End Function

    Public Shared Function GetString349() As String
        ' Four bytes, 4409 to 4412. Text 350 starts at 4413.
        Return If(Cache(349), DecodeAndCache(349, 4409, 4))
    End Function

    Public Shared Function GetString350() As String
        Return If(Cache(350), DecodeAndCache(350, 4413, 12))
    End Function

    Public Shared Function GetString351() As String
        Return If(Cache(351), DecodeAndCache(351, 4425, 6))
    End Function

    Public Shared Function GetString352() As String
        ' Nineteen bytes from 4431 to 4449. Text 353 starts at 4450.
        Return If(Cache(352), DecodeAndCache(352, 4431, 19))
    End Function

    Public Shared Function GetString353() As String
        Return If(Cache(353), DecodeAndCache(353, 4450, 16))
    End Function

    Public Shared Function GetString354() As String
        Return If(Cache(354), DecodeAndCache(354, 4466, 11))
    End Function

    Public Shared Function GetString355() As String
        Return If(Cache(355), DecodeAndCache(355, 4477, 9))
    End Function

    Public Shared Function GetString356() As String
        Return If(Cache(356), DecodeAndCache(356, 4486, 7))
    End Function

    Public Shared Function GetString357() As String
        Return If(Cache(357), DecodeAndCache(357, 4493, 14))
    End Function

    Public Shared Function GetString358() As String
        Return If(Cache(358), DecodeAndCache(358, 4507, 5))
    End Function

    Public Shared Function GetString359() As String
        ' Nineteen bytes from 4512 to 4530, and 4531 starts text 360.
        Return If(Cache(359), DecodeAndCache(359, 4512, 19))
    End Function

    Public Shared Function GetString360() As String
        Return If(Cache(360), DecodeAndCache(360, 4531, 14))
    End Function

    Public Shared Function GetString361() As String
        Return If(Cache(361), DecodeAndCache(361, 4545, 6))
    End Function

    Public Shared Function GetString362() As String
        Return If(Cache(362), DecodeAndCache(362, 4551, 15))
    End Function

    Public Shared Function GetString363() As String
        ' Four bytes, 4566 to 4569, with text 364 next at 4570.
        Return If(Cache(363), DecodeAndCache(363, 4566, 4))
    End Function

    Public Shared Function GetString364() As String
        Return If(Cache(364), DecodeAndCache(364, 4570, 15))
    End Function

    Public Shared Function GetString365() As String
        Return If(Cache(365), DecodeAndCache(365, 4585, 6))
    End Function

    Public Shared Function GetString366() As String
        Return If(Cache(366), DecodeAndCache(366, 4591, 15))
    End Function

    Public Shared Function GetString367() As String
        Return If(Cache(367), DecodeAndCache(367, 4606, 5))
    End Function

    Public Shared Function GetString368() As String
        Return If(Cache(368), DecodeAndCache(368, 4611, 13))
    End Function

    Public Shared Function GetString369() As String
        Return If(Cache(369), DecodeAndCache(369, 4624, 5))
    End Function

    Public Shared Function GetString370() As String
        ' Fifteen bytes from 4629 to 4643. This leads into the alternating run of 2-byte and
        ' 15-byte ranges at 4644.
        Return If(Cache(370), DecodeAndCache(370, 4629, 15))
    End Function

    Public Shared Function GetString371() As String
        ' From here to text 385, 2-byte ranges alternate with 15-byte ranges. For example, 4644 +
        ' 2 = 4646 is where text 372 starts, and 4646 + 15 = 4661 is where text 373 starts.
        Return If(Cache(371), DecodeAndCache(371, 4644, 2))
    End Function

    Public Shared Function GetString372() As String
        Return If(Cache(372), DecodeAndCache(372, 4646, 15))
    End Function

    Public Shared Function GetString373() As String
        ' This is the second 2-byte range of the run, covering 4661 and 4662. It decodes to one
        ' character if the two bytes form a single 2-byte UTF-8 sequence, and to up to two
        ' characters otherwise.
        Return If(Cache(373), DecodeAndCache(373, 4661, 2))
    End Function

    Public Shared Function GetString374() As String
        Return If(Cache(374), DecodeAndCache(374, 4663, 15))
    End Function

    Public Shared Function GetString375() As String
        Return If(Cache(375), DecodeAndCache(375, 4678, 2))
    End Function

    Public Shared Function GetString376() As String
        Return If(Cache(376), DecodeAndCache(376, 4680, 15))
    End Function

    Public Shared Function GetString377() As String
        ' Two bytes at 4695. The 15-byte text 378 follows at 4697.
        Return If(Cache(377), DecodeAndCache(377, 4695, 2))
    End Function

    Public Shared Function GetString378() As String
        Return If(Cache(378), DecodeAndCache(378, 4697, 15))
    End Function

    Public Shared Function GetString379() As String
        Return If(Cache(379), DecodeAndCache(379, 4712, 2))
    End Function

    Public Shared Function GetString380() As String
        Return If(Cache(380), DecodeAndCache(380, 4714, 15))
    End Function

    Public Shared Function GetString381() As String
        ' Here 4729 + 2 = 4731 is the start of text 382.
        Return If(Cache(381), DecodeAndCache(381, 4729, 2))
    End Function

    Public Shared Function GetString382() As String
        Return If(Cache(382), DecodeAndCache(382, 4731, 15))
    End Function

    Public Shared Function GetString383() As String
        Return If(Cache(383), DecodeAndCache(383, 4746, 2))
    End Function

    Public Shared Function GetString384() As String
        Return If(Cache(384), DecodeAndCache(384, 4748, 15))
    End Function

    Public Shared Function GetString385() As String
        ' The last 2-byte range of the run, covering 4763 and 4764. Text 386 starts at 4765.
        Return If(Cache(385), DecodeAndCache(385, 4763, 2))
    End Function

    Public Shared Function GetString386() As String
        ' Ends the alternating run. This range is 19 bytes, from 4765 to 4783.
        Return If(Cache(386), DecodeAndCache(386, 4765, 19))
    End Function

    Public Shared Function GetString387() As String
        ' Sixteen bytes from 4784 to 4799. Text 388 starts at 4800.
        Return If(Cache(387), DecodeAndCache(387, 4784, 16))
    End Function

    Public Shared Function GetString388() As String
        ' Three bytes, 4800 to 4802, and 4803 starts text 389.
        Return If(Cache(388), DecodeAndCache(388, 4800, 3))
    End Function

    Public Shared Function GetString389() As String
        Return If(Cache(389), DecodeAndCache(389, 4803, 9))
    End Function

    Public Shared Function GetString390() As String
        Return If(Cache(390), DecodeAndCache(390, 4812, 6))
    End Function

    Public Shared Function GetString391() As String
        Return If(Cache(391), DecodeAndCache(391, 4818, 10))
    End Function

    Public Shared Function GetString392() As String
        Return If(Cache(392), DecodeAndCache(392, 4828, 7))
    End Function

    Public Shared Function GetString393() As String
        Return If(Cache(393), DecodeAndCache(393, 4835, 12))
    End Function

    Public Shared Function GetString394() As String
        ' Twenty-seven bytes from 4847 to 4873. Text 395 begins at 4874.
        Return If(Cache(394), DecodeAndCache(394, 4847, 27))
    End Function

    Public Shared Function GetString395() As String
        Return If(Cache(395), DecodeAndCache(395, 4874, 12))
    End Function

    Public Shared Function GetString396() As String
        ' Twenty-eight bytes, 4886 to 4913. Text 397 starts at 4914.
        Return If(Cache(396), DecodeAndCache(396, 4886, 28))
    End Function

    Public Shared Function GetString397() As String
        Return If(Cache(397), DecodeAndCache(397, 4914, 10))
    End Function

    Public Shared Function GetString398() As String
        Return If(Cache(398), DecodeAndCache(398, 4924, 10))
    End Function

    Public Shared Function GetString399() As String
        Return If(Cache(399), DecodeAndCache(399, 4934, 11))
    End Function

    Public Shared Function GetString400() As String
        Return If(Cache(400), DecodeAndCache(400, 4945, 16))
    End Function

    Public Shared Function GetString401() As String
        Return If(Cache(401), DecodeAndCache(401, 4961, 11))
    End Function

    Public Shared Function GetString402() As String
        ' Seventeen bytes from 4972 to 4988, and 4989 starts text 403.
        Return If(Cache(402), DecodeAndCache(402, 4972, 17))
    End Function

    Public Shared Function GetString403() As String
        Return If(Cache(403), DecodeAndCache(403, 4989, 19))
    End Function

    Public Shared Function GetString404() As String
        Return If(Cache(404), DecodeAndCache(404, 5008, 11))
    End Function

    Public Shared Function GetString405() As String
        Return If(Cache(405), DecodeAndCache(405, 5019, 16))
    End Function

    Public Shared Function GetString406() As String
        Return If(Cache(406), DecodeAndCache(406, 5035, 11))
    End Function

    Public Shared Function GetString407() As String
        Return If(Cache(407), DecodeAndCache(407, 5046, 16))
    End Function

    Public Shared Function GetString408() As String
        ' Twenty bytes, 5062 to 5081. Text 409 begins at 5082.
        Return If(Cache(408), DecodeAndCache(408, 5062, 20))
    End Function

    Public Shared Function GetString409() As String
        Return If(Cache(409), DecodeAndCache(409, 5082, 19))
    End Function

    Public Shared Function GetString410() As String
        Return If(Cache(410), DecodeAndCache(410, 5101, 18))
    End Function

    Public Shared Function GetString411() As String
        Return If(Cache(411), DecodeAndCache(411, 5119, 22))
    End Function

    Public Shared Function GetString412() As String
        ' Twenty-four bytes from 5141 to 5164. Text 413 starts at 5165.
        Return If(Cache(412), DecodeAndCache(412, 5141, 24))
    End Function

    Public Shared Function GetString413() As String
        Return If(Cache(413), DecodeAndCache(413, 5165, 13))
    End Function

    Public Shared Function GetString414() As String
        Return If(Cache(414), DecodeAndCache(414, 5178, 8))
    End Function

    Public Shared Function GetString415() As String
        Return If(Cache(415), DecodeAndCache(415, 5186, 18))
    End Function

    Public Shared Function GetString416() As String
        Return If(Cache(416), DecodeAndCache(416, 5204, 13))
    End Function

    Public Shared Function GetString417() As String
        Return If(Cache(417), DecodeAndCache(417, 5217, 19))
    End Function

    Public Shared Function GetString418() As String
        Return If(Cache(418), DecodeAndCache(418, 5236, 18))
    End Function

    Public Shared Function GetString419() As String
        ' Thirty-four bytes, 5254 to 5287, the longest range among texts 337 to 436. Text 420
        ' starts at 5288.
        Return If(Cache(419), DecodeAndCache(419, 5254, 34))
    End Function

    Public Shared Function GetString420() As String
        Return If(Cache(420), DecodeAndCache(420, 5288, 12))
    End Function

    Public Shared Function GetString421() As String
        Return If(Cache(421), DecodeAndCache(421, 5300, 17))
    End Function

    Public Shared Function GetString422() As String
        Return If(Cache(422), DecodeAndCache(422, 5317, 7))
    End Function

    Public Shared Function GetString423() As String
        ' Five bytes, 5324 to 5328. Text 424 starts at 5329.
        Return If(Cache(423), DecodeAndCache(423, 5324, 5))
    End Function

    Public Shared Function GetString424() As String
        Return If(Cache(424), DecodeAndCache(424, 5329, 13))
    End Function

    Public Shared Function GetString425() As String
        Return If(Cache(425), DecodeAndCache(425, 5342, 14))
    End Function

    Public Shared Function GetString426() As String
        Return If(Cache(426), DecodeAndCache(426, 5356, 18))
    End Function

    Public Shared Function GetString427() As String
        Return If(Cache(427), DecodeAndCache(427, 5374, 11))
    End Function

    Public Shared Function GetString428() As String
        ' Twenty bytes from 5385 to 5404, and 5405 starts text 429.
        Return If(Cache(428), DecodeAndCache(428, 5385, 20))
    End Function

    Public Shared Function GetString429() As String
        Return If(Cache(429), DecodeAndCache(429, 5405, 18))
    End Function

    Public Shared Function GetString430() As String
        Return If(Cache(430), DecodeAndCache(430, 5423, 8))
    End Function

    Public Shared Function GetString431() As String
        Return If(Cache(431), DecodeAndCache(431, 5431, 6))
    End Function

    Public Shared Function GetString432() As String
        Return If(Cache(432), DecodeAndCache(432, 5437, 6))
    End Function

    Public Shared Function GetString433() As String
        ' Five bytes, 5443 to 5447. Text 434 begins at 5448.
        Return If(Cache(433), DecodeAndCache(433, 5443, 5))
    End Function

    Public Shared Function GetString434() As String
        ' Thirteen bytes, 5448 to 5460. This ends just before the single byte of text 435.
        Return If(Cache(434), DecodeAndCache(434, 5448, 13))
    End Function

    Public Shared Function GetString435() As String
        ' A single byte at offset 5461 decodes to one character only if that byte is ASCII. Any
        ' other lone byte is an incomplete sequence and decodes to U+FFFD.
        Return If(Cache(435), DecodeAndCache(435, 5461, 1))
    End Function

    ''' <summary>
    ''' EncodedData is created with upper bound 5476, so its length is exactly 5477. That means the
    ''' ranges from text 0 to this one cover every byte once, and giving any text more bytes
    ''' requires a larger array and a shift of every later offset.
    ''' </summary>
    Public Shared Function GetString436() As String
        ' This is the last range, bytes 5462 to 5476. Its end, 5462 + 15 = 5477, is the minimum
        ' length of EncodedData.
        Return If(Cache(436), DecodeAndCache(436, 5462, 15))
    End Function

End Class
