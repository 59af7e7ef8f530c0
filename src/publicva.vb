''' <summary>
''' Program-wide shared state. A Module's members are Shared, so there is one copy per process and
''' every form reads and writes the same buffers, tables and flags.
''' </summary>
Module publicva
    'Read/Write EEPROM Address and Leng
    Public Const C_EEPROM_SUM As Integer = 32768
    ''' <summary>
    ''' &amp;HF00 is 3840, or 60 × 64, so it falls on the start of a 64-byte block. That block
    ''' covers bytes 3840 to 3903. The address is at least &amp;H400 (1024), so the write map
    ''' reaches it as well as the read map; bytes 0 to 1023 are reached only by reading. It is 4096
    ''' bytes, exactly 64 blocks, below C_EEPROM_ADD_CH_Band_A_CALL at &amp;H1F00. As an index it
    ''' fits EEPROM_Byte, whose last index is C_EEPROM_SUM, 32768.
    ''' </summary>
    Public Const C_EEPROM_ADD_TypeFunc As Integer = &HF00 '3840
    ''' <summary>
    ''' &amp;H1F00, &amp;H1F80, &amp;H1FC0 and &amp;H2000 are multiples of &amp;H40. Each one starts
    ''' a block in both the read and the write map, so a block transfer never splits these starting
    ''' points. The next constant starts 128 bytes after this one.
    ''' </summary>
    Public Const C_EEPROM_ADD_CH_Band_A_CALL As Integer = &H1F00
    ''' <summary>
    ''' Starts 64 bytes before C_EEPROM_ADD_CH_ScanList, which is exactly one map block.
    ''' </summary>
    Public Const C_EEPROM_ADD_CH_SaveList As Integer = &H1F80
    ''' <summary>
    ''' Starts 64 bytes, one block, before C_EEPROM_ADD_CH_0.
    ''' </summary>
    Public Const C_EEPROM_ADD_CH_ScanList As Integer = &H1FC0
    ''' <summary>
    ''' &amp;H2000 is 8192, one quarter of C_EEPROM_SUM (32768 / 4). The write map starts at
    ''' &amp;H400, so this address is write-map row (8192 − 1024) / 64 = 112. From here to
    ''' &amp;H6000, where both maps end, there are 16384 bytes, or 256 blocks of 64. It sits 256
    ''' bytes, four blocks, after C_EEPROM_ADD_CH_Band_A_CALL. The addresses declared above it start
    ''' those four blocks as two blocks from &amp;H1F00, then one from &amp;H1F80 and one from
    ''' &amp;H1FC0.
    ''' </summary>
    Public Const C_EEPROM_ADD_CH_0 As Integer = &H2000
    ''' <summary>
    ''' In Visual Basic the number in the declaration is the upper bound, so this array has 32769
    ''' entries, indices 0 to 32768. The read and write maps reach only &amp;H5FFF.
    ''' </summary>
    Public EEPROM_Byte(C_EEPROM_SUM) As Byte
   
    ''' <summary>
    ''' Bit n holds 2 to the power n; for example, Bit5 = 32 = &amp;H20. These are fields, not
    ''' Const, so a Const declaration cannot be built from them.
    ''' </summary>
    Public Bit0 As Byte = 1
    ''' <summary>
    ''' Masks combine with Or and are tested with And. Bit1 Or Bit0 is 3. The test (x And Bit1)
    ''' &lt;&gt; 0 is True for x = 6 (binary 110) but False for x = 5 (binary 101). Each mask is a
    ''' writable field, so an assignment to it anywhere changes the mask every reader gets. Nothing
    ''' in the declaration holds these fields at powers of two.
    ''' </summary>
    Public Bit1 As Byte = 2
    ''' <summary>
    ''' A bit is cleared with And Not. For x = 7, x And Not Bit2 gives 3, because Not Bit2 on a Byte
    ''' is 251 (binary 11111011). Not applied to a Byte gives a Byte, so the result can be stored
    ''' back into a Byte with no conversion.
    ''' </summary>
    Public Bit2 As Byte = 4
    ''' <summary>
    ''' A bit is flipped with Xor. 10 Xor Bit3 is 2, and 2 Xor Bit3 is 10 again, so applying it
    ''' twice restores the byte. Bit3 is the top bit of the low four bits. x And (Bit0 Or Bit1 Or
    ''' Bit2 Or Bit3), which is x And 15, keeps only those four bits; for example &amp;H5A And 15 =
    ''' &amp;HA.
    ''' </summary>
    Public Bit3 As Byte = 8
    ''' <summary>
    ''' Bit4 is the lowest bit of the high four bits. Integer division by Bit4 moves those bits
    ''' down: &amp;H5A \ Bit4 is 5, and 5 * Bit4 gives back &amp;H50. In Visual Basic, Byte times
    ''' Byte is a Byte. So 16 * Bit4 = 256 raises OverflowException under the default overflow
    ''' checking instead of wrapping to 0.
    ''' </summary>
    Public Bit4 As Byte = 16
    ''' <summary>
    ''' The top three bits together, Bit5 Or Bit6 Or Bit7, make 224 (&amp;HE0). x And 224 keeps only
    ''' those bits: 250 And 224 is 224, and 31 And 224 is 0, because 31 uses only the low five bits.
    ''' </summary>
    Public Bit5 As Byte = 32
    ''' <summary>
    ''' Its value equals &amp;H40, the block length in every address map below. The maps hold their
    ''' own literals, so changing Bit6 leaves the block sizes as they are, and the reverse is also
    ''' true. Bit6 Or Bit7 is 192 (&amp;HC0).
    ''' </summary>
    Public Bit6 As Byte = 64
    ''' <summary>
    ''' Bit7 is the top bit of a Byte. Byte has no sign, so a byte with Bit7 set is simply 128 or
    ''' more, never negative; (200 And Bit7) &lt;&gt; 0 is True. Bit7 + Bit7 would be 256, which is
    ''' outside the Byte range and raises OverflowException under default checks, while Bit7 Or Bit7
    ''' stays 128.
    ''' </summary>
    Public Bit7 As Byte = 128
    ''' <summary>
    ''' 255 is Bit0 through Bit7 combined, the mask for all eight bits of a byte.
    ''' </summary>
    Public AllBit As Byte = 255

    ''' <summary>
    ''' Integer is wide enough for these limits. The FM maximum, 10800000, is below the AIR minimum,
    ''' 11850000, so the two ranges do not overlap.
    ''' </summary>
    Public Const C_Min_FM_Freq As Integer = 6400000
    ''' <summary>
    ''' The FM span is 10800000 − 6400000 = 4400000. The last row of RxFreqRang and TxFreqRang,
    ''' 6600000 to 8800000, lies wholly inside this span, so a value such as 7000000 falls both in
    ''' the FM range and in a receive row. The top of AMFreqRang, 3000000, is below C_Min_FM_Freq,
    ''' so AM and FM do not meet. A value equal to 10800000 counts as inside only where the
    ''' comparison uses &lt;=.
    ''' </summary>
    Public Const C_Max_FM_Freq As Integer = 10800000
    ''' <summary>
    ''' These two bounds are Integer, while the band tables are UInteger. A Visual Basic comparison
    ''' between the two types widens both values, so mixing them gives no overflow at these sizes.
    ''' </summary>
    Public Const C_Min_AIR_Freq As Integer = 11850000
    ''' <summary>
    ''' The AIR span is 13400000 − 11850000 = 1550000. It starts 1050000 above C_Max_FM_Freq. It
    ''' ends 200000 below 13600000, the lowest bound of the first RxFreqRang row. The next lower
    ''' receive row ends at 8800000, so no AIR value lies in any receive or transmit row. A check
    ''' against these two bounds and a scan of RxFreqRang can therefore never both succeed for one
    ''' value.
    ''' </summary>
    Public Const C_Max_AIR_Freq As Integer = 13400000
    ''' <summary>
    ''' Three {min, max} rows in the same column layout as the other range tables, read with C_Min
    ''' and C_Max. The rows rise in value and do not overlap or touch.
    ''' </summary>
    Public AMFreqRang(,) As UInteger = {{15300, 27900}, {52000, 171000}, {300000, 3000000}}


    ''' <summary>
    ''' TypeName is a writable String, not a Const, so an assignment at run time changes what every
    ''' form reads from then on. Its name is the same as Visual Basic's built-in TypeName function.
    ''' Writing publicva.TypeName where it is used names this field explicitly.
    ''' </summary>
    Public TypeName As String = "ZALRIDOR-68D"
    ''' <summary>
    ''' The initial value has the language-region form used by .NET culture names. Like TypeName, it
    ''' is a plain shared field, so any code can replace it and every form then reads the new text.
    ''' </summary>
    Public Language As String = "zh-CN"


    'Array: [0]=Min, [1]=Max
    Public Const C_Min As Integer = 0
    ''' <summary>
    ''' Together with C_Min, this constant indexes the second dimension of every {min, max} table
    ''' here. For example, RxFreqRang(0, C_Max) is 17400000 and RxFreqRang(6, C_Min) is 6600000. Row
    ''' counts come from the first dimension: RxFreqRang.GetUpperBound(0) is 6, and
    ''' AMFreqRang.GetUpperBound(0) is 2. The second dimension of each table has upper bound 1, so
    ''' any index there other than 0 or 1 raises IndexOutOfRangeException.
    ''' </summary>
    Public Const C_Max As Integer = 1
    ''' <summary>
    ''' Seven {min, max} rows, read with C_Min and C_Max as the second index. The rows are not
    ''' sorted: the last row, 6600000 to 8800000, lies below the first. A lookup therefore has to
    ''' check every row, not stop at the first row above the value. Rows 2 and 3 share the edge
    ''' 35000000, and rows 4 and 5 share 47000000. A value exactly on one of those edges lies in two
    ''' rows if both bounds are inclusive. Values in the gaps, such as between 17400000 and
    ''' 20000000, match no row.
    ''' </summary>
    Public RxFreqRang(,) As UInteger = {{13600000, 17400000}, _
                                        {20000000, 26000000}, _
                                        {30000000, 35000000}, _
                                        {35000000, 39000000}, _
                                        {40000000, 47000000}, _
                                        {47000000, 52000000}, _
                                        {6600000, 8800000}}

    ''' <summary>
    ''' Holds the same seven rows as RxFreqRang, but as its own array. Transmit limits can be
    ''' changed without touching receive limits, and the two tables need not stay equal.
    ''' </summary>
    Public TxFreqRang(,) As UInteger = {{13600000, 17400000}, _
                                        {20000000, 26000000}, _
                                        {30000000, 35000000}, _
                                        {35000000, 39000000}, _
                                        {40000000, 47000000}, _
                                        {47000000, 52000000}, _
                                        {6600000, 8800000}}

    ''' <summary>
    ''' Upper bound 7 gives eight entries, indices 0 to 7.
    ''' </summary>
    Public BeepFlag(7) As Byte

    ''' <summary>
    ''' This Boolean starts False and has a single copy for the whole process. A value set by one
    ''' form stays in effect for every other form until some code assigns it again. Closing a form
    ''' does not reset it.
    ''' </summary>
    Public ToneValueValidatingDIS As Boolean = False


    ''' <summary>
    ''' This flag starts False. Like the other Boolean flags in this module, it is a plain field
    ''' with no change event, so a reader sees a new value only the next time it reads the field.
    ''' </summary>
    Public ChannelEditFormLoader As Boolean = False

    ''' <summary>
    ''' A Visual Basic identifier cannot begin with a digit, which is why this name and the other
    ''' _5Tone names start with an underscore. The flag starts False and _5ToneEncodeListEditRow
    ''' starts at 0, each the default for its type.
    ''' </summary>
    Public _5ToneEncodeListEditFlag As Boolean = False
    ''' <summary>
    ''' Starts at 0, which is also a valid row number, so this value alone does not show whether a
    ''' row is being edited.
    ''' </summary>
    Public _5ToneEncodeListEditRow As Integer
    ''' <summary>
    ''' Upper bound 31 gives 32 entries, indices 0 to 31.
    ''' </summary>
    Public _5ToneEncodeListFlag(31) As Byte
    ''' <summary>
    ''' Upper bound 15 gives 16 entries, indices 0 to 15. That is half the encode flag count.
    ''' </summary>
    Public _5ToneDecodeListFlag(15) As Byte
    ''' <summary>
    ''' This flag starts False. It is shared by the whole program, so it keeps the last value
    ''' assigned from any form until it is assigned again.
    ''' </summary>
    Public _5ToneLoader As Boolean = False
    ''' <summary>
    ''' This flag is separate from _5ToneLoader: setting one leaves the other as it is. Both start
    ''' False.
    ''' </summary>
    Public _5ToneLoaderEncodeMsg As Boolean = False
    ''' <summary>
    ''' Sixteen rows of sixteen values each. Rows 6 and 7 hold identical values. Several rows
    ''' contain 0, so code using a row cannot assume every column is nonzero. Changing the row count
    ''' here without changing _5ToneDefaultMsgTab leaves the two tables with different lengths.
    ''' </summary>
    Public _5ToneDefaultFreqTab(,) As UInteger = {{24000, 10600, 11600, 12700, 14000, 15300, 16700, 18300, 20000, 22000, 28000, 8100, 9700, 8850, 26000, 6800}, _
                                                {24000, 10600, 11600, 12700, 14000, 15300, 16700, 18300, 20000, 22000, 8850, 8100, 7400, 6800, 9700, 26000}, _
                                                {22000, 9700, 10600, 11600, 12700, 14000, 15300, 16700, 18300, 20000, 8850, 0, 0, 0, 24000, 0}, _
                                                {24000, 10600, 11600, 12700, 14000, 15300, 16700, 18300, 20000, 22000, 9700, 8100, 28000, 8850, 26000, 6800}, _
                                                {22000, 9700, 10600, 11600, 12700, 14000, 15300, 16700, 18300, 20000, 8250, 7400, 26000, 8850, 24000, 6800}, _
                                                {22000, 9700, 10600, 11600, 12700, 14000, 15300, 16700, 18300, 20000, 8250, 8860, 26000, 8560, 24000, 0}, _
                                                {19810, 11240, 11970, 12750, 13580, 14460, 15400, 16400, 17470, 18600, 24000, 9300, 22470, 9910, 21100, 10550}, _
                                                {19810, 11240, 11970, 12750, 13580, 14460, 15400, 16400, 17470, 18600, 24000, 9300, 22470, 9910, 21100, 10550}, _
                                                {19810, 11240, 11970, 12750, 13580, 14460, 15400, 16400, 17470, 18600, 10500, 9300, 24000, 9910, 21100, 0}, _
                                                {19810, 11240, 11970, 12750, 13580, 14460, 15400, 16400, 17470, 18600, 10550, 9300, 24000, 9910, 21100, 22470}, _
                                                {9798, 9031, 8325, 7674, 7074, 6520, 6010, 5540, 5107, 4708, 0, 0, 0, 0, 10629, 0}, _
                                                {16330, 6310, 6970, 7700, 8520, 9410, 10400, 12090, 13360, 14770, 19950, 5710, 22050, 24370, 18050, 26940}, _
                                                {6000, 7410, 8820, 10230, 11640, 13050, 14460, 15870, 17280, 18690, 21510, 24330, 20100, 22920, 4590, 10910}, _
                                                {6375, 7875, 9375, 10875, 12375, 13875, 15375, 16875, 18375, 19875, 0, 0, 0, 0, 4875, 0}, _
                                                {4000, 6970, 7700, 8520, 9410, 12090, 13350, 14770, 16330, 18000, 19000, 20000, 21000, 22000, 23000, 0}, _
                                                {24000, 10600, 11600, 12700, 14000, 15300, 16700, 18300, 20000, 22000, 28000, 8100, 9700, 8850, 26000, 9300}}
    ''' <summary>
    ''' Sixteen rows, the same count as _5ToneDefaultFreqTab, with three values each. The second and
    ''' third columns are 10 and 14 in every row. Only the first column varies, from 3 to 70.
    ''' </summary>
    Public _5ToneDefaultMsgTab(,) As UInteger = {{40, 10, 14}, _
                    {40, 10, 14}, _
                    {40, 10, 14}, _
                    {40, 10, 14}, _
                    {40, 10, 14}, _
                    {40, 10, 14}, _
                    {70, 10, 14}, _
                    {40, 10, 14}, _
                    {70, 10, 14}, _
                    {10, 10, 14}, _
                    {70, 10, 14}, _
                    {40, 10, 14}, _
                    {3, 10, 14}, _
                    {10, 10, 14}, _
                    {40, 10, 14}, _
                    {40, 10, 14}}

    ''' <summary>
    ''' This constant is an Integer, like MSCommTimeOut, so it can be assigned there with no
    ''' conversion. It is 20 more than C_MSCommTimeOut_Frame, and also 1.5 times it (40 × 1.5 = 60).
    ''' </summary>
    Public Const C_MSCommTimeOut_Tx_Connect As Integer = 60
    ''' <summary>
    ''' Being Const, the value 40 is fixed when the program is built and placed at each use, so it
    ''' cannot be changed at run time. Two uses of it always see the same number.
    ''' </summary>
    Public Const C_MSCommTimeOut_Frame As Integer = 40
    ''' <summary>
    ''' Constant limit. ChangeCOM_CNT and ChangeCOM_Count below are separate variables whose names
    ''' differ from this one only slightly.
    ''' </summary>
    Public Const C_ChangeCOM_CNT As Integer = 100
    ''' <summary>
    ''' This counter starts at 0 and, being UInteger, cannot go lower. Subtracting 1 from 0 raises
    ''' OverflowException under Visual Basic's default checks. In a comparison with the Integer
    ''' constant C_ChangeCOM_CNT (100), both sides widen to Long. So a test such as ChangeCOM_Count
    ''' &gt;= C_ChangeCOM_CNT is exact for every UInteger value, including those above
    ''' Integer.MaxValue.
    ''' </summary>
    Public ChangeCOM_Count As UInteger = 0

    ''' <summary>
    ''' UInteger has no negative values, so -1, which .NET list controls use for "no selection",
    ''' cannot be stored here; converting -1 raises OverflowException. The field starts at 0, which
    ''' is a real first position rather than an empty selection.
    ''' </summary>
    Public COM_SelectIndex As UInteger = 0
    ''' <summary>
    ''' A variable, apart from the constant C_ChangeCOM_CNT and from ChangeCOM_Count.
    ''' </summary>
    Public ChangeCOM_CNT As UInteger = 0

    ''' <summary>
    ''' As an index into the first dimension of Rw_EEPROM_Add_Length_List, valid values run from 0
    ''' to 512. If the 384-row read map is copied in, its last row is 383; for the 368-row write
    ''' map, 367; for either two-row password map, 1. A UInteger used as an array index converts to
    ''' Integer, and every value from 0 to 512 converts exactly.
    ''' </summary>
    Public Rw_EEPROM_Add_Length_ListIndex As UInteger
    ''' <summary>
    ''' The maps here hold these row counts, each found as GetUpperBound(0) + 1: read 384, write
    ''' 368, and 2 for each password map. At 64 bytes a row, they cover 24576, 23552 and 128 bytes.
    ''' Each count fits this UInteger and is no larger than the 513 rows of
    ''' Rw_EEPROM_Add_Length_List.
    ''' </summary>
    Public Rw_EEPROM_Add_Length_ListSum As UInteger
    ''' <summary>
    ''' Upper bounds 512 and 1 give 513 rows of two columns, matching the {address, length} pairs of
    ''' the maps here. The 384-row read map and the 368-row write map both fit. A map longer than
    ''' 513 rows would not.
    ''' </summary>
    Public Rw_EEPROM_Add_Length_List(512, 1) As UInteger
    ''' <summary>
    ''' Read map: 384 rows of {address, length}. Each row starts 64 (&amp;H40) bytes after the
    ''' previous one, so row n reads address n * 64. Row 60 gives &amp;HF00 (C_EEPROM_ADD_TypeFunc)
    ''' and row 128 gives &amp;H2000 (C_EEPROM_ADD_CH_0). The blocks follow each other with no gap
    ''' or overlap from &amp;H0000 up to the end of the last block at &amp;H6000, which is 24576
    ''' bytes. EEPROM_Byte bytes from &amp;H6000 up never appear in this map. Adding, removing or
    ''' reordering rows shifts every later row number.
    ''' </summary>
    Public R_EEPROM_Add_Length_List(,) As UInteger = {{0, &H40}, _
                                                       {&H40, &H40}, _
                                                       {&H80, &H40}, _
                                                       {&HC0, &H40}, _
                                                       {&H100, &H40}, _
                                                       {&H140, &H40}, _
                                                       {&H180, &H40}, _
                                                       {&H1C0, &H40}, _
                                                       {&H200, &H40}, _
                                                       {&H240, &H40}, _
                                                       {&H280, &H40}, _
                                                       {&H2C0, &H40}, _
                                                       {&H300, &H40}, _
                                                       {&H340, &H40}, _
                                                       {&H380, &H40}, _
                                                       {&H3C0, &H40}, _
                                                       {&H400, &H40}, _
                                                       {&H440, &H40}, _
                                                       {&H480, &H40}, _
                                                       {&H4C0, &H40}, _
                                                       {&H500, &H40}, _
                                                       {&H540, &H40}, _
                                                       {&H580, &H40}, _
                                                       {&H5C0, &H40}, _
                                                       {&H600, &H40}, _
                                                       {&H640, &H40}, _
                                                       {&H680, &H40}, _
                                                       {&H6C0, &H40}, _
                                                       {&H700, &H40}, _
                                                       {&H740, &H40}, _
                                                       {&H780, &H40}, _
                                                       {&H7C0, &H40}, _
                                                       {&H800, &H40}, _
                                                       {&H840, &H40}, _
                                                       {&H880, &H40}, _
                                                       {&H8C0, &H40}, _
                                                       {&H900, &H40}, _
                                                       {&H940, &H40}, _
                                                       {&H980, &H40}, _
                                                       {&H9C0, &H40}, _
                                                       {&HA00, &H40}, _
                                                       {&HA40, &H40}, _
                                                       {&HA80, &H40}, _
                                                       {&HAC0, &H40}, _
                                                       {&HB00, &H40}, _
                                                       {&HB40, &H40}, _
                                                       {&HB80, &H40}, _
                                                       {&HBC0, &H40}, _
                                                       {&HC00, &H40}, _
                                                       {&HC40, &H40}, _
                                                       {&HC80, &H40}, _
                                                       {&HCC0, &H40}, _
                                                       {&HD00, &H40}, _
                                                       {&HD40, &H40}, _
                                                       {&HD80, &H40}, _
                                                       {&HDC0, &H40}, _
                                                       {&HE00, &H40}, _
                                                       {&HE40, &H40}, _
                                                       {&HE80, &H40}, _
                                                       {&HEC0, &H40}, _
                                                       {&HF00, &H40}, _
                                                       {&HF40, &H40}, _
                                                       {&HF80, &H40}, _
                                                       {&HFC0, &H40}, _
                                                       {&H1000, &H40}, _
                                                       {&H1040, &H40}, _
                                                       {&H1080, &H40}, _
                                                       {&H10C0, &H40}, _
                                                       {&H1100, &H40}, _
                                                       {&H1140, &H40}, _
                                                       {&H1180, &H40}, _
                                                       {&H11C0, &H40}, _
                                                       {&H1200, &H40}, _
                                                       {&H1240, &H40}, _
                                                       {&H1280, &H40}, _
                                                       {&H12C0, &H40}, _
                                                       {&H1300, &H40}, _
                                                       {&H1340, &H40}, _
                                                       {&H1380, &H40}, _
                                                       {&H13C0, &H40}, _
                                                       {&H1400, &H40}, _
                                                       {&H1440, &H40}, _
                                                       {&H1480, &H40}, _
                                                       {&H14C0, &H40}, _
                                                       {&H1500, &H40}, _
                                                       {&H1540, &H40}, _
                                                       {&H1580, &H40}, _
                                                       {&H15C0, &H40}, _
                                                       {&H1600, &H40}, _
                                                       {&H1640, &H40}, _
                                                       {&H1680, &H40}, _
                                                       {&H16C0, &H40}, _
                                                       {&H1700, &H40}, _
                                                       {&H1740, &H40}, _
                                                       {&H1780, &H40}, _
                                                       {&H17C0, &H40}, _
                                                       {&H1800, &H40}, _
                                                       {&H1840, &H40}, _
                                                       {&H1880, &H40}, _
                                                       {&H18C0, &H40}, _
                                                       {&H1900, &H40}, _
                                                       {&H1940, &H40}, _
                                                       {&H1980, &H40}, _
                                                       {&H19C0, &H40}, _
                                                       {&H1A00, &H40}, _
                                                       {&H1A40, &H40}, _
                                                       {&H1A80, &H40}, _
                                                       {&H1AC0, &H40}, _
                                                       {&H1B00, &H40}, _
                                                       {&H1B40, &H40}, _
                                                       {&H1B80, &H40}, _
                                                       {&H1BC0, &H40}, _
                                                       {&H1C00, &H40}, _
                                                       {&H1C40, &H40}, _
                                                       {&H1C80, &H40}, _
                                                       {&H1CC0, &H40}, _
                                                       {&H1D00, &H40}, _
                                                       {&H1D40, &H40}, _
                                                       {&H1D80, &H40}, _
                                                       {&H1DC0, &H40}, _
                                                       {&H1E00, &H40}, _
                                                       {&H1E40, &H40}, _
                                                       {&H1E80, &H40}, _
                                                       {&H1EC0, &H40}, _
                                                       {&H1F00, &H40}, _
                                                       {&H1F40, &H40}, _
                                                       {&H1F80, &H40}, _
                                                       {&H1FC0, &H40}, _
                                                       {&H2000, &H40}, _
                                                       {&H2040, &H40}, _
                                                       {&H2080, &H40}, _
                                                       {&H20C0, &H40}, _
                                                       {&H2100, &H40}, _
                                                       {&H2140, &H40}, _
                                                       {&H2180, &H40}, _
                                                       {&H21C0, &H40}, _
                                                       {&H2200, &H40}, _
                                                       {&H2240, &H40}, _
                                                       {&H2280, &H40}, _
                                                       {&H22C0, &H40}, _
                                                       {&H2300, &H40}, _
                                                       {&H2340, &H40}, _
                                                       {&H2380, &H40}, _
                                                       {&H23C0, &H40}, _
                                                       {&H2400, &H40}, _
                                                       {&H2440, &H40}, _
                                                       {&H2480, &H40}, _
                                                       {&H24C0, &H40}, _
                                                       {&H2500, &H40}, _
                                                       {&H2540, &H40}, _
                                                       {&H2580, &H40}, _
                                                       {&H25C0, &H40}, _
                                                       {&H2600, &H40}, _
                                                       {&H2640, &H40}, _
                                                       {&H2680, &H40}, _
                                                       {&H26C0, &H40}, _
                                                       {&H2700, &H40}, _
                                                       {&H2740, &H40}, _
                                                       {&H2780, &H40}, _
                                                       {&H27C0, &H40}, _
                                                       {&H2800, &H40}, _
                                                       {&H2840, &H40}, _
                                                       {&H2880, &H40}, _
                                                       {&H28C0, &H40}, _
                                                       {&H2900, &H40}, _
                                                       {&H2940, &H40}, _
                                                       {&H2980, &H40}, _
                                                       {&H29C0, &H40}, _
                                                       {&H2A00, &H40}, _
                                                       {&H2A40, &H40}, _
                                                       {&H2A80, &H40}, _
                                                       {&H2AC0, &H40}, _
                                                       {&H2B00, &H40}, _
                                                       {&H2B40, &H40}, _
                                                       {&H2B80, &H40}, _
                                                       {&H2BC0, &H40}, _
                                                       {&H2C00, &H40}, _
                                                       {&H2C40, &H40}, _
                                                       {&H2C80, &H40}, _
                                                       {&H2CC0, &H40}, _
                                                       {&H2D00, &H40}, _
                                                       {&H2D40, &H40}, _
                                                       {&H2D80, &H40}, _
                                                       {&H2DC0, &H40}, _
                                                       {&H2E00, &H40}, _
                                                       {&H2E40, &H40}, _
                                                       {&H2E80, &H40}, _
                                                       {&H2EC0, &H40}, _
                                                       {&H2F00, &H40}, _
                                                       {&H2F40, &H40}, _
                                                       {&H2F80, &H40}, _
                                                       {&H2FC0, &H40}, _
                                                       {&H3000, &H40}, _
                                                       {&H3040, &H40}, _
                                                       {&H3080, &H40}, _
                                                       {&H30C0, &H40}, _
                                                       {&H3100, &H40}, _
                                                       {&H3140, &H40}, _
                                                       {&H3180, &H40}, _
                                                       {&H31C0, &H40}, _
                                                       {&H3200, &H40}, _
                                                       {&H3240, &H40}, _
                                                       {&H3280, &H40}, _
                                                       {&H32C0, &H40}, _
                                                       {&H3300, &H40}, _
                                                       {&H3340, &H40}, _
                                                       {&H3380, &H40}, _
                                                       {&H33C0, &H40}, _
                                                       {&H3400, &H40}, _
                                                       {&H3440, &H40}, _
                                                       {&H3480, &H40}, _
                                                       {&H34C0, &H40}, _
                                                       {&H3500, &H40}, _
                                                       {&H3540, &H40}, _
                                                       {&H3580, &H40}, _
                                                       {&H35C0, &H40}, _
                                                       {&H3600, &H40}, _
                                                       {&H3640, &H40}, _
                                                       {&H3680, &H40}, _
                                                       {&H36C0, &H40}, _
                                                       {&H3700, &H40}, _
                                                       {&H3740, &H40}, _
                                                       {&H3780, &H40}, _
                                                       {&H37C0, &H40}, _
                                                       {&H3800, &H40}, _
                                                       {&H3840, &H40}, _
                                                       {&H3880, &H40}, _
                                                       {&H38C0, &H40}, _
                                                       {&H3900, &H40}, _
                                                       {&H3940, &H40}, _
                                                       {&H3980, &H40}, _
                                                       {&H39C0, &H40}, _
                                                       {&H3A00, &H40}, _
                                                       {&H3A40, &H40}, _
                                                       {&H3A80, &H40}, _
                                                       {&H3AC0, &H40}, _
                                                       {&H3B00, &H40}, _
                                                       {&H3B40, &H40}, _
                                                       {&H3B80, &H40}, _
                                                       {&H3BC0, &H40}, _
                                                       {&H3C00, &H40}, _
                                                       {&H3C40, &H40}, _
                                                       {&H3C80, &H40}, _
                                                       {&H3CC0, &H40}, _
                                                       {&H3D00, &H40}, _
                                                       {&H3D40, &H40}, _
                                                       {&H3D80, &H40}, _
                                                       {&H3DC0, &H40}, _
                                                       {&H3E00, &H40}, _
                                                       {&H3E40, &H40}, _
                                                       {&H3E80, &H40}, _
                                                       {&H3EC0, &H40}, _
                                                       {&H3F00, &H40}, _
                                                       {&H3F40, &H40}, _
                                                       {&H3F80, &H40}, _
                                                       {&H3FC0, &H40}, _
                                                       {&H4000, &H40}, _
                                                       {&H4040, &H40}, _
                                                       {&H4080, &H40}, _
                                                       {&H40C0, &H40}, _
                                                       {&H4100, &H40}, _
                                                       {&H4140, &H40}, _
                                                       {&H4180, &H40}, _
                                                       {&H41C0, &H40}, _
                                                       {&H4200, &H40}, _
                                                       {&H4240, &H40}, _
                                                       {&H4280, &H40}, _
                                                       {&H42C0, &H40}, _
                                                       {&H4300, &H40}, _
                                                       {&H4340, &H40}, _
                                                       {&H4380, &H40}, _
                                                       {&H43C0, &H40}, _
                                                       {&H4400, &H40}, _
                                                       {&H4440, &H40}, _
                                                       {&H4480, &H40}, _
                                                       {&H44C0, &H40}, _
                                                       {&H4500, &H40}, _
                                                       {&H4540, &H40}, _
                                                       {&H4580, &H40}, _
                                                       {&H45C0, &H40}, _
                                                       {&H4600, &H40}, _
                                                       {&H4640, &H40}, _
                                                       {&H4680, &H40}, _
                                                       {&H46C0, &H40}, _
                                                       {&H4700, &H40}, _
                                                       {&H4740, &H40}, _
                                                       {&H4780, &H40}, _
                                                       {&H47C0, &H40}, _
                                                       {&H4800, &H40}, _
                                                       {&H4840, &H40}, _
                                                       {&H4880, &H40}, _
                                                       {&H48C0, &H40}, _
                                                       {&H4900, &H40}, _
                                                       {&H4940, &H40}, _
                                                       {&H4980, &H40}, _
                                                       {&H49C0, &H40}, _
                                                       {&H4A00, &H40}, _
                                                       {&H4A40, &H40}, _
                                                       {&H4A80, &H40}, _
                                                       {&H4AC0, &H40}, _
                                                       {&H4B00, &H40}, _
                                                       {&H4B40, &H40}, _
                                                       {&H4B80, &H40}, _
                                                       {&H4BC0, &H40}, _
                                                       {&H4C00, &H40}, _
                                                       {&H4C40, &H40}, _
                                                       {&H4C80, &H40}, _
                                                       {&H4CC0, &H40}, _
                                                       {&H4D00, &H40}, _
                                                       {&H4D40, &H40}, _
                                                       {&H4D80, &H40}, _
                                                       {&H4DC0, &H40}, _
                                                       {&H4E00, &H40}, _
                                                       {&H4E40, &H40}, _
                                                       {&H4E80, &H40}, _
                                                       {&H4EC0, &H40}, _
                                                       {&H4F00, &H40}, _
                                                       {&H4F40, &H40}, _
                                                       {&H4F80, &H40}, _
                                                       {&H4FC0, &H40}, _
                                                       {&H5000, &H40}, _
                                                       {&H5040, &H40}, _
                                                       {&H5080, &H40}, _
                                                       {&H50C0, &H40}, _
                                                       {&H5100, &H40}, _
                                                       {&H5140, &H40}, _
                                                       {&H5180, &H40}, _
                                                       {&H51C0, &H40}, _
                                                       {&H5200, &H40}, _
                                                       {&H5240, &H40}, _
                                                       {&H5280, &H40}, _
                                                       {&H52C0, &H40}, _
                                                       {&H5300, &H40}, _
                                                       {&H5340, &H40}, _
                                                       {&H5380, &H40}, _
                                                       {&H53C0, &H40}, _
                                                       {&H5400, &H40}, _
                                                       {&H5440, &H40}, _
                                                       {&H5480, &H40}, _
                                                       {&H54C0, &H40}, _
                                                       {&H5500, &H40}, _
                                                       {&H5540, &H40}, _
                                                       {&H5580, &H40}, _
                                                       {&H55C0, &H40}, _
                                                       {&H5600, &H40}, _
                                                       {&H5640, &H40}, _
                                                       {&H5680, &H40}, _
                                                       {&H56C0, &H40}, _
                                                       {&H5700, &H40}, _
                                                       {&H5740, &H40}, _
                                                       {&H5780, &H40}, _
                                                       {&H57C0, &H40}, _
                                                       {&H5800, &H40}, _
                                                       {&H5840, &H40}, _
                                                       {&H5880, &H40}, _
                                                       {&H58C0, &H40}, _
                                                       {&H5900, &H40}, _
                                                       {&H5940, &H40}, _
                                                       {&H5980, &H40}, _
                                                       {&H59C0, &H40}, _
                                                       {&H5A00, &H40}, _
                                                       {&H5A40, &H40}, _
                                                       {&H5A80, &H40}, _
                                                       {&H5AC0, &H40}, _
                                                       {&H5B00, &H40}, _
                                                       {&H5B40, &H40}, _
                                                       {&H5B80, &H40}, _
                                                       {&H5BC0, &H40}, _
                                                       {&H5C00, &H40}, _
                                                       {&H5C40, &H40}, _
                                                       {&H5C80, &H40}, _
                                                       {&H5CC0, &H40}, _
                                                       {&H5D00, &H40}, _
                                                       {&H5D40, &H40}, _
                                                       {&H5D80, &H40}, _
                                                       {&H5DC0, &H40}, _
                                                       {&H5E00, &H40}, _
                                                       {&H5E40, &H40}, _
                                                       {&H5E80, &H40}, _
                                                       {&H5EC0, &H40}, _
                                                       {&H5F00, &H40}, _
                                                       {&H5F40, &H40}, _
                                                       {&H5F80, &H40}, _
                                                       {&H5FC0, &H40}}
    ''' <summary>
    ''' Write map: 368 rows in the same {address, length} form. It starts at &amp;H400, so the first
    ''' 16 read blocks (&amp;H0000 to &amp;H03FF, 1024 bytes) are read but not written by this map.
    ''' Row n here covers the same bytes as read-map row n + 16. For example, write row 44 is
    ''' &amp;HF00, the same as read row 60. It ends at &amp;H6000 like the read map.
    ''' </summary>
    Public W_EEPROM_Add_Length_List(,) As UInteger = {{&H400, &H40}, _
                                                       {&H440, &H40}, _
                                                       {&H480, &H40}, _
                                                       {&H4C0, &H40}, _
                                                       {&H500, &H40}, _
                                                       {&H540, &H40}, _
                                                       {&H580, &H40}, _
                                                       {&H5C0, &H40}, _
                                                       {&H600, &H40}, _
                                                       {&H640, &H40}, _
                                                       {&H680, &H40}, _
                                                       {&H6C0, &H40}, _
                                                       {&H700, &H40}, _
                                                       {&H740, &H40}, _
                                                       {&H780, &H40}, _
                                                       {&H7C0, &H40}, _
                                                       {&H800, &H40}, _
                                                       {&H840, &H40}, _
                                                       {&H880, &H40}, _
                                                       {&H8C0, &H40}, _
                                                       {&H900, &H40}, _
                                                       {&H940, &H40}, _
                                                       {&H980, &H40}, _
                                                       {&H9C0, &H40}, _
                                                       {&HA00, &H40}, _
                                                       {&HA40, &H40}, _
                                                       {&HA80, &H40}, _
                                                       {&HAC0, &H40}, _
                                                       {&HB00, &H40}, _
                                                       {&HB40, &H40}, _
                                                       {&HB80, &H40}, _
                                                       {&HBC0, &H40}, _
                                                       {&HC00, &H40}, _
                                                       {&HC40, &H40}, _
                                                       {&HC80, &H40}, _
                                                       {&HCC0, &H40}, _
                                                       {&HD00, &H40}, _
                                                       {&HD40, &H40}, _
                                                       {&HD80, &H40}, _
                                                       {&HDC0, &H40}, _
                                                       {&HE00, &H40}, _
                                                       {&HE40, &H40}, _
                                                       {&HE80, &H40}, _
                                                       {&HEC0, &H40}, _
                                                       {&HF00, &H40}, _
                                                       {&HF40, &H40}, _
                                                       {&HF80, &H40}, _
                                                       {&HFC0, &H40}, _
                                                       {&H1000, &H40}, _
                                                       {&H1040, &H40}, _
                                                       {&H1080, &H40}, _
                                                       {&H10C0, &H40}, _
                                                       {&H1100, &H40}, _
                                                       {&H1140, &H40}, _
                                                       {&H1180, &H40}, _
                                                       {&H11C0, &H40}, _
                                                       {&H1200, &H40}, _
                                                       {&H1240, &H40}, _
                                                       {&H1280, &H40}, _
                                                       {&H12C0, &H40}, _
                                                       {&H1300, &H40}, _
                                                       {&H1340, &H40}, _
                                                       {&H1380, &H40}, _
                                                       {&H13C0, &H40}, _
                                                       {&H1400, &H40}, _
                                                       {&H1440, &H40}, _
                                                       {&H1480, &H40}, _
                                                       {&H14C0, &H40}, _
                                                       {&H1500, &H40}, _
                                                       {&H1540, &H40}, _
                                                       {&H1580, &H40}, _
                                                       {&H15C0, &H40}, _
                                                       {&H1600, &H40}, _
                                                       {&H1640, &H40}, _
                                                       {&H1680, &H40}, _
                                                       {&H16C0, &H40}, _
                                                       {&H1700, &H40}, _
                                                       {&H1740, &H40}, _
                                                       {&H1780, &H40}, _
                                                       {&H17C0, &H40}, _
                                                       {&H1800, &H40}, _
                                                       {&H1840, &H40}, _
                                                       {&H1880, &H40}, _
                                                       {&H18C0, &H40}, _
                                                       {&H1900, &H40}, _
                                                       {&H1940, &H40}, _
                                                       {&H1980, &H40}, _
                                                       {&H19C0, &H40}, _
                                                       {&H1A00, &H40}, _
                                                       {&H1A40, &H40}, _
                                                       {&H1A80, &H40}, _
                                                       {&H1AC0, &H40}, _
                                                       {&H1B00, &H40}, _
                                                       {&H1B40, &H40}, _
                                                       {&H1B80, &H40}, _
                                                       {&H1BC0, &H40}, _
                                                       {&H1C00, &H40}, _
                                                       {&H1C40, &H40}, _
                                                       {&H1C80, &H40}, _
                                                       {&H1CC0, &H40}, _
                                                       {&H1D00, &H40}, _
                                                       {&H1D40, &H40}, _
                                                       {&H1D80, &H40}, _
                                                       {&H1DC0, &H40}, _
                                                       {&H1E00, &H40}, _
                                                       {&H1E40, &H40}, _
                                                       {&H1E80, &H40}, _
                                                       {&H1EC0, &H40}, _
                                                       {&H1F00, &H40}, _
                                                       {&H1F40, &H40}, _
                                                       {&H1F80, &H40}, _
                                                       {&H1FC0, &H40}, _
                                                       {&H2000, &H40}, _
                                                       {&H2040, &H40}, _
                                                       {&H2080, &H40}, _
                                                       {&H20C0, &H40}, _
                                                       {&H2100, &H40}, _
                                                       {&H2140, &H40}, _
                                                       {&H2180, &H40}, _
                                                       {&H21C0, &H40}, _
                                                       {&H2200, &H40}, _
                                                       {&H2240, &H40}, _
                                                       {&H2280, &H40}, _
                                                       {&H22C0, &H40}, _
                                                       {&H2300, &H40}, _
                                                       {&H2340, &H40}, _
                                                       {&H2380, &H40}, _
                                                       {&H23C0, &H40}, _
                                                       {&H2400, &H40}, _
                                                       {&H2440, &H40}, _
                                                       {&H2480, &H40}, _
                                                       {&H24C0, &H40}, _
                                                       {&H2500, &H40}, _
                                                       {&H2540, &H40}, _
                                                       {&H2580, &H40}, _
                                                       {&H25C0, &H40}, _
                                                       {&H2600, &H40}, _
                                                       {&H2640, &H40}, _
                                                       {&H2680, &H40}, _
                                                       {&H26C0, &H40}, _
                                                       {&H2700, &H40}, _
                                                       {&H2740, &H40}, _
                                                       {&H2780, &H40}, _
                                                       {&H27C0, &H40}, _
                                                       {&H2800, &H40}, _
                                                       {&H2840, &H40}, _
                                                       {&H2880, &H40}, _
                                                       {&H28C0, &H40}, _
                                                       {&H2900, &H40}, _
                                                       {&H2940, &H40}, _
                                                       {&H2980, &H40}, _
                                                       {&H29C0, &H40}, _
                                                       {&H2A00, &H40}, _
                                                       {&H2A40, &H40}, _
                                                       {&H2A80, &H40}, _
                                                       {&H2AC0, &H40}, _
                                                       {&H2B00, &H40}, _
                                                       {&H2B40, &H40}, _
                                                       {&H2B80, &H40}, _
                                                       {&H2BC0, &H40}, _
                                                       {&H2C00, &H40}, _
                                                       {&H2C40, &H40}, _
                                                       {&H2C80, &H40}, _
                                                       {&H2CC0, &H40}, _
                                                       {&H2D00, &H40}, _
                                                       {&H2D40, &H40}, _
                                                       {&H2D80, &H40}, _
                                                       {&H2DC0, &H40}, _
                                                       {&H2E00, &H40}, _
                                                       {&H2E40, &H40}, _
                                                       {&H2E80, &H40}, _
                                                       {&H2EC0, &H40}, _
                                                       {&H2F00, &H40}, _
                                                       {&H2F40, &H40}, _
                                                       {&H2F80, &H40}, _
                                                       {&H2FC0, &H40}, _
                                                       {&H3000, &H40}, _
                                                       {&H3040, &H40}, _
                                                       {&H3080, &H40}, _
                                                       {&H30C0, &H40}, _
                                                       {&H3100, &H40}, _
                                                       {&H3140, &H40}, _
                                                       {&H3180, &H40}, _
                                                       {&H31C0, &H40}, _
                                                       {&H3200, &H40}, _
                                                       {&H3240, &H40}, _
                                                       {&H3280, &H40}, _
                                                       {&H32C0, &H40}, _
                                                       {&H3300, &H40}, _
                                                       {&H3340, &H40}, _
                                                       {&H3380, &H40}, _
                                                       {&H33C0, &H40}, _
                                                       {&H3400, &H40}, _
                                                       {&H3440, &H40}, _
                                                       {&H3480, &H40}, _
                                                       {&H34C0, &H40}, _
                                                       {&H3500, &H40}, _
                                                       {&H3540, &H40}, _
                                                       {&H3580, &H40}, _
                                                       {&H35C0, &H40}, _
                                                       {&H3600, &H40}, _
                                                       {&H3640, &H40}, _
                                                       {&H3680, &H40}, _
                                                       {&H36C0, &H40}, _
                                                       {&H3700, &H40}, _
                                                       {&H3740, &H40}, _
                                                       {&H3780, &H40}, _
                                                       {&H37C0, &H40}, _
                                                       {&H3800, &H40}, _
                                                       {&H3840, &H40}, _
                                                       {&H3880, &H40}, _
                                                       {&H38C0, &H40}, _
                                                       {&H3900, &H40}, _
                                                       {&H3940, &H40}, _
                                                       {&H3980, &H40}, _
                                                       {&H39C0, &H40}, _
                                                       {&H3A00, &H40}, _
                                                       {&H3A40, &H40}, _
                                                       {&H3A80, &H40}, _
                                                       {&H3AC0, &H40}, _
                                                       {&H3B00, &H40}, _
                                                       {&H3B40, &H40}, _
                                                       {&H3B80, &H40}, _
                                                       {&H3BC0, &H40}, _
                                                       {&H3C00, &H40}, _
                                                       {&H3C40, &H40}, _
                                                       {&H3C80, &H40}, _
                                                       {&H3CC0, &H40}, _
                                                       {&H3D00, &H40}, _
                                                       {&H3D40, &H40}, _
                                                       {&H3D80, &H40}, _
                                                       {&H3DC0, &H40}, _
                                                       {&H3E00, &H40}, _
                                                       {&H3E40, &H40}, _
                                                       {&H3E80, &H40}, _
                                                       {&H3EC0, &H40}, _
                                                       {&H3F00, &H40}, _
                                                       {&H3F40, &H40}, _
                                                       {&H3F80, &H40}, _
                                                       {&H3FC0, &H40}, _
                                                       {&H4000, &H40}, _
                                                       {&H4040, &H40}, _
                                                       {&H4080, &H40}, _
                                                       {&H40C0, &H40}, _
                                                       {&H4100, &H40}, _
                                                       {&H4140, &H40}, _
                                                       {&H4180, &H40}, _
                                                       {&H41C0, &H40}, _
                                                       {&H4200, &H40}, _
                                                       {&H4240, &H40}, _
                                                       {&H4280, &H40}, _
                                                       {&H42C0, &H40}, _
                                                       {&H4300, &H40}, _
                                                       {&H4340, &H40}, _
                                                       {&H4380, &H40}, _
                                                       {&H43C0, &H40}, _
                                                       {&H4400, &H40}, _
                                                       {&H4440, &H40}, _
                                                       {&H4480, &H40}, _
                                                       {&H44C0, &H40}, _
                                                       {&H4500, &H40}, _
                                                       {&H4540, &H40}, _
                                                       {&H4580, &H40}, _
                                                       {&H45C0, &H40}, _
                                                       {&H4600, &H40}, _
                                                       {&H4640, &H40}, _
                                                       {&H4680, &H40}, _
                                                       {&H46C0, &H40}, _
                                                       {&H4700, &H40}, _
                                                       {&H4740, &H40}, _
                                                       {&H4780, &H40}, _
                                                       {&H47C0, &H40}, _
                                                       {&H4800, &H40}, _
                                                       {&H4840, &H40}, _
                                                       {&H4880, &H40}, _
                                                       {&H48C0, &H40}, _
                                                       {&H4900, &H40}, _
                                                       {&H4940, &H40}, _
                                                       {&H4980, &H40}, _
                                                       {&H49C0, &H40}, _
                                                       {&H4A00, &H40}, _
                                                       {&H4A40, &H40}, _
                                                       {&H4A80, &H40}, _
                                                       {&H4AC0, &H40}, _
                                                       {&H4B00, &H40}, _
                                                       {&H4B40, &H40}, _
                                                       {&H4B80, &H40}, _
                                                       {&H4BC0, &H40}, _
                                                       {&H4C00, &H40}, _
                                                       {&H4C40, &H40}, _
                                                       {&H4C80, &H40}, _
                                                       {&H4CC0, &H40}, _
                                                       {&H4D00, &H40}, _
                                                       {&H4D40, &H40}, _
                                                       {&H4D80, &H40}, _
                                                       {&H4DC0, &H40}, _
                                                       {&H4E00, &H40}, _
                                                       {&H4E40, &H40}, _
                                                       {&H4E80, &H40}, _
                                                       {&H4EC0, &H40}, _
                                                       {&H4F00, &H40}, _
                                                       {&H4F40, &H40}, _
                                                       {&H4F80, &H40}, _
                                                       {&H4FC0, &H40}, _
                                                       {&H5000, &H40}, _
                                                       {&H5040, &H40}, _
                                                       {&H5080, &H40}, _
                                                       {&H50C0, &H40}, _
                                                       {&H5100, &H40}, _
                                                       {&H5140, &H40}, _
                                                       {&H5180, &H40}, _
                                                       {&H51C0, &H40}, _
                                                       {&H5200, &H40}, _
                                                       {&H5240, &H40}, _
                                                       {&H5280, &H40}, _
                                                       {&H52C0, &H40}, _
                                                       {&H5300, &H40}, _
                                                       {&H5340, &H40}, _
                                                       {&H5380, &H40}, _
                                                       {&H53C0, &H40}, _
                                                       {&H5400, &H40}, _
                                                       {&H5440, &H40}, _
                                                       {&H5480, &H40}, _
                                                       {&H54C0, &H40}, _
                                                       {&H5500, &H40}, _
                                                       {&H5540, &H40}, _
                                                       {&H5580, &H40}, _
                                                       {&H55C0, &H40}, _
                                                       {&H5600, &H40}, _
                                                       {&H5640, &H40}, _
                                                       {&H5680, &H40}, _
                                                       {&H56C0, &H40}, _
                                                       {&H5700, &H40}, _
                                                       {&H5740, &H40}, _
                                                       {&H5780, &H40}, _
                                                       {&H57C0, &H40}, _
                                                       {&H5800, &H40}, _
                                                       {&H5840, &H40}, _
                                                       {&H5880, &H40}, _
                                                       {&H58C0, &H40}, _
                                                       {&H5900, &H40}, _
                                                       {&H5940, &H40}, _
                                                       {&H5980, &H40}, _
                                                       {&H59C0, &H40}, _
                                                       {&H5A00, &H40}, _
                                                       {&H5A40, &H40}, _
                                                       {&H5A80, &H40}, _
                                                       {&H5AC0, &H40}, _
                                                       {&H5B00, &H40}, _
                                                       {&H5B40, &H40}, _
                                                       {&H5B80, &H40}, _
                                                       {&H5BC0, &H40}, _
                                                       {&H5C00, &H40}, _
                                                       {&H5C40, &H40}, _
                                                       {&H5C80, &H40}, _
                                                       {&H5CC0, &H40}, _
                                                       {&H5D00, &H40}, _
                                                       {&H5D40, &H40}, _
                                                       {&H5D80, &H40}, _
                                                       {&H5DC0, &H40}, _
                                                       {&H5E00, &H40}, _
                                                       {&H5E40, &H40}, _
                                                       {&H5E80, &H40}, _
                                                       {&H5EC0, &H40}, _
                                                       {&H5F00, &H40}, _
                                                       {&H5F40, &H40}, _
                                                       {&H5F80, &H40}, _
                                                       {&H5FC0, &H40}}

    ''' <summary>
    ''' Password read map: two 64-byte blocks covering &amp;H0000 to &amp;H007F. These bytes lie
    ''' inside the 1024 bytes the write map skips.
    ''' </summary>
    Public RPassword_EEPROM_Add_Length_List(,) As UInteger = {{0, &H40}, _
                                                               {&H40, &H40}}
    ''' <summary>
    ''' Same two blocks as the password read map, but a separate array, so editing one leaves the
    ''' other as it is. Among the maps here, this is the only write map that covers &amp;H0000 to
    ''' &amp;H007F.
    ''' </summary>
    Public WPassword_EEPROM_Add_Length_List(,) As UInteger = {{0, &H40}, _
                                                               {&H40, &H40}}

    ''' <summary>
    ''' Upper bound &amp;H200 gives 513 bytes, several times the 64-byte block size used by every
    ''' map here.
    ''' </summary>
    Public ReceivedDataBuf(&H200) As Byte
    ''' <summary>
    ''' Same 513-byte size as ReceivedDataBuf.
    ''' </summary>
    Public SendDataBuf(&H200) As Byte


    ''' <summary>
    ''' With no initializer, this field starts at 0, the UInteger default. It is a number rather
    ''' than a Boolean, so it can hold more than two states. The declaration does not fix which
    ''' number stands for which state.
    ''' </summary>
    Public MSCommStatus As UInteger
    ''' <summary>
    ''' This count starts at 0. ReceivedDataBuf has 513 entries, indices 0 to 512, so 513 is the
    ''' most bytes it can hold, and a count used as the next write index must stay at or below 512.
    ''' A five-byte reply such as Rx_Connect_OK fills indices 0 to 4; the four-byte Rx_GetBandMsg
    ''' fills 0 to 3.
    ''' </summary>
    Public ReceivedCount As UInteger
    ''' <summary>
    ''' Separate from the two C_MSCommTimeOut constants above. The constants are not changed by
    ''' assigning this variable.
    ''' </summary>
    Public MSCommTimeOut As Integer
    ''' <summary>
    ''' This count starts at 0 and, being UInteger, cannot be decremented below 0 without
    ''' OverflowException. It is a separate field from ChangeCOM_Count, so counting reconnections
    ''' leaves the port-change count unchanged.
    ''' </summary>
    Public MSCommReconnectionCount As UInteger
    ''' <summary>
    ''' With no initializer, this field holds Nothing at start, unlike Rw_PasswordStr, which is
    ''' initialized. Calling a member such as .Length on Nothing raises NullReferenceException.
    ''' String.IsNullOrEmpty(MscommCom) tests for both Nothing and a zero-length string in one call.
    ''' </summary>
    Public MscommCom As String
    ''' <summary>
    ''' Because it lives in a Module, any text assigned here stays in memory for the life of the
    ''' process, and any form can read it. The initializer makes it a zero-length String rather than
    ''' Nothing, so its members can be called before the first assignment.
    ''' </summary>
    Public Rw_PasswordStr As String = ""
    ''' <summary>
    ''' This flag starts False. Once it is set to True, it stays True for every reader until code
    ''' assigns False again, so a check made before a later transfer still sees the earlier True
    ''' unless the flag has been cleared.
    ''' </summary>
    Public F_MSCommStop As Boolean = False

    ''' <summary>
    ''' Every frame in this module starts with &amp;H2, and all the five-byte ones end with &amp;H3.
    ''' The Tx frames share their first two bytes and differ only in the third and fourth.
    ''' </summary>
    Public Tx_Connect() As Byte = {&H2, &H23, &HE0, &HFB, &H3}
    ''' <summary>
    ''' The same five bytes appear in Rx_Password_OK, Rx_MSCommFinish_OK and Rx_CRC_DATA_OK. A reply
    ''' alone cannot show which of these it answers, so its meaning comes from the request sent just
    ''' before it.
    ''' </summary>
    Public Rx_Connect_OK() As Byte = {&H2, &H41, &H43, &H4B, &H3}

    ''' <summary>
    ''' Differs from Tx_Connect only in the third and fourth bytes. Its expected reply is
    ''' Rx_GetBandMsg, not one of the shared five-byte replies.
    ''' </summary>
    Public Tx_GetBandMsg() As Byte = {&H2, &H23, &HE1, &HFA, &H3}
    ''' <summary>
    ''' Unlike every other frame here, this one has four bytes and no closing &amp;H3. Code must not
    ''' assume a fixed five-byte frame length.
    ''' </summary>
    Public Rx_GetBandMsg() As Byte = {&H2, &H23, &HE2, &HF9}

    ''' <summary>
    ''' Although it holds the same five bytes as Rx_Connect_OK, it is its own array object, so
    ''' Rx_Password_OK Is Rx_Connect_OK is False. Visual Basic has no = operator for arrays. A
    ''' received reply is matched element by element, for example with Enumerable.SequenceEqual, and
    ''' such a comparison gives the same result for every one of the identical OK replies.
    ''' </summary>
    Public Rx_Password_OK() As Byte = {&H2, &H41, &H43, &H4B, &H3}
    ''' <summary>
    ''' Same bytes as Rx_CRC_DATA_Error. As with the matching OK replies, only the request sent
    ''' before it tells the two cases apart.
    ''' </summary>
    Public Rx_Password_Error() As Byte = {&H2, &H4E, &H41, &H4B, &H3}
    ''' <summary>
    ''' Differs from the other Tx frames only in the third and fourth bytes. The expected reply,
    ''' Rx_MSCommFinish_OK, has the same bytes as the connect and password replies.
    ''' </summary>
    Public Tx_MSCommFinish() As Byte = {&H2, &H23, &HE7, &HF4, &H3}
    ''' <summary>
    ''' A match against this frame involves five bytes, indices 0 to 4. At least five received bytes
    ''' must be present before the comparison can succeed, and a comparison made after only four
    ''' would check just the first four.
    ''' </summary>
    Public Rx_MSCommFinish_OK() As Byte = {&H2, &H41, &H43, &H4B, &H3}

    ''' <summary>
    ''' Identical to Rx_Connect_OK and the other OK replies, but a separate array, so changing one
    ''' does not change the rest.
    ''' </summary>
    Public Rx_CRC_DATA_OK() As Byte = {&H2, &H41, &H43, &H4B, &H3}
    ''' <summary>
    ''' This reply differs from Rx_CRC_DATA_OK only at index 1, &amp;H4E here against &amp;H41
    ''' there. Indices 0, 2, 3 and 4 are equal in both, so once the other four bytes have matched,
    ''' checking index 1 alone tells the two replies apart.
    ''' </summary>
    Public Rx_CRC_DATA_Error() As Byte = {&H2, &H4E, &H41, &H4B, &H3}

    ''' <summary>
    ''' Holds Nothing until something assigns it.
    ''' </summary>
    Public LastProgrammeTime As String

End Module
