''' <summary>
''' Holds six groups of public, module-wide arrays that any code in the project can read or write
''' without qualification, since module members are shared and need no instance. Every group has the
''' same set of String, Long, Double, Integer and Boolean arrays plus one two-dimensional String
''' grid. The groups differ only in upper bound: 8, 38, 16, 35, 28 and 9. Within a group every array
''' shares one bound, so a single index reaches the matching slot in each. No method here fills
''' them, so Strings start as Nothing, numbers as 0 and flags as False.
''' </summary>
Module BatchTables
    '**Instantiating Arrays
    Public Batch1Text1(8), Batch1Text2(8), Batch1Text3(8), Batch1Text4(8) As String, Batch1Long1(8) As Long, Batch1Real1(8) As Double, Batch1Text5(8) As String, Batch1Int1(8) As Integer '1st
    ''' <summary>
    ''' Names listed before an As clause take that clause's type, so Batch1Int2 and Batch1Int3 are
    ''' both Integer arrays, and the same rule makes Text1 to Text4 on the line above String arrays.
    ''' </summary>
    Public Batch1Text6(8) As String, Batch1Int2(8), Batch1Int3(8) As Integer
    Public Batch1Text7(8), Batch1Text8(8), Batch1Text9(8), Batch1Text10(8), Batch1Text11(8) As String
    Public Batch1Int4(8), Batch1Int5(8), Batch1Int6(8), Batch1Int7(8), Batch1Int8(8), Batch1Int9(8) As Integer
    ''' <summary>
    ''' A bound of (8, 4) gives 9 rows by 5 columns, 45 cells in all, indexed from (0, 0) to (8, 4),
    ''' and its rows line up with the other Batch1 arrays.
    ''' </summary>
    Public Batch1Grid(8, 4) As String
    Public Batch1Long2(8), Batch1Long3(8), Batch1Long4(8), Batch1Long5(8), Batch1Long6(8), Batch1Long7(8), Batch1Long8(8) As Long, Batch1Int10(8) As Integer, Batch1Long9(8) As Long, Batch1Int11(8) As Integer, Batch1Real2(8) As Double
    ''' <summary>
    ''' Boolean arrays start with every element False, and Real3 and Real4 are Double because their
    ''' own As clause follows them.
    ''' </summary>
    Public Batch1Flag1(8), Batch1Flag2(8), Batch1Flag3(8) As Boolean, Batch1Real3(8), Batch1Real4(8) As Double, Batch1Flag4(8) As Boolean
    Public Batch1Text12(8), Batch1Text13(8) As String, Batch1Int12(8) As Integer, Batch1Text14(8), Batch1Text15(8) As String, Batch1Int13(8) As Integer

    ''' <summary>
    ''' Bounds in VB are inclusive upper indexes, so (38) gives 39 slots numbered 0 to 38; reading
    ''' index 39 throws IndexOutOfRangeException, so loops over this group must stop at 38 or use
    ''' UBound.
    ''' </summary>
    Public Batch2Text1(38), Batch2Text2(38), Batch2Text3(38), Batch2Text4(38) As String, Batch2Long1(38) As Long, Batch2Real1(38) As Double, Batch2Text5(38) As String, Batch2Int1(38) As Integer '2nd
    Public Batch2Text6(38) As String, Batch2Int2(38), Batch2Int3(38) As Integer
    Public Batch2Text7(38), Batch2Text8(38), Batch2Text9(38), Batch2Text10(38), Batch2Text11(38) As String
    Public Batch2Int4(38), Batch2Int5(38), Batch2Int6(38), Batch2Int7(38), Batch2Int8(38), Batch2Int9(38) As Integer
    ''' <summary>
    ''' 39 rows by 5 columns makes 195 cells.
    ''' </summary>
    Public Batch2Grid(38, 4) As String
    Public Batch2Long2(38), Batch2Long3(38), Batch2Long4(38), Batch2Long5(38), Batch2Long6(38), Batch2Long7(38), Batch2Long8(38) As Long, Batch2Int10(38) As Integer, Batch2Long9(38) As Long, Batch2Int11(38) As Integer, Batch2Real2(38) As Double
    Public Batch2Flag1(38), Batch2Flag2(38), Batch2Flag3(38) As Boolean, Batch2Real3(38), Batch2Real4(38) As Double, Batch2Flag4(38) As Boolean
    Public Batch2Text12(38), Batch2Text13(38) As String, Batch2Int12(38) As Integer, Batch2Text14(38), Batch2Text15(38) As String, Batch2Int13(38) As Integer

    ''' <summary>
    ''' Bound 16 gives 17 slots, numbered 0 to 16.
    ''' </summary>
    Public Batch3Text1(16), Batch3Text2(16), Batch3Text3(16), Batch3Text4(16) As String, Batch3Long1(16) As Long, Batch3Real1(16) As Double, Batch3Text5(16) As String, Batch3Int1(16) As Integer '3rd
    Public Batch3Text6(16) As String, Batch3Int2(16), Batch3Int3(16) As Integer
    Public Batch3Text7(16), Batch3Text8(16), Batch3Text9(16), Batch3Text10(16), Batch3Text11(16) As String
    Public Batch3Int4(16), Batch3Int5(16), Batch3Int6(16), Batch3Int7(16), Batch3Int8(16), Batch3Int9(16) As Integer
    Public Batch3Grid(16, 4) As String
    Public Batch3Long2(16), Batch3Long3(16), Batch3Long4(16), Batch3Long5(16), Batch3Long6(16), Batch3Long7(16), Batch3Long8(16) As Long, Batch3Int10(16) As Integer, Batch3Long9(16) As Long, Batch3Int11(16) As Integer, Batch3Real2(16) As Double
    Public Batch3Flag1(16), Batch3Flag2(16), Batch3Flag3(16) As Boolean, Batch3Real3(16), Batch3Real4(16) As Double, Batch3Flag4(16) As Boolean
    Public Batch3Text12(16), Batch3Text13(16) As String, Batch3Int12(16) As Integer, Batch3Text14(16), Batch3Text15(16) As String, Batch3Int13(16) As Integer

    ''' <summary>
    ''' Bound 35 gives 36 slots, numbered 0 to 35, and the grid below holds 36 × 5 = 180 cells.
    ''' </summary>
    Public Batch4Text1(35), Batch4Text2(35), Batch4Text3(35), Batch4Text4(35) As String, Batch4Long1(35) As Long, Batch4Real1(35) As Double, Batch4Text5(35) As String, Batch4Int1(35) As Integer '4th
    Public Batch4Text6(35) As String, Batch4Int2(35), Batch4Int3(35) As Integer
    Public Batch4Text7(35), Batch4Text8(35), Batch4Text9(35), Batch4Text10(35), Batch4Text11(35) As String
    Public Batch4Int4(35), Batch4Int5(35), Batch4Int6(35), Batch4Int7(35), Batch4Int8(35), Batch4Int9(35) As Integer
    Public Batch4Grid(35, 4) As String
    Public Batch4Long2(35), Batch4Long3(35), Batch4Long4(35), Batch4Long5(35), Batch4Long6(35), Batch4Long7(35), Batch4Long8(35) As Long, Batch4Int10(35) As Integer, Batch4Long9(35) As Long, Batch4Int11(35) As Integer, Batch4Real2(35) As Double
    Public Batch4Flag1(35), Batch4Flag2(35), Batch4Flag3(35) As Boolean, Batch4Real3(35), Batch4Real4(35) As Double, Batch4Flag4(35) As Boolean
    Public Batch4Text12(35), Batch4Text13(35) As String, Batch4Int12(35) As Integer, Batch4Text14(35), Batch4Text15(35) As String, Batch4Int13(35) As Integer

    ''' <summary>
    ''' Bound 28 gives 29 slots, numbered 0 to 28.
    ''' </summary>
    Public Batch5Text1(28), Batch5Text2(28), Batch5Text3(28), Batch5Text4(28) As String, Batch5Long1(28) As Long, Batch5Real1(28) As Double, Batch5Text5(28) As String, Batch5Int1(28) As Integer '5th
    Public Batch5Text6(28) As String, Batch5Int2(28), Batch5Int3(28) As Integer
    Public Batch5Text7(28), Batch5Text8(28), Batch5Text9(28), Batch5Text10(28), Batch5Text11(28) As String
    Public Batch5Int4(28), Batch5Int5(28), Batch5Int6(28), Batch5Int7(28), Batch5Int8(28), Batch5Int9(28) As Integer
    Public Batch5Grid(28, 4) As String
    Public Batch5Long2(28), Batch5Long3(28), Batch5Long4(28), Batch5Long5(28), Batch5Long6(28), Batch5Long7(28), Batch5Long8(28) As Long, Batch5Int10(28) As Integer, Batch5Long9(28) As Long, Batch5Int11(28) As Integer, Batch5Real2(28) As Double
    Public Batch5Flag1(28), Batch5Flag2(28), Batch5Flag3(28) As Boolean, Batch5Real3(28), Batch5Real4(28) As Double, Batch5Flag4(28) As Boolean
    Public Batch5Text12(28), Batch5Text13(28) As String, Batch5Int12(28) As Integer, Batch5Text14(28), Batch5Text15(28) As String, Batch5Int13(28) As Integer

    ''' <summary>
    ''' Bound 9 gives 10 slots, one more than group 1, so code written for one of these two groups
    ''' cannot reuse the other's loop limit.
    ''' </summary>
    Public Batch6Text1(9), Batch6Text2(9), Batch6Text3(9), Batch6Text4(9) As String, Batch6Long1(9) As Long, Batch6Real1(9) As Double, Batch6Text5(9) As String, Batch6Int1(9) As Integer '6th
    Public Batch6Text6(9) As String, Batch6Int2(9), Batch6Int3(9) As Integer
    Public Batch6Text7(9), Batch6Text8(9), Batch6Text9(9), Batch6Text10(9), Batch6Text11(9) As String
    Public Batch6Int4(9), Batch6Int5(9), Batch6Int6(9), Batch6Int7(9), Batch6Int8(9), Batch6Int9(9) As Integer
    Public Batch6Grid(9, 4) As String
    Public Batch6Long2(9), Batch6Long3(9), Batch6Long4(9), Batch6Long5(9), Batch6Long6(9), Batch6Long7(9), Batch6Long8(9) As Long, Batch6Int10(9) As Integer, Batch6Long9(9) As Long, Batch6Int11(9) As Integer, Batch6Real2(9) As Double
    Public Batch6Flag1(9), Batch6Flag2(9), Batch6Flag3(9) As Boolean, Batch6Real3(9), Batch6Real4(9) As Double, Batch6Flag4(9) As Boolean
    Public Batch6Text12(9), Batch6Text13(9) As String, Batch6Int12(9) As Integer, Batch6Text14(9), Batch6Text15(9) As String, Batch6Int13(9) As Integer
End Module
