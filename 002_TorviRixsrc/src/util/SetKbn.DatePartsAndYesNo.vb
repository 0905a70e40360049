' Builds ready-made choice lists as KBN tables, each row pairing a display TEXT with a VALUE:
' calendar years counted forward from today, months 1 to 12, days 1 to 31 or up to a given last
' day, and a YES/NO pair. Every function creates its own new KbnDataSet, so calls share no rows or
' state and can be made in any order. Each list may begin with a placeholder row whose VALUE is
' empty, and the remaining rows are appended in ascending order. The year lists read Today when
' called, so their content moves forward with the system clock. setYES_NO is the only function
' that adds rows through the class's _kbn member instead of filling rows directly.
Namespace util
Partial Public Class SetKbn

    ''' <summary>
    ''' Returns the current year Y and the 19 years after it, from Y through Y+19, as 20 rows in
    ''' ascending order. The list has 21 rows when allflg adds the empty first row. Each row is
    ''' computed from Today plus a fixed offset, so the range advances every calendar year without
    ''' any code change.
    ''' </summary>
    Public Function set_YYYY_FOR_SETTLE(ByVal depFlg As Boolean, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet

        ' With allflg True, the first row has both TEXT and VALUE empty. Every year row then moves
        ' down one position, so any caller that selects by index instead of by VALUE must allow
        ' for this shift.
        If allflg = True Then
            Dim r9 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
            r9.TEXT = ""
            r9.VALUE = ""
            ds.KBN.AddKBNRow(r9)
        End If

        Dim r As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        ' Year is an Integer, and assigning it to TEXT and VALUE relies on Visual Basic's implicit
        ' conversion to the column types. Both columns end up holding the same year, for example Y
        ' in both.
        r.TEXT = Today.Year
        r.VALUE = Today.Year
        ds.KBN.AddKBNRow(r)

        Dim r2 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r2.TEXT = Today.AddYears(1).Year
        r2.VALUE = Today.AddYears(1).Year
        ds.KBN.AddKBNRow(r2)

        Dim r3 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r3.TEXT = Today.AddYears(2).Year
        r3.VALUE = Today.AddYears(2).Year
        ds.KBN.AddKBNRow(r3)

        Dim r4 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r4.TEXT = Today.AddYears(3).Year
        r4.VALUE = Today.AddYears(3).Year
        ds.KBN.AddKBNRow(r4)

        Dim r5 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r5.TEXT = Today.AddYears(4).Year
        r5.VALUE = Today.AddYears(4).Year
        ds.KBN.AddKBNRow(r5)

        Dim r6 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r6.TEXT = Today.AddYears(5).Year
        r6.VALUE = Today.AddYears(5).Year
        ds.KBN.AddKBNRow(r6)

        Dim r7 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r7.TEXT = Today.AddYears(6).Year
        r7.VALUE = Today.AddYears(6).Year
        ds.KBN.AddKBNRow(r7)

        Dim r8 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r8.TEXT = Today.AddYears(7).Year
        r8.VALUE = Today.AddYears(7).Year
        ds.KBN.AddKBNRow(r8)

        ' The name r9 is already taken by the empty row above, so the names jump from r8 to r10
        ' here. The offsets still run without a gap, and this row is Y+8.
        Dim r10 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r10.TEXT = Today.AddYears(8).Year
        r10.VALUE = Today.AddYears(8).Year
        ds.KBN.AddKBNRow(r10)

        Dim r11 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r11.TEXT = Today.AddYears(9).Year
        r11.VALUE = Today.AddYears(9).Year
        ds.KBN.AddKBNRow(r11)

        Dim r12 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r12.TEXT = Today.AddYears(10).Year
        r12.VALUE = Today.AddYears(10).Year
        ds.KBN.AddKBNRow(r12)

        Dim r13 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r13.TEXT = Today.AddYears(11).Year
        r13.VALUE = Today.AddYears(11).Year
        ds.KBN.AddKBNRow(r13)

        Dim r14 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r14.TEXT = Today.AddYears(12).Year
        r14.VALUE = Today.AddYears(12).Year
        ds.KBN.AddKBNRow(r14)

        Dim r15 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r15.TEXT = Today.AddYears(13).Year
        r15.VALUE = Today.AddYears(13).Year
        ds.KBN.AddKBNRow(r15)

        Dim r16 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r16.TEXT = Today.AddYears(14).Year
        r16.VALUE = Today.AddYears(14).Year
        ds.KBN.AddKBNRow(r16)

        Dim r17 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r17.TEXT = Today.AddYears(15).Year
        r17.VALUE = Today.AddYears(15).Year
        ds.KBN.AddKBNRow(r17)

        Dim r18 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r18.TEXT = Today.AddYears(16).Year
        r18.VALUE = Today.AddYears(16).Year
        ds.KBN.AddKBNRow(r18)

        Dim r19 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r19.TEXT = Today.AddYears(17).Year
        r19.VALUE = Today.AddYears(17).Year
        ds.KBN.AddKBNRow(r19)

        Dim r20 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r20.TEXT = Today.AddYears(18).Year
        r20.VALUE = Today.AddYears(18).Year
        ds.KBN.AddKBNRow(r20)

        Dim r21 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r21.TEXT = Today.AddYears(19).Year
        r21.VALUE = Today.AddYears(19).Year
        ' This is the last year row, at Y+19. To lengthen or shorten the range, add or remove
        ' blocks at this end so the years stay consecutive and ascending.
        ds.KBN.AddKBNRow(r21)

        ' Only the table is returned, but it still belongs to its KbnDataSet. ADO.NET will not add
        ' a table that already has a DataSet to another DataSet, so a caller must copy it first if
        ' it needs to do that.
        Return ds.KBN
    End Function

    ''' <summary>
    ''' Returns exactly twelve rows in month order, "1" through "12", with no leading zeros. TEXT
    ''' and VALUE are the same string in every row. This version has no option for an empty first
    ''' row; set_MM_For_Brank adds one.
    ''' </summary>
    Public Function set_MM() As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet

        ' The months are written out as string literals instead of being converted from numbers,
        ' so each VALUE is the text "1" and never "01".
        Dim r As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r.TEXT = "1"
        r.VALUE = "1"
        ds.KBN.AddKBNRow(r)

        Dim r2 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r2.TEXT = "2"
        r2.VALUE = "2"
        ds.KBN.AddKBNRow(r2)

        Dim r3 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r3.TEXT = "3"
        r3.VALUE = "3"
        ds.KBN.AddKBNRow(r3)

        Dim r4 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r4.TEXT = "4"
        r4.VALUE = "4"
        ds.KBN.AddKBNRow(r4)

        Dim r5 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r5.TEXT = "5"
        r5.VALUE = "5"
        ds.KBN.AddKBNRow(r5)

        Dim r6 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r6.TEXT = "6"
        r6.VALUE = "6"
        ds.KBN.AddKBNRow(r6)

        Dim r7 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r7.TEXT = "7"
        r7.VALUE = "7"
        ds.KBN.AddKBNRow(r7)

        Dim r8 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r8.TEXT = "8"
        r8.VALUE = "8"
        ds.KBN.AddKBNRow(r8)

        Dim r9 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r9.TEXT = "9"
        r9.VALUE = "9"
        ds.KBN.AddKBNRow(r9)

        Dim r10 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r10.TEXT = "10"
        r10.VALUE = "10"
        ds.KBN.AddKBNRow(r10)

        Dim r11 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r11.TEXT = "11"
        r11.VALUE = "11"
        ds.KBN.AddKBNRow(r11)

        Dim r12 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r12.TEXT = "12"
        r12.VALUE = "12"
        ds.KBN.AddKBNRow(r12)

        Return ds.KBN
    End Function

    ''' <summary>
    ''' Returns 31 fixed day rows, "1" through "31", whatever the month, so nothing here limits a
    ''' day choice to the length of a given month. set_DD_ builds a list bounded by a last day the
    ''' caller supplies.
    ''' </summary>
    Public Function set_DD() As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet
        Dim r As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r.TEXT = "1"
        r.VALUE = "1"
        ds.KBN.AddKBNRow(r)

        Dim r2 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r2.TEXT = "2"
        r2.VALUE = "2"
        ds.KBN.AddKBNRow(r2)

        Dim r3 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r3.TEXT = "3"
        r3.VALUE = "3"
        ds.KBN.AddKBNRow(r3)

        Dim r4 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r4.TEXT = "4"
        r4.VALUE = "4"
        ds.KBN.AddKBNRow(r4)

        Dim r5 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r5.TEXT = "5"
        r5.VALUE = "5"
        ds.KBN.AddKBNRow(r5)

        Dim r6 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r6.TEXT = "6"
        r6.VALUE = "6"
        ds.KBN.AddKBNRow(r6)

        Dim r7 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r7.TEXT = "7"
        r7.VALUE = "7"
        ds.KBN.AddKBNRow(r7)

        Dim r8 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r8.TEXT = "8"
        r8.VALUE = "8"
        ds.KBN.AddKBNRow(r8)

        Dim r9 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r9.TEXT = "9"
        r9.VALUE = "9"
        ds.KBN.AddKBNRow(r9)

        Dim r10 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r10.TEXT = "10"
        r10.VALUE = "10"
        ds.KBN.AddKBNRow(r10)

        Dim r11 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r11.TEXT = "11"
        r11.VALUE = "11"
        ds.KBN.AddKBNRow(r11)

        Dim r12 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r12.TEXT = "12"
        r12.VALUE = "12"
        ds.KBN.AddKBNRow(r12)

        Dim r13 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r13.TEXT = "13"
        r13.VALUE = "13"
        ds.KBN.AddKBNRow(r13)

        Dim r14 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r14.TEXT = "14"
        r14.VALUE = "14"
        ds.KBN.AddKBNRow(r14)

        Dim r15 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r15.TEXT = "15"
        r15.VALUE = "15"
        ds.KBN.AddKBNRow(r15)

        Dim r16 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r16.TEXT = "16"
        r16.VALUE = "16"
        ds.KBN.AddKBNRow(r16)

        Dim r17 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r17.TEXT = "17"
        r17.VALUE = "17"
        ds.KBN.AddKBNRow(r17)

        Dim r18 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r18.TEXT = "18"
        r18.VALUE = "18"
        ds.KBN.AddKBNRow(r18)

        Dim r19 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r19.TEXT = "19"
        r19.VALUE = "19"
        ds.KBN.AddKBNRow(r19)

        Dim r20 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r20.TEXT = "20"
        r20.VALUE = "20"
        ds.KBN.AddKBNRow(r20)

        Dim r21 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r21.TEXT = "21"
        r21.VALUE = "21"
        ds.KBN.AddKBNRow(r21)

        Dim r22 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r22.TEXT = "22"
        r22.VALUE = "22"
        ds.KBN.AddKBNRow(r22)

        Dim r23 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r23.TEXT = "23"
        r23.VALUE = "23"
        ds.KBN.AddKBNRow(r23)

        Dim r24 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r24.TEXT = "24"
        r24.VALUE = "24"
        ds.KBN.AddKBNRow(r24)

        Dim r25 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r25.TEXT = "25"
        r25.VALUE = "25"
        ds.KBN.AddKBNRow(r25)

        Dim r26 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r26.TEXT = "26"
        r26.VALUE = "26"
        ds.KBN.AddKBNRow(r26)

        Dim r27 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r27.TEXT = "27"
        r27.VALUE = "27"
        ds.KBN.AddKBNRow(r27)

        Dim r28 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r28.TEXT = "28"
        r28.VALUE = "28"
        ds.KBN.AddKBNRow(r28)

        Dim r29 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r29.TEXT = "29"
        r29.VALUE = "29"
        ds.KBN.AddKBNRow(r29)

        Dim r30 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r30.TEXT = "30"
        r30.VALUE = "30"
        ds.KBN.AddKBNRow(r30)

        Dim r31 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r31.TEXT = "31"
        r31.VALUE = "31"
        ds.KBN.AddKBNRow(r31)

        ' The list is always 31 rows with no empty row, so position n holds day n+1 (for example,
        ' index 0 is "1" and index 30 is "31").
        Return ds.KBN
    End Function

    ''' <summary>
    ''' Builds the day list in a loop, up to the FinalDay the caller passes. For example, FinalDay
    ''' 30 with allflg True gives 31 rows: the empty row, then 1 through 30. FinalDay 0 or a
    ''' negative number gives no day rows, so the result is empty, or holds only the empty row when
    ''' allflg is True.
    ''' </summary>
    Public Function set_DD_(ByVal allflg As Boolean, ByVal FinalDay As Integer) As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet
        ' The empty row is added before the loop so that it always comes first, ahead of day 1.
        If allflg = True Then
            Dim r99 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
            r99.TEXT = ""
            r99.VALUE = ""
            ds.KBN.AddKBNRow(r99)
        End If
        ' Visual Basic evaluates the upper bound once, when the loop starts. The count therefore
        ' depends only on the FinalDay value passed in, and the same table could hold a different
        ' number of days on each call.
        For i As Integer = 1 To FinalDay
            Dim r As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
            ' The loop counter is an Integer, and it is assigned to TEXT and VALUE by implicit
            ' conversion. Each row holds the same number in both columns, as the fixed lists do.
            r.TEXT = i
            r.VALUE = i
            ds.KBN.AddKBNRow(r)
        Next
        Return ds.KBN
    End Function

    ''' <summary>
    ''' Returns a short year list: the current year Y, then Y+1, then Y+2 unless depFlg is True.
    ''' That gives two or three year rows, and one more when brankflg adds a placeholder. For
    ''' example, depFlg True and brankflg True give "----", Y and Y+1.
    ''' </summary>
    Public Function set_YYYY_For_Brank(ByVal depFlg As Boolean, ByVal brankflg As Boolean) As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet
        ' The placeholder shows "----" but its VALUE is empty. A caller that treats VALUE = "" as
        ' "nothing chosen" gets the same result here as with the fully empty row in
        ' set_YYYY_FOR_SETTLE.
        If brankflg = True Then
            Dim r8 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
            r8.TEXT = "----"
            r8.VALUE = ""
            ds.KBN.AddKBNRow(r8)
        End If

        ' The first two years are always added, whatever the flags, so the list is never empty.
        Dim r As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r.TEXT = Today.Year
        r.VALUE = Today.Year
        ds.KBN.AddKBNRow(r)

        Dim r2 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r2.TEXT = Today.AddYears(1).Year
        r2.VALUE = Today.AddYears(1).Year
        ds.KBN.AddKBNRow(r2)

        ' depFlg only decides whether the third year, Y+2, is added. When it is True, the list
        ' stops at Y+1.
        If depFlg = False Then
            Dim r3 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
            r3.TEXT = Today.AddYears(2).Year
            r3.VALUE = Today.AddYears(2).Year
            ds.KBN.AddKBNRow(r3)
        End If

        Return ds.KBN
    End Function

    ''' <summary>
    ''' Returns the twelve months "1" through "12". When brankflg is True, a "--" placeholder with
    ''' an empty VALUE comes first, giving 13 rows. Apart from the placeholder, the rows match
    ''' set_MM.
    ''' </summary>
    Public Function set_MM_For_Brank(ByVal brankflg As Boolean) As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet
        If brankflg = True Then
            ' The placeholder uses the name r13 because r through r12 are used for the month rows
            ' below. The name has no effect on position, because this row is added before any
            ' month.
            Dim r13 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
            r13.TEXT = "--"
            r13.VALUE = ""
            ds.KBN.AddKBNRow(r13)
        End If

        Dim r As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r.TEXT = "1"
        r.VALUE = "1"
        ds.KBN.AddKBNRow(r)

        Dim r2 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r2.TEXT = "2"
        r2.VALUE = "2"
        ds.KBN.AddKBNRow(r2)

        Dim r3 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r3.TEXT = "3"
        r3.VALUE = "3"
        ds.KBN.AddKBNRow(r3)

        Dim r4 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r4.TEXT = "4"
        r4.VALUE = "4"
        ds.KBN.AddKBNRow(r4)

        Dim r5 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r5.TEXT = "5"
        r5.VALUE = "5"
        ds.KBN.AddKBNRow(r5)

        Dim r6 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r6.TEXT = "6"
        r6.VALUE = "6"
        ds.KBN.AddKBNRow(r6)

        Dim r7 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r7.TEXT = "7"
        r7.VALUE = "7"
        ds.KBN.AddKBNRow(r7)

        Dim r8 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r8.TEXT = "8"
        r8.VALUE = "8"
        ds.KBN.AddKBNRow(r8)

        Dim r9 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r9.TEXT = "9"
        r9.VALUE = "9"
        ds.KBN.AddKBNRow(r9)

        Dim r10 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r10.TEXT = "10"
        r10.VALUE = "10"
        ds.KBN.AddKBNRow(r10)

        Dim r11 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r11.TEXT = "11"
        r11.VALUE = "11"
        ds.KBN.AddKBNRow(r11)

        Dim r12 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r12.TEXT = "12"
        r12.VALUE = "12"
        ds.KBN.AddKBNRow(r12)

        ' With the placeholder present, month m sits at index m; without it, month m sits at index
        ' m-1.
        Return ds.KBN
    End Function

    ''' <summary>
    ''' Returns days "1" through "31". When brankflg is True, a "--" placeholder with an empty VALUE
    ''' comes first. The day rows are fixed at 31, as in set_DD, so month length is not taken into
    ''' account.
    ''' </summary>
    Public Function set_DD_For_Brank(ByVal brankflg As Boolean) As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet
        If brankflg = True Then
            ' The placeholder is named r32 because r through r31 hold the 31 days. Like the month
            ' version, its TEXT is "--" and its VALUE is empty.
            Dim r32 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
            r32.TEXT = "--"
            r32.VALUE = ""
            ds.KBN.AddKBNRow(r32)
        End If

        Dim r As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r.TEXT = "1"
        r.VALUE = "1"
        ds.KBN.AddKBNRow(r)

        Dim r2 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r2.TEXT = "2"
        r2.VALUE = "2"
        ds.KBN.AddKBNRow(r2)

        Dim r3 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r3.TEXT = "3"
        r3.VALUE = "3"
        ds.KBN.AddKBNRow(r3)

        Dim r4 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r4.TEXT = "4"
        r4.VALUE = "4"
        ds.KBN.AddKBNRow(r4)

        Dim r5 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r5.TEXT = "5"
        r5.VALUE = "5"
        ds.KBN.AddKBNRow(r5)

        Dim r6 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r6.TEXT = "6"
        r6.VALUE = "6"
        ds.KBN.AddKBNRow(r6)

        Dim r7 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r7.TEXT = "7"
        r7.VALUE = "7"
        ds.KBN.AddKBNRow(r7)

        Dim r8 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r8.TEXT = "8"
        r8.VALUE = "8"
        ds.KBN.AddKBNRow(r8)

        Dim r9 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r9.TEXT = "9"
        r9.VALUE = "9"
        ds.KBN.AddKBNRow(r9)

        Dim r10 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r10.TEXT = "10"
        r10.VALUE = "10"
        ds.KBN.AddKBNRow(r10)

        Dim r11 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r11.TEXT = "11"
        r11.VALUE = "11"
        ds.KBN.AddKBNRow(r11)

        Dim r12 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r12.TEXT = "12"
        r12.VALUE = "12"
        ds.KBN.AddKBNRow(r12)

        Dim r13 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r13.TEXT = "13"
        r13.VALUE = "13"
        ds.KBN.AddKBNRow(r13)

        Dim r14 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r14.TEXT = "14"
        r14.VALUE = "14"
        ds.KBN.AddKBNRow(r14)

        Dim r15 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r15.TEXT = "15"
        r15.VALUE = "15"
        ds.KBN.AddKBNRow(r15)

        Dim r16 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r16.TEXT = "16"
        r16.VALUE = "16"
        ds.KBN.AddKBNRow(r16)

        Dim r17 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r17.TEXT = "17"
        r17.VALUE = "17"
        ds.KBN.AddKBNRow(r17)

        Dim r18 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r18.TEXT = "18"
        r18.VALUE = "18"
        ds.KBN.AddKBNRow(r18)

        Dim r19 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r19.TEXT = "19"
        r19.VALUE = "19"
        ds.KBN.AddKBNRow(r19)

        Dim r20 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r20.TEXT = "20"
        r20.VALUE = "20"
        ds.KBN.AddKBNRow(r20)

        Dim r21 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r21.TEXT = "21"
        r21.VALUE = "21"
        ds.KBN.AddKBNRow(r21)

        Dim r22 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r22.TEXT = "22"
        r22.VALUE = "22"
        ds.KBN.AddKBNRow(r22)

        Dim r23 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r23.TEXT = "23"
        r23.VALUE = "23"
        ds.KBN.AddKBNRow(r23)

        Dim r24 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r24.TEXT = "24"
        r24.VALUE = "24"
        ds.KBN.AddKBNRow(r24)

        Dim r25 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r25.TEXT = "25"
        r25.VALUE = "25"
        ds.KBN.AddKBNRow(r25)

        Dim r26 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r26.TEXT = "26"
        r26.VALUE = "26"
        ds.KBN.AddKBNRow(r26)

        Dim r27 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r27.TEXT = "27"
        r27.VALUE = "27"
        ds.KBN.AddKBNRow(r27)

        Dim r28 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r28.TEXT = "28"
        r28.VALUE = "28"
        ds.KBN.AddKBNRow(r28)

        Dim r29 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r29.TEXT = "29"
        r29.VALUE = "29"
        ds.KBN.AddKBNRow(r29)

        Dim r30 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r30.TEXT = "30"
        r30.VALUE = "30"
        ds.KBN.AddKBNRow(r30)

        Dim r31 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow
        r31.TEXT = "31"
        r31.VALUE = "31"
        ds.KBN.AddKBNRow(r31)

        ' The result has 31 rows, or 32 with the placeholder. Position depends on brankflg, so
        ' selecting by VALUE gives the same result either way.
        Return ds.KBN
    End Function

    ''' <summary>
    ''' Builds the YES/NO list by handing the dataset to _kbn.setKbn once for each pair, instead of
    ''' adding rows directly. The pairs are requested in a fixed order: an optional empty pair, then
    ''' "1" with "YES", then "0" with "NO", so YES always comes before NO.
    ''' </summary>
    Public Function setYES_NO(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        Dim kbn As New KbnDataSet
        ' The result of each setKbn call is assigned back to kbn, and the next call uses that
        ' result. The chain therefore continues with whatever dataset each call returns, and the
        ' order of these three calls sets the order of the list.
        If allflg = True Then kbn = _kbn.setKbn("", "", kbn)
        kbn = _kbn.setKbn("1", "YES", kbn)
        kbn = _kbn.setKbn("0", "NO", kbn)
        ' Returns the KBN table of the dataset returned by the last setKbn call, not necessarily
        ' the one created at the start of this function.
        Return kbn.KBN
    End Function

End Class
End Namespace
