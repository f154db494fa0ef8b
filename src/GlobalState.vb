''' <summary>
''' Every member of a module is Shared, so each field below exists once per process and every thread
''' and window reads and writes the same copy. Field initializers run in the order written when the
''' module is first initialized. That means the LocalizedStrings call of ApplicationName runs before any array here is
''' allocated. If that call throws, the module fails with a TypeInitializationException, and none of
''' these fields can be read afterwards. [SyncLock] is bracketed only because SyncLock is a Visual
''' Basic keyword. The object serializes nothing by itself: only blocks that lock this same instance
''' exclude one another. An array declared as X(n) has the indexes 0 to n, that is n + 1 slots.
''' Unset slots hold Nothing for String, False for Boolean, 0 for Integer, Long and Double, and
''' Date.MinValue for Date. Any code in the project can ReDim or reassign these public arrays, so
''' the bounds written here hold only until such a statement runs.
''' </summary>
Module GlobalState

    '******************************************************************************************************
    '*** FILENAME:         MODULE_MAIN
    '*** DESCRIPTION:      Main Module
    '***                   Contains declaration of variables
    '******************************************************************************************************

    Public ApplicationName As String = LocalizedStrings.bye(321973829)         '** Application name

    '*********************
    '** OPERATING SYSTEM
    '*********************
    Public [SyncLock] As New Object        '** Syncronisation object


    '***********************
    '** Application state
    '***********************
    Public FlagValue1 As Boolean
    ''' <summary>
    ''' A String field holds a reference, so assigning TextValue1 replaces the whole reference in
    ''' one step. Reading it and then writing a new value takes two steps, and another thread can
    ''' run between them.
    ''' </summary>
    Public TextValue1 As String


    '************************
    '** Date and Time State
    '************************
    Public StampValue1 As Date
    ''' <summary>
    ''' StampValue1 and StampValue2 are eight-byte Date values. In a 32-bit process a write of that
    ''' size is not guaranteed to be atomic, so a reader on another thread could see half of an
    ''' update unless both sides lock the same object.
    ''' </summary>
    Public StampValue2 As Date

    '************************
    '** Selected tournament
    '************************
    Public TextValue2 As String
    ''' <summary>
    ''' NumberValue1 is an Integer, that is System.Int32, with a range of -2,147,483,648 to
    ''' 2,147,483,647. Visual Basic checks Integer arithmetic and throws OverflowException past that
    ''' range, unless the project turns those checks off.
    ''' </summary>
    Public NumberValue1 As Integer
    Public TextValue3 As String


    '****************************
    '** HANDS_LOADED Storage
    '****************************
    Public SettingCount3 As Integer = 2000                      '** Number of maxHands
    ''' <summary>
    ''' TextBuffer1 has 100,001 slots. As an array of references it takes about 800,000 bytes in a
    ''' 64-bit process (400,000 in 32-bit), far over the 85,000-byte threshold, so the runtime puts
    ''' it on the large object heap when the module initializes. SettingCount3 just above is a plain
    ''' Integer, and no bound in this module is computed from it, so changing its value resizes
    ''' nothing.
    ''' </summary>
    Public TextBuffer1(100000) As String                        '** Hand Raw Text
    ''' <summary>
    ''' TextList1 and TextList2 on the next line both end at index 1000, so any index from 0 to 1000
    ''' is valid in both. Index 1001, which is valid in TextBuffer1, throws IndexOutOfRangeException
    ''' here.
    ''' </summary>
    Public TextList1(1000) As String                            '** Hand History Text
    Public TextList2(1000) As String                            '** Hand Summary Text


    '****************************
    '** HAND Storage
    '****************************
    Public SettingCount1 As Integer = 99                        '** Number of maxPlayers

    '** Primary Data
    Public SettingCount2 As Integer = 40                        '** Number of maxVPIPHand
    ''' <summary>
    ''' In a Visual Basic declaration list an As clause covers every name written before it, back to
    ''' the previous As. TextList3 and TextList4 are therefore both String arrays of 301 slots each.
    ''' SettingCount2 above sizes neither of them.
    ''' </summary>
    Public TextList3(300), TextList4(300) As String
    ''' <summary>
    ''' SettingCount4 receives 1 only once, when the module initializes. Afterwards it holds
    ''' whatever the last assignment anywhere in the program wrote.
    ''' </summary>
    Public SettingCount4 As Integer = 1
    '** Secondary Data (derived from primary)
    Public TextList5(1000) As String
    ''' <summary>
    ''' StampList1 shares the bound 1000 of TextList5 above and of the arrays that follow down to
    ''' FlagList2, so one index from 0 to 1000 addresses a slot in each of them.
    ''' </summary>
    Public StampList1(1000) As Date
    Public TextList6(1000), TextList7(1000) As String
    Public TextList8(1000) As String
    ''' <summary>
    ''' Boolean arrays use one byte per element, so FlagList1 and FlagList2 each take 1,001 bytes of
    ''' element data.
    ''' </summary>
    Public FlagList1(1000), FlagList2(1000) As Boolean


    '**********************************
    '** EXTERNAL PARAMETER REFERENCING
    '**********************************
    Public TextList9(36) As String
    ''' <summary>
    ''' NumberList1 and TextList9 above each have 37 slots, indexes 0 to 36. A loop from 0 to
    ''' UBound(NumberList1) stays in range for both only while neither is ReDimmed to another size.
    ''' </summary>
    Public NumberList1(36) As Integer


    '*******************************
    '** TABLE STARTING CONDITIONS
    '*******************************
    Public NumberValue2 As Integer
    ''' <summary>
    ''' NumberValue2 through NumberValue9 are eight separate Integer fields, not an array, so code
    ''' reaches each one by name and cannot loop over them by index.
    ''' </summary>
    Public NumberValue3 As Integer
    Public NumberValue4 As Integer
    Public NumberValue5 As Integer
    Public NumberValue6 As Integer
    Public NumberValue7 As Integer
    Public NumberValue8 As Integer
    Public NumberValue9 As Integer

    '** General Table Storage
    Public NumberList2(9), NumberList3(9) As Integer
    ''' <summary>
    ''' The arrays on this line and on the lines before and after it share the upper bound 9, ten
    ''' slots each. Long is System.Int64, eight bytes per element, so the caution about non-atomic
    ''' writes in a 32-bit process applies to single elements here as it does to Date.
    ''' </summary>
    Public WideList1(9), WideList2(9), WideList3(9), WideList4(9) As Long
    Public NumberList4(9), NumberList5(9) As Integer

    '*************************
    '** Hand Player States
    '*************************

    '** Primary Data
    Public TextValue17 As String
    ''' <summary>
    ''' WideValue2 is a Long, with a range of about 9.22 quintillion either way. Converting it to
    ''' Integer with CInt throws OverflowException once the value leaves the Integer range.
    ''' </summary>
    Public WideValue2 As Long
    Public NumberValue15 As Integer
    Public NumberValue16 As Integer

    '** General Hand Player State Information
    Public TextList10(2500), TextList11(2500) As String
    ''' <summary>
    ''' StampList2 and the other arrays down to TextList18 end at index 2500, like TextList10 and
    ''' TextList11 above, giving 2,501 slots each.
    ''' </summary>
    Public StampList2(2500) As Date
    Public TextList12(2500), TextList13(2500), TextList14(2500), TextList15(2500), TextList16(2500) As String
    ''' <summary>
    ''' TextTable1 is rectangular: 2,501 rows by 4 columns, 10,004 slots, and every row has the same
    ''' columns 0 to 3. ReDim Preserve on a two-dimensional array may change only the last bound, so
    ''' its row count cannot grow while keeping its contents.
    ''' </summary>
    Public TextTable1(2500, 3) As String
    ''' <summary>
    ''' FlagList3 starts all False. Because False is also what an unwritten slot holds, a False
    ''' entry does not show whether that slot was ever set.
    ''' </summary>
    Public FlagList3(2500) As Boolean
    Public TextList17(2500) As String
    Public TextList18(2500) As String

    '**********************************
    '** EVENT EXTERNAL STORED VARIABLES
    '**********************************
    Public NumberValue17 As Integer
    ''' <summary>
    ''' FlagValue2 through FlagValue36 are thirty-five independent Boolean fields, each reached by
    ''' name. No statement in this module sets them, so any True value was written by code elsewhere
    ''' in the program.
    ''' </summary>
    Public FlagValue2 As Boolean
    Public FlagValue3 As Boolean
    Public FlagValue4 As Boolean
    Public FlagValue5 As Boolean
    Public FlagValue6 As Boolean
    Public FlagValue7 As Boolean
    Public FlagValue8 As Boolean
    Public FlagValue9 As Boolean
    Public FlagValue10 As Boolean
    Public FlagValue11 As Boolean
    Public FlagValue12 As Boolean
    Public FlagValue13 As Boolean
    Public FlagValue14 As Boolean
    Public FlagValue15 As Boolean
    Public FlagValue16 As Boolean
    Public FlagValue17 As Boolean
    Public FlagValue18 As Boolean
    Public FlagValue19 As Boolean
    Public FlagValue20 As Boolean
    Public FlagValue21 As Boolean
    Public FlagValue22 As Boolean
    Public FlagValue23 As Boolean
    Public FlagValue24 As Boolean
    Public FlagValue25 As Boolean
    Public FlagValue26 As Boolean
    Public FlagValue27 As Boolean
    Public FlagValue28 As Boolean
    Public FlagValue29 As Boolean
    Public FlagValue30 As Boolean
    Public FlagValue31 As Boolean
    Public FlagValue32 As Boolean
    Public FlagValue33 As Boolean
    Public FlagValue34 As Boolean
    Public FlagValue35 As Boolean
    ''' <summary>
    ''' FlagValue36 ends the run. Another flag of this kind means another named field, because there
    ''' is no array to extend.
    ''' </summary>
    Public FlagValue36 As Boolean

    '** General Event State Information
    Public FlagList4(2500) As Boolean
    ''' <summary>
    ''' TextList19 and the arrays through TextTable2 share row bound 2500. NumberList6 to
    ''' NumberList44 on the following lines are thirty-nine consecutive Integer arrays of 2,501
    ''' four-byte elements, about 10,004 bytes each and roughly 390,000 bytes for the set.
    ''' </summary>
    Public TextList19(2500) As String
    Public FlagList5(2500) As Boolean
    Public NumberList6(2500), NumberList7(2500), NumberList8(2500) As Integer
    Public NumberList9(2500), NumberList10(2500) As Integer
    Public NumberList11(2500), NumberList12(2500), NumberList13(2500), NumberList14(2500) As Integer
    Public NumberList15(2500), NumberList16(2500), NumberList17(2500) As Integer
    Public NumberList18(2500), NumberList19(2500), NumberList20(2500) As Integer
    Public NumberList21(2500), NumberList22(2500), NumberList23(2500) As Integer
    Public NumberList24(2500), NumberList25(2500), NumberList26(2500) As Integer
    Public NumberList27(2500), NumberList28(2500), NumberList29(2500) As Integer
    Public NumberList30(2500), NumberList31(2500), NumberList32(2500) As Integer
    Public NumberList33(2500), NumberList34(2500), NumberList35(2500) As Integer
    Public NumberList36(2500), NumberList37(2500), NumberList38(2500) As Integer
    Public NumberList39(2500), NumberList40(2500), NumberList41(2500) As Integer
    Public NumberList42(2500), NumberList43(2500), NumberList44(2500) As Integer
    Public FlagList6(2500), FlagList7(2500), FlagList8(2500) As Boolean
    ''' <summary>
    ''' TextTable2 has 2,501 rows of six columns, 15,006 String slots, and its row indexes line up
    ''' with the 2,501 indexes of the one-dimensional arrays above.
    ''' </summary>
    Public TextTable2(2500, 5) As String

    '****************************
    '** FUNDS Stored Variables
    '****************************
    Public NumberValue10 As Integer
    ''' <summary>
    ''' NumberValue10 to TextValue13 are single values, not arrays. The String ones stay Nothing
    ''' until assigned: Len of Nothing returns 0 in Visual Basic, but calling a member such as
    ''' Length on Nothing throws NullReferenceException.
    ''' </summary>
    Public NumberValue11 As Integer
    Public TextValue4 As String
    Public TextValue5 As String
    Public NumberValue12 As Integer
    Public TextValue6 As String
    Public TextValue7 As String
    Public TextValue8 As String
    Public NumberValue13 As Integer
    Public TextValue9 As String
    Public TextValue10 As String
    Public TextValue11 As String
    Public TextValue12 As String
    Public TextValue13 As String

    '** Loaded Fund Data
    Public NumberList45(2500) As Integer
    Public FlagList9(2500) As Boolean
    Public NumberList46(2500), NumberList47(2500) As Integer
    Public NumberList48(2500) As Integer
    Public NumberList49(2500), NumberList50(2500) As Integer
    Public NumberList51(2500) As Integer
    ''' <summary>
    ''' The column bounds 28, 35, 8, 38, 16 and 9 of NumberTable1 to NumberTable6 recur in the same
    ''' order in NumberTable15 to NumberTable20 and in every six-table line from WideTable98 onward.
    ''' A loop written to these column bounds therefore fits the matching table of another group.
    ''' NumberTable1 alone is 2,501 × 29 = 72,529 Integers, about 290,000 bytes, so it lands on the
    ''' large object heap.
    ''' </summary>
    Public NumberTable1(2500, 28), NumberTable2(2500, 35), NumberTable3(2500, 8) As Integer
    Public NumberTable4(2500, 38), NumberTable5(2500, 16) As Integer
    ''' <summary>
    ''' NumberTable7 to NumberTable12 all have twelve columns, 0 to 11, while NumberTable6 at the
    ''' start of this line has ten.
    ''' </summary>
    Public NumberTable6(2500, 9), NumberTable7(2500, 11), NumberTable8(2500, 11) As Integer
    Public NumberTable9(2500, 11), NumberTable10(2500, 11), NumberTable11(2500, 11), NumberTable12(2500, 11) As Integer

    '** General Fund State Information
    Public NumberList52(2500) As Integer
    ''' <summary>
    ''' NumberList52 through FlagList11 again end at 2500, so each of their indexes matches a row of
    ''' the tables above.
    ''' </summary>
    Public NumberList53(2500), NumberList54(2500), NumberList55(2500) As Integer
    Public NumberList56(2500), NumberList57(2500) As Integer
    Public NumberList58(2500), NumberList59(2500) As Integer
    ''' <summary>
    ''' WideList5 to WideList7 start at 0 for every element, and that default cannot be told apart
    ''' from a stored 0.
    ''' </summary>
    Public WideList5(2500), WideList6(2500), WideList7(2500) As Long
    Public NumberList60(2500) As Integer
    Public StampList3(2500) As Date
    Public FlagList10(2500) As Boolean
    ''' <summary>
    ''' TextList18A is a separate array from TextList18 declared earlier, and TextList19A is
    ''' separate from TextList19. The trailing letter is part of each name, not an index.
    ''' </summary>
    Public TextList18A(2500), TextList19A(2500) As String
    Public WideList8(2500), WideList9(2500) As Long
    Public FlagList11(2500) As Boolean

    '** Financial data for a fund
    Public NumberList61(2500), NumberList62(2500) As Integer
    Public WideList10(2500) As Long
    Public NumberList63(2500) As Integer
    Public WideList11(2500) As Long
    Public NumberList64(2500) As Integer
    Public FlagList12(2500) As Boolean
    Public NumberList65(2500) As Integer
    Public FlagList13(2500) As Boolean
    Public NumberList66(2500) As Integer
    Public FlagList14(2500) As Boolean
    Public WideList12(2500) As Long
    Public NumberList67(2500), NumberList68(2500) As Integer
    Public WideList13(2500), WideList14(2500) As Long
    Public NumberList69(2500) As Integer
    ''' <summary>
    ''' WideTable1 has 2,501 rows of six Long columns: 15,006 eight-byte elements, about 120,000
    ''' bytes. It and each of the other (2500, 5) Long tables down to WideTable11 therefore sit on
    ''' the large object heap.
    ''' </summary>
    Public WideTable1(2500, 5) As Long
    Public NumberList70(2500) As Integer
    Public WideTable2(2500, 5) As Long
    Public NumberList71(2500) As Integer
    Public WideTable3(2500, 5) As Long
    Public WideTable4(2500, 5) As Long
    Public WideTable5(2500, 5) As Long
    Public NumberList72(2500), NumberList73(2500) As Integer
    Public StampList4(2500), StampList5(2500) As Date
    Public WideTable6(2500, 5), WideTable7(2500, 5), WideTable8(2500, 5) As Long
    Public WideTable9(2500, 5), WideTable10(2500, 5), WideTable11(2500, 5) As Long

    '** Player financial data for a fund
    Public WideList15(2500), WideList16(2500), WideList17(2500) As Int64
    ''' <summary>
    ''' Int64 and Long name the same type, System.Int64. WideList15 to WideList44 hold exactly what
    ''' the Long arrays above hold, and the two spellings assign to each other without conversion.
    ''' </summary>
    Public WideList18(2500) As Int64
    Public TextList20(2500) As String
    ''' <summary>
    ''' WideList19 through WideList44, on this line and the next ones, are twenty-six Int64 arrays
    ''' of 2,501 elements. That is about 20,008 bytes each and roughly 520,000 bytes together;
    ''' TextList20 above shares their bound.
    ''' </summary>
    Public WideList19(2500), WideList20(2500), WideList21(2500), WideList22(2500), WideList23(2500) As Int64
    Public WideList24(2500), WideList25(2500), WideList26(2500), WideList27(2500), WideList28(2500) As Int64
    Public WideList29(2500), WideList30(2500), WideList31(2500), WideList32(2500), WideList33(2500) As Int64
    Public WideList34(2500), WideList35(2500), WideList36(2500), WideList37(2500), WideList38(2500) As Int64
    Public WideList39(2500), WideList40(2500), WideList41(2500), WideList42(2500), WideList43(2500) As Int64
    Public WideList44(2500) As Int64


    '**********************
    '** GRAPH STRUCTURE
    '**********************

    '** Loaded Graph Series and general Graph State information
    Public TextList21(2500) As String
    ''' <summary>
    ''' TextTable3 is 2,501 rows by 501 columns, 1,252,001 String slots. The references alone take
    ''' about 10 MB in a 64-bit process or 5 MB in 32-bit, allocated at module initialization even
    ''' if no string is ever stored. TextTable15 and TextTable25 share its 501 columns over 251 and
    ''' 41 rows.
    ''' </summary>
    Public TextTable3(2500, 500) As String
    Public TextList22(2500) As String
    Public NumberList74(2500), NumberList75(2500) As Integer
    Public TextList23(2500) As String
    Public FlagList15(2500), FlagList16(2500) As Boolean
    ''' <summary>
    ''' This line mixes types: As Integer covers NumberList76 and NumberList77, while As String
    ''' covers only TextList24, the name just before it.
    ''' </summary>
    Public NumberList76(2500), NumberList77(2500) As Integer, TextList24(2500) As String
    Public FlagList17(2500), FlagList18(2500) As Boolean
    Public NumberList78(2500), NumberList79(2500) As Integer
    Public FlagList19(2500), FlagList20(2500) As Boolean

    '** Financial data for a Graph
    Public WideList45(2500) As Long
    Public StampList6(2500), StampList7(2500) As Date
    Public FlagList21(2500) As Boolean
    Public TextList25(2500) As String
    Public NumberList80(2500), NumberList81(2500) As Integer
    Public WideList46(2500) As Long
    Public FlagList22(2500), FlagList23(2500) As Boolean
    Public TextList26(2500), TextList27(2500) As String
    Public FlagList24(2500) As Boolean
    Public NumberList82(2500) As Integer
    Public WideList47(2500), WideList48(2500), WideList49(2500) As Long
    Public FlagList25(2500) As Boolean
    Public TextList28(2500) As String
    Public StampList8(2500) As Date
    ''' <summary>
    ''' FlagTable1, TextTable4, StampTable1 and WideTable12 all have the shape (2500, 5), so one row
    ''' and column pair is valid in all four. FlagTable2, TextTable16, StampTable2 and WideTable24
    ''' further down repeat the same four types over 251 rows.
    ''' </summary>
    Public FlagTable1(2500, 5) As Boolean
    Public TextTable4(2500, 5) As String
    Public StampTable1(2500, 5) As Date
    Public WideTable12(2500, 5) As Long

    '** Player financial data for a Graph
    Public FlagList26(2500), FlagList27(2500), FlagList28(2500) As Boolean
    ''' <summary>
    ''' FlagList26 to FlagList31 are six Boolean arrays of 2,501 entries, 15,006 bytes of element
    ''' data together.
    ''' </summary>
    Public FlagList29(2500), FlagList30(2500), FlagList31(2500) As Boolean
    Public TextList29(2500) As String
    Public NumberList83(2500), NumberList84(2500) As Integer
    Public TextList30(2500), TextList31(2500) As String
    ''' <summary>
    ''' TextTable5 and NumberTable13 have the same (2500, 3) shape, four columns per row, as do
    ''' TextTable6 to TextTable8 below.
    ''' </summary>
    Public TextTable5(2500, 3) As String
    Public NumberTable13(2500, 3) As Integer
    Public NumberList85(2500), NumberList86(2500) As Integer

    Public TextTable6(2500, 3), TextTable7(2500, 3), TextTable8(2500, 3) As String
    ''' <summary>
    ''' TextTable9 and TextTable10 have ten columns per row, 0 to 9. TextTable21 and TextTable22
    ''' later use the same column bound over 251 rows, and TextTable18 to TextTable20 match
    ''' TextTable6 to TextTable8 in the same way.
    ''' </summary>
    Public TextTable9(2500, 9) As String
    Public TextTable10(2500, 9) As String


    '**********************
    '** HUD STRUCTURE
    '**********************

    Public FlagList32(2500) As Boolean
    Public TextList32(2500), TextList33(2500) As String
    Public StampList9(2500) As Date
    Public FlagList33(2500), FlagList34(2500) As Boolean
    Public NumberList87(2500), NumberList88(2500), NumberList89(2500), NumberList90(2500) As Integer

    '** Working Trackers (Active during Replay session)
    Public FlagList35(2500) As Boolean
    ''' <summary>
    ''' StampList10 through StampList15 in this group are Date arrays of 2,501 eight-byte elements,
    ''' about 20,008 bytes each.
    ''' </summary>
    Public StampList10(2500) As Date
    Public TextList34(2500) As String
    Public TextList35(2500) As String
    Public StampList11(2500) As Date
    ''' <summary>
    ''' Each name on this line carries its own As clause, so FlagList36 is Boolean and NumberList91
    ''' is Integer. The next two lines pair FlagList37 and FlagList38 with Date arrays the same way.
    ''' </summary>
    Public FlagList36(2500) As Boolean, NumberList91(2500) As Integer
    Public FlagList37(2500) As Boolean, StampList12(2500) As Date
    Public FlagList38(2500) As Boolean, StampList13(2500) As Date
    Public StampList14(2500) As Date, StampList15(2500) As Date

    ''' <summary>
    ''' TextTable11 has 2,501 rows of six columns, 15,006 slots, the same shape as TextTable2.
    ''' </summary>
    Public TextTable11(2500, 5) As String
    Public FlagList39(2500) As Boolean

    '** Financial data for a Player classification
    Public WideList50(2500) As Long
    Public WideList51(2500) As Long
    Public WideList52(2500) As Long
    Public WideList53(2500) As Long

    '** HUD Fund structures
    Public TextList36(250), TextList37(250) As String
    ''' <summary>
    ''' From here to WideList99 every array's first bound is 250 rather than 2500. An index that is
    ''' valid in the 2,501-slot arrays above throws IndexOutOfRangeException here once it passes
    ''' 250.
    ''' </summary>
    Public NumberList92(250) As Integer
    Public FlagList40(250) As Boolean

    '** General State data (Profile/Default specific)
    Public TextList38(250), TextList39(250), TextList40(250) As String
    ''' <summary>
    ''' TextTable12 and TextTable13 have seven columns, 0 to 6, a column bound that no other table
    ''' in this module uses.
    ''' </summary>
    Public TextTable12(250, 6), TextTable13(250, 6) As String
    Public TextList41(250) As String
    ''' <summary>
    ''' NumberList93 through NumberList127, on this line and the ones below, are thirty-five
    ''' consecutive Integer arrays of 251 slots each.
    ''' </summary>
    Public NumberList93(250), NumberList94(250), NumberList95(250) As Integer
    Public NumberList96(250), NumberList97(250), NumberList98(250) As Integer
    Public NumberList99(250), NumberList100(250), NumberList101(250) As Integer
    Public NumberList102(250), NumberList103(250), NumberList104(250) As Integer
    Public NumberList105(250), NumberList106(250), NumberList107(250) As Integer
    Public NumberList108(250), NumberList109(250) As Integer
    Public NumberList110(250), NumberList111(250) As Integer
    Public NumberList112(250), NumberList113(250) As Integer
    Public NumberList114(250), NumberList115(250) As Integer
    Public NumberList116(250), NumberList117(250) As Integer
    Public NumberList118(250), NumberList119(250) As Integer
    Public NumberList120(250), NumberList121(250) As Integer
    Public NumberList122(250), NumberList123(250), NumberList124(250) As Integer
    Public NumberList125(250), NumberList126(250) As Integer
    Public NumberList127(250) As Integer
    Public FlagList41(250) As Boolean
    Public TextTable14(250, 5) As String
    Public NumberList128(250) As Integer
    Public FlagList42(250) As Boolean
    ''' <summary>
    ''' NumberList129 to NumberList138 continue after NumberList128 with the same bound 250.
    ''' </summary>
    Public NumberList129(250), NumberList130(250), NumberList131(250), NumberList132(250) As Integer
    Public NumberList133(250), NumberList134(250), NumberList135(250), NumberList136(250) As Integer
    Public NumberList137(250), NumberList138(250) As Integer
    ''' <summary>
    ''' NumberTable15 to NumberTable26 repeat the column bounds of NumberTable1 to NumberTable12 one
    ''' for one: 28, 35, 8, 38, 16, 9 and then 11 six times, but over 251 rows. NumberTable15 alone
    ''' is 251 × 29 = 7,279 Integers, and a row copied from NumberTable1 fits only if its index is
    ''' 250 or less.
    ''' </summary>
    Public NumberTable15(250, 28), NumberTable16(250, 35), NumberTable17(250, 8) As Integer
    Public NumberTable18(250, 38), NumberTable19(250, 16) As Integer
    Public NumberTable20(250, 9), NumberTable21(250, 11), NumberTable22(250, 11) As Integer
    Public NumberTable23(250, 11), NumberTable24(250, 11) As Integer
    Public NumberTable25(250, 11), NumberTable26(250, 11) As Integer

    '** General Trigger data
    Public NumberList139(250), NumberList140(250), NumberList141(250) As Integer
    Public WideList54(250) As Long
    Public NumberList142(250) As Integer
    Public WideList55(250) As Long
    Public NumberList143(250) As Integer
    Public WideList56(250) As Long
    Public StampList16(250) As Date
    Public FlagList43(250) As Boolean
    Public TextList42(250), TextList43(250) As String
    Public WideList57(250) As Long
    Public WideList58(250) As Long
    Public FlagList44(250) As Boolean
    Public NumberList144(250) As Integer
    Public FlagList45(250) As Boolean
    Public NumberList145(250) As Integer
    Public FlagList46(250) As Boolean
    Public WideList59(250) As Long
    Public NumberList146(250), NumberList147(250) As Integer
    Public WideList60(250), WideList61(250) As Long
    ''' <summary>
    ''' From NumberList148 through WideTable23 the declarations follow the same sequence of types
    ''' and shapes as NumberList69 through WideTable11, with 251 rows instead of 2,501. An Integer
    ''' list comes before each of the first three (n, 5) Long tables, followed by two more tables,
    ''' two Integer lists, two Date lists and six further tables.
    ''' </summary>
    Public NumberList148(250) As Integer
    Public WideTable13(250, 5) As Long
    Public NumberList149(250) As Integer
    Public WideTable14(250, 5) As Long
    Public NumberList150(250) As Integer
    Public WideTable15(250, 5) As Long
    Public WideTable16(250, 5) As Long
    Public WideTable17(250, 5) As Long
    Public NumberList151(250), NumberList152(250) As Integer
    Public StampList17(250), StampList18(250) As Date
    Public WideTable18(250, 5) As Long
    Public WideTable19(250, 5) As Long
    Public WideTable20(250, 5) As Long
    Public WideTable21(250, 5) As Long
    Public WideTable22(250, 5) As Long
    Public WideTable23(250, 5) As Long
    ''' <summary>
    ''' WideList62 through WideList91 are thirty Long arrays declared one per line, each 251
    ''' elements or about 2,008 bytes.
    ''' </summary>
    Public WideList62(250) As Long
    Public WideList63(250) As Long
    Public WideList64(250) As Long
    Public WideList65(250) As Long
    Public WideList66(250) As Long
    Public WideList67(250) As Long
    Public WideList68(250) As Long
    Public WideList69(250) As Long
    Public WideList70(250) As Long
    Public WideList71(250) As Long
    Public WideList72(250) As Long
    Public WideList73(250) As Long
    Public WideList74(250) As Long
    Public WideList75(250) As Long
    Public WideList76(250) As Long
    Public WideList77(250) As Long
    Public WideList78(250) As Long
    Public WideList79(250) As Long
    Public WideList80(250) As Long
    Public WideList81(250) As Long
    Public WideList82(250) As Long
    Public WideList83(250) As Long
    Public WideList84(250) As Long
    Public WideList85(250) As Long
    Public WideList86(250) As Long
    Public WideList87(250) As Long
    Public WideList88(250) As Long
    Public WideList89(250) As Long
    Public WideList90(250) As Long
    Public WideList91(250) As Long
    Public TextList44(250) As String
    Public WideList92(250) As Long
    Public FlagList47(250) As Boolean
    Public TextList45(250) As String
    Public NumberList153(250), NumberList154(250), NumberList155(250), NumberList156(250) As Integer
    Public TextList46(250) As String
    ''' <summary>
    ''' TextTable15 is 251 × 501 = 125,751 String slots, about a tenth of TextTable3, or roughly 1
    ''' MB of references in a 64-bit process. It is a separate array from NumberTable15 declared
    ''' above, and only the Text and Number prefixes tell them apart.
    ''' </summary>
    Public TextTable15(250, 500) As String
    Public TextList47(250) As String
    Public NumberList157(250), NumberList158(250) As Integer
    Public TextList48(250) As String
    Public FlagList48(250), FlagList49(250) As Boolean
    Public NumberList159(250) As Integer
    Public TextList49(250) As String
    Public NumberList160(250), NumberList161(250) As Integer
    Public FlagList50(250) As Boolean
    Public FlagList51(250), FlagList52(250) As Boolean
    Public NumberList162(250) As Integer
    Public WideList93(250), WideList94(250), WideList95(250) As Long
    Public FlagList53(250) As Boolean
    Public TextList50(250) As String
    Public StampList19(250) As Date
    Public FlagTable2(250, 5) As Boolean
    Public TextTable16(250, 5) As String
    Public StampTable2(250, 5) As Date
    Public WideTable24(250, 5) As Long
    Public FlagList54(250), FlagList55(250), FlagList56(250) As Boolean
    Public FlagList57(250), FlagList58(250), FlagList59(250) As Boolean

    Public TextList51(250) As String
    Public NumberList163(250), NumberList164(250), NumberList165(250) As Integer
    Public TextList52(250), TextList53(250) As String
    Public TextTable17(250, 3) As String
    Public FlagList60(250), FlagList61(250) As Boolean
    Public NumberList166(250) As Integer
    Public TextTable18(250, 3), TextTable19(250, 3), TextTable20(250, 3) As String
    Public TextTable21(250, 9), TextTable22(250, 9) As String
    Public TextList54(250), TextList55(250) As String
    Public StampList20(250) As Date
    Public FlagList62(250), FlagList63(250), FlagList64(250) As Boolean
    Public StampList21(250) As Date
    Public TextList56(250) As String
    Public FlagList65(250) As Boolean
    Public StampList22(250) As Date
    Public FlagList66(250) As Boolean
    Public StampList23(250), StampList24(250) As Date
    Public WideList96(250), WideList97(250) As Long
    Public WideList98(250), WideList99(250) As Long

    '** Trigger Player Group data
    Public TextList57(500) As String
    ''' <summary>
    ''' NumberList167 and the arrays down to NumberList177 end at 500, 501 slots each, so an index
    ''' above 250 that fits here does not fit the group above.
    ''' </summary>
    Public NumberList167(500), NumberList168(500), NumberList169(500), NumberList170(500) As Integer
    Public WideList100(500) As Long
    Public NumberList171(500) As Integer
    Public WideList101(500) As Long
    Public TextList58(500) As String
    ''' <summary>
    ''' NumberList172 to NumberList176 are five Integer arrays covered by the single As Integer at
    ''' the end of the statement.
    ''' </summary>
    Public NumberList172(500), NumberList173(500), NumberList174(500), NumberList175(500), NumberList176(500) As Integer
    Public TextList59(500) As String
    Public StampList25(500) As Date
    Public TextList60(500), TextList61(500) As String
    Public TextList62(500) As String
    Public StampList26(500) As Date
    Public FlagList67(500) As Boolean
    Public NumberList177(500) As Integer
    '** Trigger Table data
    Public NumberList178(270) As Integer
    ''' <summary>
    ''' This group ends at 270, 271 slots per array, a bound that no array outside it shares.
    ''' </summary>
    Public TextList63(270) As String
    Public NumberList179(270), NumberList180(270), NumberList181(270), NumberList182(270) As Integer
    Public TextList64(270), TextList65(270) As String
    Public TextList66(270) As String
    Public WideList102(270), WideList103(270) As Long
    '** Trigger Session data (Replayer)
    Public NumberList183(1500) As Integer
    ''' <summary>
    ''' TextList67 to TextList69 and the other arrays of this group have 1,501 slots. TextList79 to
    ''' TextTable23 further down also end at 1500.
    ''' </summary>
    Public TextList67(1500), TextList68(1500), TextList69(1500) As String
    Public WideList104(1500), WideList105(1500) As Long
    Public NumberList184(1500), NumberList185(1500) As Integer
    '** Type defined Trigger storage (Replayer)
    Public NumberList186(25) As Integer
    ''' <summary>
    ''' The arrays of this group have only 26 slots, indexes 0 to 25. An index taken from one of the
    ''' 1,501-slot arrays above must be 25 or less before it is used here.
    ''' </summary>
    Public TextList70(25) As String
    Public WideList106(25) As Long
    Public NumberList187(25) As Integer
    Public WideList107(25) As Long
    Public TextList71(25) As String
    Public TextList72(25) As String
    '** State and Description Storage for Session Trigger List (Replayer)
    Public NumberList188(500) As Integer
    Public TextList73(500) As String
    Public NumberList189(500), NumberList190(500), NumberList191(500) As Integer
    Public TextList74(500) As String
    Public WideList108(500) As Long
    Public NumberList192(500) As Integer
    Public WideList109(500) As Long
    Public NumberList193(500), NumberList194(500), NumberList195(500), NumberList196(500) As Integer
    Public StampList27(500) As Date
    Public TextList75(500), TextList76(500), TextList77(500), TextList78(500) As String
    Public StampList28(500) As Date
    Public FlagList68(500) As Boolean
    Public NumberList197(500) As Integer
    '** Trigger Action data (Replayer)
    Public TextList79(1500) As String
    Public StampList29(1500) As Date
    Public TextList80(1500), TextList81(1500) As String
    Public NumberList198(1500), NumberList199(1500), NumberList200(1500), NumberList201(1500) As Integer
    Public WideList110(1500) As Long
    ''' <summary>
    ''' TextTable23 has 1,501 rows of five columns, 0 to 4, 7,505 slots in all, and it is the only
    ''' table of this shape in the module.
    ''' </summary>
    Public TextTable23(1500, 4) As String
    '** Trigger User data (Replayer)
    Public TextList82(10) As String
    ''' <summary>
    ''' TextList82 and these three Integer arrays have eleven slots each, indexes 0 to 10.
    ''' </summary>
    Public NumberList202(10), NumberList203(10), NumberList204(10) As Integer
    '** Trigger Timer data (Replayer)
    Public TextList83(170) As String
    ''' <summary>
    ''' WideList111 and the String arrays on the next line end at 170 like TextList83, 171 slots
    ''' each.
    ''' </summary>
    Public WideList111(170) As Long
    Public TextList84(170), TextList85(170), TextList86(170), TextList87(170), TextList88(170) As String
    '** Adjustable Money Amounts (Replayer)
    Public TextList89(100), TextList90(100) As String
    ''' <summary>
    ''' WideList112 and WideList113 are Long arrays and RealList1 and RealList2 below are Double
    ''' arrays, all with 101 slots. Double is binary floating point, so a value such as 0.1 is
    ''' stored approximately and sums can drift by tiny amounts.
    ''' </summary>
    Public WideList112(100), WideList113(100) As Long
    Public RealList1(100), RealList2(100) As Double
    ''' <summary>
    ''' FlagTable3 has 101 rows of six Boolean columns, 606 bytes of elements.
    ''' </summary>
    Public FlagTable3(100, 5) As Boolean
    '** Replayer Trigger State Information
    Public TextList91(300) As String
    Public StampList30(300) As Date
    Public TextList92(300), TextList93(300) As String
    ''' <summary>
    ''' NumberList205 to NumberList211 are seven Integer arrays of 301 slots in one statement.
    ''' NumberTable262 below shares their row bound and adds six columns.
    ''' </summary>
    Public NumberList205(300), NumberList206(300), NumberList207(300), NumberList208(300), NumberList209(300), NumberList210(300), NumberList211(300) As Integer
    Public NumberTable262(300, 5) As Integer
    Public TextList94(300) As String
    Public WideList114(300) As Long
    Public StampList31(300) As Date

    '** Core HUD Data
    Public TextList95(9) As String
    ''' <summary>
    ''' The arrays of this group have ten slots, 0 to 9, the same bound as NumberList2 and the other
    ''' arrays of that bound near the top.
    ''' </summary>
    Public NumberList212(9) As Integer
    Public TextList96(9) As String
    Public NumberList213(9) As Integer

    '** Window State Information
    Public TextList97(40), TextList98(40), TextList99(40), TextList100(40) As String
    ''' <summary>
    ''' Every array from TextList97 down to TextTable25 ends at 40, giving 41 slots or rows.
    ''' </summary>
    Public StampList32(40) As Date
    Public TextList101(40), TextList102(40) As String
    Public NumberList214(40), NumberList215(40), NumberList216(40), NumberList217(40) As Integer
    Public NumberList218(40), NumberList219(40) As Integer
    ''' <summary>
    ''' NumberTable27 to NumberTable32 each hold 41 rows of twelve columns, 492 Integers.
    ''' </summary>
    Public NumberTable27(40, 11), NumberTable28(40, 11) As Integer
    Public NumberTable29(40, 11), NumberTable30(40, 11), NumberTable31(40, 11), NumberTable32(40, 11) As Integer
    '** Conponent State Information
    Public TextList103(40) As String
    Public NumberList220(40) As Integer
    ''' <summary>
    ''' WideList115 and WideList116 are declared As Int64 and WideList117 onward As Long. Both
    ''' spellings name System.Int64, so all of these arrays hold the same kind of value.
    ''' </summary>
    Public WideList115(40), WideList116(40) As Int64
    Public WideList117(40), WideList118(40), WideList119(40), WideList120(40), WideList121(40) As Long
    Public WideList122(40), WideList123(40), WideList124(40), WideList125(40) As Long
    Public WideList126(40), WideList127(40), WideList128(40), WideList129(40), WideList130(40) As Long
    Public WideList131(40), WideList132(40), WideList133(40), WideList134(40), WideList135(40) As Long
    Public WideList136(40), WideList137(40), WideList138(40), WideList139(40), WideList140(40) As Long
    Public WideList141(40), WideList142(40), WideList143(40), WideList144(40), WideList145(40) As Long
    Public WideList146(40), WideList147(40), WideList148(40), WideList149(40), WideList150(40) As Long
    Public WideList151(40), WideList152(40), WideList153(40), WideList154(40), WideList155(40) As Long
    Public WideList156(40), WideList157(40) As Long
    ''' <summary>
    ''' WideTable25 through WideTable97 are seventy-three consecutive Long tables of 41 rows by 3
    ''' columns. Each has 123 elements, 984 bytes, and the set comes to about 72,000 bytes.
    ''' </summary>
    Public WideTable25(40, 2), WideTable26(40, 2), WideTable27(40, 2), WideTable28(40, 2) As Long
    Public WideTable29(40, 2), WideTable30(40, 2), WideTable31(40, 2), WideTable32(40, 2) As Long
    Public WideTable33(40, 2), WideTable34(40, 2), WideTable35(40, 2), WideTable36(40, 2) As Long
    Public WideTable37(40, 2), WideTable38(40, 2), WideTable39(40, 2), WideTable40(40, 2) As Long
    Public WideTable41(40, 2), WideTable42(40, 2), WideTable43(40, 2), WideTable44(40, 2) As Long
    Public WideTable45(40, 2), WideTable46(40, 2), WideTable47(40, 2), WideTable48(40, 2) As Long
    Public WideTable49(40, 2), WideTable50(40, 2), WideTable51(40, 2), WideTable52(40, 2) As Long
    Public WideTable53(40, 2), WideTable54(40, 2), WideTable55(40, 2), WideTable56(40, 2) As Long
    Public WideTable57(40, 2), WideTable58(40, 2), WideTable59(40, 2), WideTable60(40, 2) As Long
    Public WideTable61(40, 2), WideTable62(40, 2), WideTable63(40, 2), WideTable64(40, 2) As Long
    Public WideTable65(40, 2), WideTable66(40, 2), WideTable67(40, 2), WideTable68(40, 2) As Long
    Public WideTable69(40, 2), WideTable70(40, 2), WideTable71(40, 2), WideTable72(40, 2) As Long
    Public WideTable73(40, 2), WideTable74(40, 2), WideTable75(40, 2), WideTable76(40, 2) As Long
    Public WideTable77(40, 2), WideTable78(40, 2), WideTable79(40, 2), WideTable80(40, 2) As Long
    Public WideTable81(40, 2), WideTable82(40, 2), WideTable83(40, 2), WideTable84(40, 2) As Long
    ''' <summary>
    ''' This line declares three tables rather than four, and the numbering continues with
    ''' WideTable88 on the next line without a gap.
    ''' </summary>
    Public WideTable85(40, 2), WideTable86(40, 2), WideTable87(40, 2) As Long
    Public WideTable88(40, 2), WideTable89(40, 2), WideTable90(40, 2), WideTable91(40, 2) As Long
    Public WideTable92(40, 2), WideTable93(40, 2), WideTable94(40, 2), WideTable95(40, 2) As Long
    Public WideTable96(40, 2), WideTable97(40, 2) As Long
    ''' <summary>
    ''' NumberList221 to NumberList227 are seven Integer arrays of 41 slots in one statement.
    ''' </summary>
    Public NumberList221(40), NumberList222(40), NumberList223(40), NumberList224(40), NumberList225(40), NumberList226(40), NumberList227(40) As Integer
    ''' <summary>
    ''' WideList157A is a separate array from WideList157 declared above, because the trailing
    ''' letter is part of its name.
    ''' </summary>
    Public WideList157A(40) As Long
    ''' <summary>
    ''' NumberTable33 to NumberTable37 share the shape (40, 3), 41 rows of four columns, and
    ''' NumberTable39 further down has the same shape.
    ''' </summary>
    Public NumberTable33(40, 3), NumberTable34(40, 3), NumberTable35(40, 3), NumberTable36(40, 3), NumberTable37(40, 3) As Integer
    Public TextList104(40), TextList105(40), TextList106(40) As String
    Public TextList107(40), TextList108(40), TextList109(40) As String
    Public WideList158(40), WideList159(40), WideList160(40), WideList161(40) As Long
    Public WideList162(40), WideList163(40), WideList164(40) As Long
    Public NumberList228(40), NumberList229(40), NumberList230(40), NumberList231(40), NumberList232(40) As Integer
    Public FlagList69(40) As Boolean
    Public NumberList233(40), NumberList234(40) As Integer
    ''' <summary>
    ''' From WideList165 to TextList115 each Long array is followed by a String array, six pairs in
    ''' all with the same 41-slot bound.
    ''' </summary>
    Public WideList165(40) As Long
    Public TextList110(40) As String
    Public WideList166(40) As Long
    Public TextList111(40) As String
    Public WideList167(40) As Long
    Public TextList112(40) As String
    Public WideList168(40) As Long
    Public TextList113(40) As String
    Public WideList169(40) As Long
    Public TextList114(40) As String
    Public WideList170(40) As Long
    Public TextList115(40) As String
    Public NumberList235(40), NumberList236(40), NumberList237(40) As Integer
    ''' <summary>
    ''' TextTable24 and NumberTable38 both have the shape (40, 9), so one row and column pair
    ''' addresses a slot in each.
    ''' </summary>
    Public TextTable24(40, 9) As String
    Public NumberTable38(40, 9) As Integer
    Public NumberList238(40) As Integer
    Public NumberTable39(40, 3) As Integer
    Public TextList116(40) As String
    Public WideList171(40) As Long
    Public TextList117(40), TextList118(40), TextList119(40) As String
    Public TextList120(40), TextList121(40), TextList122(40) As String
    ''' <summary>
    ''' TextTable25 has 41 rows by 501 columns, 20,541 String slots, about 164,000 bytes of
    ''' references in a 64-bit process.
    ''' </summary>
    Public TextTable25(40, 500) As String

    '** Session Replayer Disply State Information
    Public TextList123(3), TextList124(3), TextList125(3), TextList126(3) As String
    ''' <summary>
    ''' These arrays end at 3, four slots each, and any larger index throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Public NumberList239(3) As Integer
    Public WideList172(3) As Int64
    Public NumberList240(3), NumberList241(3), NumberList242(3) As Integer

    '**********************
    '** TOURNAMENT System
    '**********************

    '** Tournament Study State Information
    Public TextList127(20) As String
    ''' <summary>
    ''' TextList127 above ends at 20, while TextList128 and the rest of this group end at 250. An
    ''' index from 21 to 250 therefore fits these arrays but not TextList127.
    ''' </summary>
    Public TextList128(250) As String
    Public StampList33(250) As Date
    Public TextList129(250), TextList130(250), TextList131(250) As String
    Public NumberList243(250), NumberList244(250), NumberList245(250) As Integer
    Public NumberList246(250), NumberList247(250) As Integer
    Public TextList132(250) As String
    Public NumberList248(250), NumberList249(250) As Integer
    Public WideList173(250), WideList174(250) As Long
    '** Active Tournament State Information
    Public TextList133(20) As String
    ''' <summary>
    ''' StampList34 and the arrays down to TextList135 end at 20 like TextList133 above, and
    ''' NumberTable40 adds ten columns to that row bound.
    ''' </summary>
    Public StampList34(20) As Date
    Public TextList134(20) As String
    Public NumberList250(20) As Integer
    Public NumberTable40(20, 9) As Integer
    Public FlagList70(20) As Boolean
    Public TextList135(20) As String

    '************************************
    '** TOURNAMENT Replayer STATE ANALYSIS
    '************************************

    '*** Cache Trigger results for Replayer Enhancement
    Public TextList136(300) As String
    ''' <summary>
    ''' NumberList251 and the arrays through NumberList252 share the bound 300 of TextList136, as do
    ''' TextList139 and TextList140 below.
    ''' </summary>
    Public NumberList251(300) As Integer
    Public TextList137(300), TextList138(300) As String
    Public NumberList252(300) As Integer

    '** New Table State Information (Replayer)
    Public TextList139(300), TextList140(300) As String

    '** Tournament conversion and State Information (Replayer)
    Public TextList141(20) As String
    ''' <summary>
    ''' This group uses the bound 20 of TextList141, 21 slots per array.
    ''' </summary>
    Public StampList35(20) As Date
    Public NumberList253(20) As Integer
    Public TextList142(20), TextList143(20) As String
    Public NumberList254(20), NumberList255(20), NumberList256(20) As Integer
    Public TextList144(20) As String

    '*************************
    '** ANALYSIS
    '*************************

    '** General and Hand Element Analysis State information
    Public TextList145(1000), TextList146(1000), TextList147(1000) As String
    ''' <summary>
    ''' NumberList257 and the String arrays around it end at 1000, 1,001 slots each.
    ''' </summary>
    Public NumberList257(1000) As Integer
    Public TextList148(1000), TextList149(1000) As String

    '*************************
    '** PLAYER Classification
    '*************************
    '** Player List Population State Information 
    Public TextList150(200) As String
    ''' <summary>
    ''' FlagTable4 has 201 rows of six Boolean columns, and its row bound matches TextList150 and
    ''' the other arrays of this group.
    ''' </summary>
    Public FlagTable4(200, 5) As Boolean
    Public NumberList258(200), NumberList259(200) As Integer
    Public TextList151(200), TextList152(200) As String
    '** Player Classification State Information
    Public WideList175(3), WideList176(3), WideList177(3), WideList178(3) As Long
    ''' <summary>
    ''' WideList175 to WideList180 end at 3, four slots, while WideList181 on the next line ends at
    ''' 5, six slots, so a loop bounded by one set does not fit the other.
    ''' </summary>
    Public WideList179(3), WideList180(3) As Long
    Public WideList181(5) As Long

    '**********************
    '** PLAYER INFORMATION
    '**********************
    '** General Player State Information
    Public TextList153(3000), TextList154(3000) As String
    ''' <summary>
    ''' The arrays from TextList153 down to NumberList266 end at 3000, 3,001 slots each. Only
    ''' TextBuffer1 and the 5000-bound arrays near the end have a larger bound.
    ''' </summary>
    Public StampList36(3000) As Date
    Public TextList155(3000), TextList156(3000) As String
    '** Player Data (History)
    Public TextTable26(3000, 5) As String
    ''' <summary>
    ''' TextTable26 just above has 3,001 rows of six columns, 18,006 String slots, so its rows line
    ''' up with these 3,001-slot arrays.
    ''' </summary>
    Public TextList157(3000), TextList158(3000) As String
    Public StampList37(3000) As Date
    Public NumberList260(3000) As Integer
    Public TextList159(3000), TextList160(3000) As String
    ''' <summary>
    ''' WideList182 and WideList183 are Int64 arrays of 3,001 elements, about 24,008 bytes each.
    ''' </summary>
    Public WideList182(3000), WideList183(3000) As Int64
    '** Player Flags (History)
    Public FlagList71(3000) As Boolean
    Public NumberList261(3000), NumberList262(3000), NumberList263(3000), NumberList264(3000), NumberList265(3000) As Integer
    Public FlagList72(3000) As Boolean
    '** Player Comments (History)
    Public TextList161(3000) As String
    Public StampList38(3000) As Date
    '** Player Profile Definitions (History)
    Public FlagList73(3000) As Boolean
    Public NumberList266(3000) As Integer

    '*************
    '** TOURNAMENT 
    '*************
    '** Tournament Study State Information
    Public TextList162(500) As String
    ''' <summary>
    ''' This group ends at 500, so each one-dimensional array has 501 slots.
    ''' </summary>
    Public NumberList267(500) As Integer
    Public TextList163(500), TextList164(500) As String
    ''' <summary>
    ''' TextTable27 has 501 rows of five columns, 0 to 4. It is separate from NumberTable27,
    ''' declared earlier with the shape (40, 11).
    ''' </summary>
    Public TextTable27(500, 4) As String
    Public TextList165(500), TextList166(500) As String
    Public NumberList268(500) As Integer
    Public StampList39(500) As Date
    Public WideList184(500) As Long
    '** Tournament Classification State Information
    Public TextTable28(500, 19), TextTable29(500, 19), TextTable30(500, 19) As String
    ''' <summary>
    ''' TextTable28 to TextTable30 on the line above have twenty columns, 0 to 19, 10,020 slots
    ''' each, while TextTable31 has ten columns.
    ''' </summary>
    Public TextTable31(500, 9) As String
    Public TextList167(500) As String
    Public NumberList269(500) As Integer
    Public TextList168(500), TextList169(500), TextList170(500) As String
    Public NumberList270(500) As Integer
    '** Player Classification State Information
    Public StampList40(500) As Date
    Public WideList185(500) As Int64
    Public TextList171(500) As String
    Public NumberList271(500) As Integer

    '** Player Hand - Grouping
    Public TextList172(1000) As String
    ''' <summary>
    ''' StampList41 and the arrays through WideList187 end at 1000 like TextList172 above. The
    ''' second half, from TextList178, repeats the first half's sequence of types with one more
    ''' Integer array.
    ''' </summary>
    Public StampList41(1000) As Date
    Public TextList173(1000), TextList174(1000), TextList175(1000), TextList176(1000), TextList177(1000) As String
    Public NumberList272(1000), NumberList273(1000) As Integer
    Public WideList186(1000) As Long
    Public TextList178(1000) As String
    Public StampList42(1000) As Date
    Public TextList179(1000), TextList180(1000), TextList181(1000), TextList182(1000), TextList183(1000) As String
    Public NumberList274(1000), NumberList275(1000), NumberList276(1000) As Integer
    Public WideList187(1000) As Long
    '** Player Hand Set - Grouping
    Public NumberList277(2001) As Integer
    ''' <summary>
    ''' From here through NumberList300 and the arrays after it down to WideList235 the bound is
    ''' 2001, giving 2,002 slots. From NumberList301 onward it is 2000, so an index of 2001 is valid
    ''' in the first set and throws in the second.
    ''' </summary>
    Public TextList184(2001), TextList185(2001), TextList186(2001), TextList187(2001) As String
    Public StampList43(2001) As Date
    Public TextList188(2001) As String
    Public NumberList278(2001), NumberList279(2001) As Integer
    ''' <summary>
    ''' TextTable32, FlagTable5 and NumberTable41 share the shape (2001, 5), so one row and column
    ''' pair works in all three.
    ''' </summary>
    Public TextTable32(2001, 5) As String
    Public FlagTable5(2001, 5) As Boolean
    Public NumberTable41(2001, 5) As Integer
    '**** Player Action - plStatement and Report
    Public NumberList280(2001) As Integer
    Public TextList189(2001), TextList190(2001) As String
    Public FlagList74(2001), FlagList75(2001) As Boolean
    ''' <summary>
    ''' TextTable33 and NumberTable42 both have the shape (2001, 2), three columns per row.
    ''' </summary>
    Public TextTable33(2001, 2) As String
    Public NumberTable42(2001, 2) As Integer
    Public NumberList281(2001) As Integer
    Public StampList44(2001) As Date
    Public TextList191(2001) As String
    Public TextTable34(2001, 5) As String
    ''' <summary>
    ''' TextTable35 and TextTable36 have eleven columns, 0 to 10, and 22,022 String slots each.
    ''' </summary>
    Public TextTable35(2001, 10) As String
    Public TextTable36(2001, 10) As String
    Public RealList3(2001) As Double
    Public WideList188(2001) As Int64
    ''' <summary>
    ''' NumberList282 to NumberList287 are six Integer arrays in one statement, as are NumberList292
    ''' to NumberList297 further down.
    ''' </summary>
    Public NumberList282(2001), NumberList283(2001), NumberList284(2001), NumberList285(2001), NumberList286(2001), NumberList287(2001) As Integer
    Public WideList189(2001), WideList190(2001), WideList191(2001), WideList192(2001), WideList193(2001) As Int64
    Public NumberList288(2001), NumberList289(2001), NumberList290(2001), NumberList291(2001) As Integer
    Public WideList194(2001) As Int64
    Public FlagList76(2001), FlagList77(2001) As Boolean
    Public TextList192(2001) As String
    Public FlagList78(2001) As Boolean
    Public WideList195(2001), WideList196(2001), WideList197(2001), WideList198(2001) As Int64
    Public WideList199(2001), WideList200(2001), WideList201(2001), WideList202(2001) As Int64
    Public WideList203(2001), WideList204(2001), WideList205(2001), WideList206(2001) As Int64
    Public NumberTable43(2001, 3) As Integer
    Public TextTable37(2001, 3) As String
    ''' <summary>
    ''' StampList45 to StampList50 are six Date arrays of 2,002 elements, 16,016 bytes each.
    ''' </summary>
    Public StampList45(2001), StampList46(2001), StampList47(2001), StampList48(2001), StampList49(2001), StampList50(2001) As Date
    Public NumberList292(2001), NumberList293(2001), NumberList294(2001), NumberList295(2001), NumberList296(2001), NumberList297(2001) As Integer
    '** Player Hand Level Stats
    Public WideTable98(2001, 28), WideTable99(2001, 35), WideTable100(2001, 8), WideTable101(2001, 38), WideTable102(2001, 16), WideTable103(2001, 9) As Int64
    ''' <summary>
    ''' Each line from WideTable98 to WideTable133 declares six Int64 tables with the column bounds
    ''' 28, 35, 8, 38, 16 and 9. That gives 29 + 36 + 9 + 39 + 17 + 10 = 140 columns over 2,002
    ''' rows: 280,280 elements, about 2.24 MB per line and about 13.5 MB for the six lines, all
    ''' allocated when the module initializes.
    ''' </summary>
    Public WideTable104(2001, 28), WideTable105(2001, 35), WideTable106(2001, 8), WideTable107(2001, 38), WideTable108(2001, 16), WideTable109(2001, 9) As Int64
    Public WideTable110(2001, 28), WideTable111(2001, 35), WideTable112(2001, 8), WideTable113(2001, 38), WideTable114(2001, 16), WideTable115(2001, 9) As Int64
    Public WideTable116(2001, 28), WideTable117(2001, 35), WideTable118(2001, 8), WideTable119(2001, 38), WideTable120(2001, 16), WideTable121(2001, 9) As Int64
    Public WideTable122(2001, 28), WideTable123(2001, 35), WideTable124(2001, 8), WideTable125(2001, 38), WideTable126(2001, 16), WideTable127(2001, 9) As Int64
    Public WideTable128(2001, 28), WideTable129(2001, 35), WideTable130(2001, 8), WideTable131(2001, 38), WideTable132(2001, 16), WideTable133(2001, 9) As Int64
    '*** Player Block Level Stats
    Public WideList207(2001), WideList208(2001), WideList209(2001), WideList210(2001), WideList211(2001), WideList212(2001) As Int64
    '*** Hand Hand Level Stats
    Public NumberTable44(2001, 28), NumberTable45(2001, 35), NumberTable46(2001, 8), NumberTable47(2001, 38), NumberTable48(2001, 16), NumberTable49(2001, 9) As Integer
    ''' <summary>
    ''' NumberTable44 to NumberTable79 follow the same six-table column pattern with Integer
    ''' elements: 280,280 per line, about 1.12 MB, and about 6.7 MB for the six lines.
    ''' </summary>
    Public NumberTable50(2001, 28), NumberTable51(2001, 35), NumberTable52(2001, 8), NumberTable53(2001, 38), NumberTable54(2001, 16), NumberTable55(2001, 9) As Integer
    Public NumberTable56(2001, 28), NumberTable57(2001, 35), NumberTable58(2001, 8), NumberTable59(2001, 38), NumberTable60(2001, 16), NumberTable61(2001, 9) As Integer
    Public FlagList79(2001) As Boolean
    ''' <summary>
    ''' NumberList298 is a one-dimensional Integer array declared in the same statement as six
    ''' tables, so it has 2,002 slots and no columns.
    ''' </summary>
    Public NumberList298(2001), NumberTable62(2001, 28), NumberTable63(2001, 35), NumberTable64(2001, 8), NumberTable65(2001, 38), NumberTable66(2001, 16), NumberTable67(2001, 9) As Integer
    Public NumberTable68(2001, 28), NumberTable69(2001, 35), NumberTable70(2001, 8), NumberTable71(2001, 38), NumberTable72(2001, 16), NumberTable73(2001, 9) As Integer
    Public NumberTable74(2001, 28), NumberTable75(2001, 35), NumberTable76(2001, 8), NumberTable77(2001, 38), NumberTable78(2001, 16), NumberTable79(2001, 9) As Integer

    '** Player Classification by Representation
    Public FlagList80(2001) As Boolean
    Public TextList193(2001), TextList194(2001) As String
    ''' <summary>
    ''' TextTable38 has three columns and TextTable39 below has six, both over 2,002 rows.
    ''' </summary>
    Public TextTable38(2001, 2) As String
    Public TextList195(2001) As String
    Public TextTable39(2001, 5) As String
    Public WideList213(2001), WideList214(2001) As Int64
    Public FlagList81(2001) As Boolean
    Public TextList196(2001) As String
    Public NumberList299(2001) As Integer
    Public FlagList82(2001) As Boolean
    Public TextList197(2001) As String
    Public NumberList300(2001) As Integer
    '** Classified Player Hand - Playing Positions
    Public WideList215(2001), WideList216(2001), WideList217(2001), WideList218(2001), WideList219(2001), WideList220(2001) As Int64
    ''' <summary>
    ''' WideList215 to WideList225 are eleven Int64 arrays of 2,002 elements, and WideList226 below
    ''' shares the same bound.
    ''' </summary>
    Public WideList221(2001), WideList222(2001), WideList223(2001), WideList224(2001), WideList225(2001) As Int64
    Public TextList198(2001), TextList199(2001), TextList200(2001) As String
    Public FlagList83(2001), FlagList84(2001), FlagList85(2001), FlagList86(2001) As Boolean
    Public FlagList87(2001), FlagList88(2001), FlagList89(2001), FlagList90(2001) As Boolean
    Public WideList226(2001) As Int64
    '** Player Hand - Hand Actions
    Public FlagList91(2001) As Boolean, WideList227(2001) As Int64
    ''' <summary>
    ''' FlagList91 to FlagList99 each pair with one of WideList227 to WideList235 on the same line,
    ''' nine pairs. Each name takes the As clause that follows it, so every Flag array is Boolean
    ''' and every Wide array is Int64.
    ''' </summary>
    Public FlagList92(2001) As Boolean, WideList228(2001) As Int64
    Public FlagList93(2001) As Boolean, WideList229(2001) As Int64
    Public FlagList94(2001) As Boolean, WideList230(2001) As Int64
    Public FlagList95(2001) As Boolean, WideList231(2001) As Int64
    Public FlagList96(2001) As Boolean, WideList232(2001) As Int64
    Public FlagList97(2001) As Boolean, WideList233(2001) As Int64
    Public FlagList98(2001) As Boolean, WideList234(2001) As Int64
    Public FlagList99(2001) As Boolean, WideList235(2001) As Int64
    '** Player Classification Grouping
    Public NumberList301(2000) As Integer
    ''' <summary>
    ''' TextTable40 has twenty columns, 0 to 19, over 2,001 rows, 40,020 slots. NumberTable80 to
    ''' NumberTable82 on the next line, and the String tables that follow, have the same shape.
    ''' </summary>
    Public TextList201(2000), TextList202(2000), TextTable40(2000, 19) As String
    Public NumberTable80(2000, 19), NumberTable81(2000, 19), NumberTable82(2000, 19) As Integer
    Public TextTable41(2000, 19), TextTable42(2000, 19), TextTable43(2000, 19), TextTable44(2000, 19) As String
    Public WideList236(2000), WideList237(2000) As Long
    Public TextTable45(2000, 19), TextTable46(2000, 19), TextTable47(2000, 19), TextTable48(2000, 19) As String
    Public TextList203(2000) As String
    Public StampList51(2000) As Date
    Public TextList204(2000) As String
    Public NumberList302(2000), NumberList303(2000) As Integer
    ''' <summary>
    ''' TextTable49 and TextList205 share one As String clause, though only TextTable49 is
    ''' two-dimensional. The same holds for NumberTable83 with NumberList304 and for TextTable51
    ''' with TextList207 below.
    ''' </summary>
    Public TextTable49(2000, 5), TextList205(2000) As String
    Public FlagList100(2000), FlagList101(2000) As Boolean
    Public TextTable50(2000, 2) As String
    Public NumberTable83(2000, 2), NumberList304(2000) As Integer
    Public FlagList102(2000), FlagList103(2000), FlagList104(2000) As Boolean
    Public TextList206(2000) As String
    Public TextTable51(2000, 5), TextList207(2000) As String
    Public StampList52(2000) As Date
    ''' <summary>
    ''' TextTable52 and TextTable53 have eleven columns each, 22,011 String slots over 2,001 rows.
    ''' </summary>
    Public TextTable52(2000, 10), TextTable53(2000, 10) As String
    Public RealList4(2000) As Double
    Public WideList238(2000) As Long
    Public NumberList305(2000), NumberList306(2000), NumberList307(2000), NumberList308(2000) As Integer
    '** Player Representation for Reports and Formatted Statements
    Public NumberList309(2000), NumberList310(2000) As Integer
    Public WideList239(2000), WideList240(2000), WideList241(2000), WideList242(2000), WideList243(2000) As Int64
    Public NumberList311(2000), NumberList312(2000), NumberList313(2000), NumberList314(2000) As Integer
    Public FlagList105(2000) As Boolean
    '** Classification Hand Level
    Public NumberTable84(2000, 3) As Integer
    ''' <summary>
    ''' NumberTable84 and TextTable54 share the shape (2000, 3), so a row and column pair valid in
    ''' one is valid in the other.
    ''' </summary>
    Public TextTable54(2000, 3) As String
    Public WideList244(2000), WideList245(2000), WideList246(2000), WideList247(2000) As Int64
    Public WideList248(2000), WideList249(2000), WideList250(2000), WideList251(2000) As Int64
    Public WideList252(2000), WideList253(2000), WideList254(2000), WideList255(2000) As Int64
    Public FlagList106(2000) As Boolean
    Public NumberList315(2000) As Integer
    ''' <summary>
    ''' StampList53 to StampList58, and NumberList316 to NumberList321 on the next line, are six
    ''' Date and six Integer arrays of 2,001 slots.
    ''' </summary>
    Public StampList53(2000), StampList54(2000), StampList55(2000), StampList56(2000), StampList57(2000), StampList58(2000) As Date
    Public NumberList316(2000), NumberList317(2000), NumberList318(2000), NumberList319(2000), NumberList320(2000), NumberList321(2000) As Integer
    ''' <summary>
    ''' WideTable134 to WideTable169 repeat the six-table column pattern over 2,001 rows instead of
    ''' 2,002. That is 280,140 Int64 elements per line and about 13.4 MB for the six lines. A row
    ''' copied from WideTable98 or its peers fits here only if its index is 2000 or less.
    ''' </summary>
    Public WideTable134(2000, 28), WideTable135(2000, 35), WideTable136(2000, 8), WideTable137(2000, 38), WideTable138(2000, 16), WideTable139(2000, 9) As Int64
    Public WideTable140(2000, 28), WideTable141(2000, 35), WideTable142(2000, 8), WideTable143(2000, 38), WideTable144(2000, 16), WideTable145(2000, 9) As Int64
    Public WideTable146(2000, 28), WideTable147(2000, 35), WideTable148(2000, 8), WideTable149(2000, 38), WideTable150(2000, 16), WideTable151(2000, 9) As Int64
    Public WideTable152(2000, 28), WideTable153(2000, 35), WideTable154(2000, 8), WideTable155(2000, 38), WideTable156(2000, 16), WideTable157(2000, 9) As Int64
    Public WideTable158(2000, 28), WideTable159(2000, 35), WideTable160(2000, 8), WideTable161(2000, 38), WideTable162(2000, 16), WideTable163(2000, 9) As Int64
    Public WideTable164(2000, 28), WideTable165(2000, 35), WideTable166(2000, 8), WideTable167(2000, 38), WideTable168(2000, 16), WideTable169(2000, 9) As Int64
    '** Classification Block Level
    Public WideList256(2000), WideList257(2000), WideList258(2000), WideList259(2000), WideList260(2000), WideList261(2000) As Int64

    ''' <summary>
    ''' NumberTable85 to NumberTable120 are the Integer counterpart over the same 2,001 rows, with
    ''' 280,140 elements or about 1.12 MB per line.
    ''' </summary>
    Public NumberTable85(2000, 28), NumberTable86(2000, 35), NumberTable87(2000, 8), NumberTable88(2000, 38), NumberTable89(2000, 16), NumberTable90(2000, 9) As Integer
    Public NumberTable91(2000, 28), NumberTable92(2000, 35), NumberTable93(2000, 8), NumberTable94(2000, 38), NumberTable95(2000, 16), NumberTable96(2000, 9) As Integer
    Public NumberTable97(2000, 28), NumberTable98(2000, 35), NumberTable99(2000, 8), NumberTable100(2000, 38), NumberTable101(2000, 16), NumberTable102(2000, 9) As Integer
    Public NumberTable103(2000, 28), NumberTable104(2000, 35), NumberTable105(2000, 8), NumberTable106(2000, 38), NumberTable107(2000, 16), NumberTable108(2000, 9) As Integer
    Public NumberTable109(2000, 28), NumberTable110(2000, 35), NumberTable111(2000, 8), NumberTable112(2000, 38), NumberTable113(2000, 16), NumberTable114(2000, 9) As Integer
    Public NumberTable115(2000, 28), NumberTable116(2000, 35), NumberTable117(2000, 8), NumberTable118(2000, 38), NumberTable119(2000, 16), NumberTable120(2000, 9) As Integer

    '** Player Classification Report and Statement File Set
    Public FlagList107(2000) As Boolean
    Public TextList208(2000) As String
    Public TextTable55(2000, 5) As String
    ''' <summary>
    ''' WideList262 to WideList275 are fourteen Int64 arrays declared seven per line.
    ''' </summary>
    Public WideList262(2000), WideList263(2000), WideList264(2000), WideList265(2000), WideList266(2000), WideList267(2000), WideList268(2000) As Int64
    Public WideList269(2000), WideList270(2000), WideList271(2000), WideList272(2000), WideList273(2000), WideList274(2000), WideList275(2000) As Int64
    Public NumberList322(2000) As Integer
    Public FlagList108(2000) As Boolean
    Public TextList209(2000) As String
    Public NumberList323(2000), NumberList324(2000) As Integer
    '** Classified Player Block - Hand Actions
    Public FlagList109(2000), FlagList110(2000), FlagList111(2000), FlagList112(2000), FlagList113(2000) As Boolean
    ''' <summary>
    ''' FlagList109 to FlagList118 are ten Boolean arrays declared in two lines of five.
    ''' </summary>
    Public FlagList114(2000), FlagList115(2000), FlagList116(2000), FlagList117(2000), FlagList118(2000) As Boolean
    ''' <summary>
    ''' From here to WideList285 each line pairs an Int64 array with a Boolean array, the reverse of
    ''' the order used for FlagList91 to WideList235. WideList285 has no Boolean partner.
    ''' </summary>
    Public WideList276(2000) As Int64, FlagList119(2000) As Boolean
    Public WideList277(2000) As Int64, FlagList120(2000) As Boolean
    Public WideList278(2000) As Int64, FlagList121(2000) As Boolean
    Public WideList279(2000) As Int64, FlagList122(2000) As Boolean
    Public WideList280(2000) As Int64, FlagList123(2000) As Boolean
    Public WideList281(2000) As Int64, FlagList124(2000) As Boolean
    Public WideList282(2000) As Int64, FlagList125(2000) As Boolean
    Public WideList283(2000) As Int64, FlagList126(2000) As Boolean
    Public WideList284(2000) As Int64, FlagList127(2000) As Boolean
    Public WideList285(2000) As Int64
    '*** Player Hand Analysis State Information
    Public TextList210(200), TextList211(200), TextList212(200), TextList213(200), TextList214(200) As String
    ''' <summary>
    ''' This group ends at 200. Each one-dimensional array has 201 slots, and TextTable56 and the
    ''' other twenty-column tables below have 201 rows, 4,020 slots each.
    ''' </summary>
    Public NumberList325(200), NumberList326(200), NumberList327(200), NumberList328(200) As Integer
    Public FlagList128(200) As Boolean
    Public TextTable56(200, 19) As String
    ''' <summary>
    ''' FlagTable6 has the same (200, 19) shape as the String and Integer tables around it, so one
    ''' row and column pair addresses a slot in each.
    ''' </summary>
    Public FlagTable6(200, 19) As Boolean
    Public TextTable57(200, 19), TextTable58(200, 19), TextTable59(200, 19), TextTable60(200, 19) As String
    Public NumberTable121(200, 19), NumberTable122(200, 19), NumberTable123(200, 19) As Integer
    Public TextTable61(200, 19), TextTable62(200, 19), TextTable63(200, 19), TextTable64(200, 19), TextTable65(200, 19) As String
    Public FlagList129(200), FlagList130(200) As Boolean
    Public NumberList329(200) As Integer
    Public FlagList131(200), FlagList132(200) As Boolean


    '** Older Analysis Statistics
    Public TextList215(100) As String
    ''' <summary>
    ''' NumberList330 and the other arrays of this group end at 100, 101 slots, like TextList215
    ''' above.
    ''' </summary>
    Public NumberList330(100), NumberList331(100) As Integer
    Public TextList216(100) As String
    Public WideList286(100) As Int64
    Public NumberList332(100), NumberList333(100) As Integer
    '** Current Hand Analysis State Information
    Public StampList59(2000) As Date
    ''' <summary>
    ''' From StampList59 through WideList291 the bound is 2000 again, 2,001 slots per array.
    ''' </summary>
    Public TextList217(2000), TextList218(2000) As String
    Public TextList219(2000), TextList220(2000) As String
    Public FlagList133(2000) As Boolean
    Public NumberList334(2000) As Integer
    Public WideList287(2000) As Int64
    Public WideList288(2000) As Int64
    Public NumberList335(2000), NumberList336(2000) As Integer
    Public FlagList134(2000) As Boolean
    Public NumberList337(2000) As Integer
    Public FlagList135(2000) As Boolean
    Public NumberList338(2000) As Integer
    '** Player Action State Information
    Public WideList289(2000) As Int64
    Public NumberList339(2000), NumberList340(2000) As Integer
    Public WideList290(2000), WideList291(2000) As Int64

    '**********************
    '** PLAYER STATEMENTS
    '**********************
    Public SettingCount5 As Integer = 2000

    '** Statement Record State Information
    Public StampList60(200) As Date
    ''' <summary>
    ''' SettingCount5 above is initialized to 2000, but StampList60 and the rest of this group end
    ''' at 200, and no bound here is computed from it.
    ''' </summary>
    Public TextList221(200), TextList222(200), TextList223(200), TextList224(200) As String
    Public FlagList136(200) As Boolean
    Public NumberList341(200) As Integer
    Public WideList292(200), WideList293(200) As Int64
    Public NumberList342(200), NumberList343(200) As Integer
    Public FlagList137(200) As Boolean
    Public NumberList344(200) As Integer
    Public FlagList138(200) As Boolean
    Public NumberList345(200) As Integer
    Public WideList294(200) As Int64
    Public NumberList346(200) As Integer
    Public NumberList347(200) As Integer
    Public WideList295(200), WideList296(200) As Int64

    '** General Chart Information
    Public TextList225(46), TextList226(46) As String
    ''' <summary>
    ''' TextTable66 has 47 rows of six columns, matching the 47 slots of TextList225 and the other
    ''' arrays of this group, which end at 46.
    ''' </summary>
    Public TextTable66(46, 5) As String
    Public TextList227(46), TextList228(46) As String
    Public FlagList139(46) As Boolean
    Public NumberList348(46) As Integer
    Public TextList229(46), TextList230(46) As String
    Public TextList231(46) As String
    Public TextList232(46) As String
    Public NumberList349(46), NumberList350(46), NumberList351(46) As Integer
    Public TextList233(46), TextList234(46), TextList235(46) As String
    Public FlagList140(46) As Boolean
    Public TextList236(46) As String

    '** Database Chart Information (Chart Lists Information)
    Public TextList237(84) As String

    '** Player Status Triggers
    Public TextList238(100) As String
    ''' <summary>
    ''' NumberList352 and the arrays down to NumberList353 share the bound 100 of TextList238, and
    ''' TextTable67 adds three columns per row.
    ''' </summary>
    Public NumberList352(100) As Integer
    Public TextTable67(100, 2) As String
    Public TextList239(100) As String
    Public WideList297(100) As Int64
    Public NumberList353(100) As Integer

    '** Trigger State (Replay only)
    Public WideValue1 As Long
    ''' <summary>
    ''' WideValue1 through TextValue16 are single fields, not arrays. StampValue3 and StampValue4
    ''' are eight-byte Dates, so the 32-bit atomicity caution noted for StampValue1 applies to them
    ''' too.
    ''' </summary>
    Public TextValue14 As String
    Public StampValue3 As Date
    Public StampValue4 As Date
    Public TextValue15 As String
    Public TextValue16 As String
    ''' <summary>
    ''' TextList240 and the arrays after it end at 3, four slots each.
    ''' </summary>
    Public TextList240(3) As String
    Public NumberList354(3) As Integer
    Public WideList298(3) As Int64
    Public NumberList355(3), NumberList356(3) As Integer

    '** Replayer State: Network, Player and Profile Components
    Public TextList241(200), TextList242(200), TextList243(200) As String
    ''' <summary>
    ''' FlagList141 and FlagList142 end at 200 like the String arrays above, while the next two
    ''' lines use the bound 50, so indexes 51 to 200 fit only the first set.
    ''' </summary>
    Public FlagList141(200), FlagList142(200) As Boolean
    Public TextList244(50), TextList245(50), TextList246(50) As String
    Public FlagList143(50), FlagList144(50) As Boolean
    '**** Stored Enhancement Level Strings
    Public TextList247(500), TextList248(500) As String

    '** Database Access : Historical Component Summary Report Table
    Public NumberValue14 As Integer
    '** Database Access : Historical Component State Information
    Public SettingCount6 As Integer = 0
    ''' <summary>
    ''' SettingCount6 above is set to 0, the same value an uninitialized Integer field already
    ''' holds, so its initializer changes nothing at startup.
    ''' </summary>
    Public TextList249(250), TextList250(250) As String
    Public WideList299(250) As Int64
    '** Database Access : Historical Action Summary Report Table
    Public SettingCount7 As Integer = 0
    '** Database Access : Historical Action State Information
    Public TextList251(100), TextList252(100) As String
    ''' <summary>
    ''' SettingCount7 above also starts at 0. NumberList357 and the other arrays of this group end
    ''' at 100 like TextList251.
    ''' </summary>
    Public NumberList357(100) As Integer
    Public FlagList145(100) As Boolean
    Public NumberList358(100), NumberList359(100), NumberList360(100) As Integer
    '** Passive Transaction Entry Array
    Public TextList253(5000), TextList254(5000), TextList255(5000), TextList256(5000) As String
    ''' <summary>
    ''' StampList61 and TextList253 to TextList256 above end at 5000, 5,001 slots. Every array from
    ''' here to WideList329 shares that bound, so one index from 0 to 5000 is valid throughout.
    ''' </summary>
    Public StampList61(5000) As Date
    '** Class Decisions a/or Transaction Fate Array
    Public NumberList361(5000) As Integer
    Public TextList257(5000), TextList258(5000) As String
    Public TextList259(5000) As String
    Public NumberList362(5000) As Integer
    Public TextList260(5000) As String
    Public WideList300(5000) As Int64
    '** Passive Transaction Summary Table
    Public FlagList146(5000), FlagList147(5000), FlagList148(5000), FlagList149(5000), FlagList150(5000) As Boolean
    ''' <summary>
    ''' TextList261 to TextList266 are six String arrays of 5,001 slots. Each takes about 40,008
    ''' bytes of references in a 64-bit process, under the 85,000-byte large object threshold.
    ''' </summary>
    Public TextList261(5000), TextList262(5000), TextList263(5000), TextList264(5000), TextList265(5000), TextList266(5000) As String
    ''' <summary>
    ''' From WideList301 to TextList271 each pair of Int64 arrays is followed by one String array,
    ''' five times over.
    ''' </summary>
    Public WideList301(5000), WideList302(5000) As Int64
    Public TextList267(5000) As String
    Public WideList303(5000), WideList304(5000) As Int64
    Public TextList268(5000) As String
    Public WideList305(5000), WideList306(5000) As Int64
    Public TextList269(5000) As String
    Public WideList307(5000), WideList308(5000) As Int64
    Public TextList270(5000) As String
    Public WideList309(5000), WideList310(5000) As Int64
    Public TextList271(5000) As String
    Public NumberList363(5000), NumberList364(5000), NumberList365(5000) As Integer
    ''' <summary>
    ''' WideList311 to WideList321 are eleven Int64 arrays of 5,001 elements, about 40,008 bytes
    ''' each.
    ''' </summary>
    Public WideList311(5000), WideList312(5000), WideList313(5000), WideList314(5000), WideList315(5000) As Int64
    Public WideList316(5000), WideList317(5000), WideList318(5000), WideList319(5000), WideList320(5000), WideList321(5000) As Int64
    '** Transaction Cancel Array
    Public FlagList151(5000) As Boolean
    Public StampList62(5000) As Date
    Public TextList272(5000) As String
    Public FlagList152(5000) As Boolean
    ''' <summary>
    ''' WideList322 to WideList329 are eight Int64 arrays of 5,001 slots, declared four per line.
    ''' </summary>
    Public WideList322(5000), WideList323(5000), WideList324(5000), WideList325(5000) As Int64
    Public WideList326(5000), WideList327(5000), WideList328(5000), WideList329(5000) As Int64
    '** Database Access : Historical Component Summary Report Table
    Public TextList273(200), TextList274(200) As String
    '** Database Access : Historical Component Summary Report Table
    Public TextList275(500) As String
    ''' <summary>
    ''' StampList63 and the arrays down to WideList330 end at 500 like TextList275 above, while
    ''' TextList273 and TextList274 before them end at 200.
    ''' </summary>
    Public StampList63(500) As Date
    Public TextList276(500), TextList277(500), TextList278(500) As String
    Public NumberList366(500), NumberList367(500), NumberList368(500) As Integer
    Public WideList330(500) As Int64
    '** Database Action State Information
    Public TextList279(20) As String
    ''' <summary>
    ''' NumberList369 and TextList279 above each have 21 slots, indexes 0 to 20.
    ''' </summary>
    Public NumberList369(20) As Integer

End Module
