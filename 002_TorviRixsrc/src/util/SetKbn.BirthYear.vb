' Builds the list of Western-calendar birth years that a year combo box binds to, as a fresh KBN
' data table of TEXT/VALUE pairs. The single function creates a new KbnDataSet on each call and
' optionally puts one blank entry first. It then appends one row per year, from the current year
' back to one hundred years earlier, newest first, and hands back the filled table. Nothing is
' shared between calls, so each call reads the clock at the moment it runs. Option Strict Off lets
' the Integer results of DateTime.Year be assigned straight to the TEXT and VALUE columns without
' an explicit conversion.
Option Strict Off
Imports System.Math

Namespace util
Partial Public Class SetKbn

	'****************************************************************************
	'機能：生年（西暦）コンボボックスの生成
	'****************************************************************************
	Public Function set_YYYY_FOR_BIRTH(ByVal depFlg As Boolean, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable

		' A new dataset per call means the returned table is never shared with an earlier caller,
		' so adding to or clearing it after binding affects only this one list.
		Dim ds As KbnDataSet = New KbnDataSet

		' Declared outside the If so the name exists in the method scope, but it is only assigned
		' and used when allflg is True.
		Dim allemp As KbnDataSet.KBNRow
		' When allflg is True the table gets one leading entry before any year. When it is False
		' the first entry is the current year. Either way, the year rows that follow are the same
		' 101 rows.
		If allflg = True Then
			' NewKBNRow only creates a detached row with the table's schema. It does not appear in
			' the table until AddKBNRow is called below.
			allemp = ds.KBN.NewKBNRow()
			' Both TEXT and VALUE are the empty string, so this choice is shown blank and yields
			' an empty value. No year row can produce that value, because every year row carries a
			' number.
			allemp.TEXT = ""
			allemp.VALUE = ""
			' Adding this row before the year rows is what puts it at the top. The table keeps
			' rows in the order they are added, and a bound combo box lists them in that order.
			ds.KBN.AddKBNRow(allemp)
		End If

		' Year rows start here and run in descending order. Each rowN holds the year N years
		' before today, for N from 0 to 100, so the list has 101 years. With allflg True the table
		' holds 102 rows in all.
		Dim row0 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		' Today comes from the VB runtime and gives the local date with no time part. TEXT and
		' VALUE are set to the same year, so the text shown and the value read back always match.
		row0.TEXT = Today.Year
		row0.VALUE = Today.Year
		ds.KBN.AddKBNRow(row0)

		Dim row1 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		' AddYears(-N).Year always equals Today.Year minus N: with a current year Y, row1 holds
		' Y−1 and row2 holds Y−2. Subtracting whole years keeps the month and day. On a leap day,
		' AddYears falls back to the 28th of February rather than moving into March, so the year
		' is never off by one.
		row1.TEXT = Today.AddYears(-1).Year
		row1.VALUE = Today.AddYears(-1).Year
		ds.KBN.AddKBNRow(row1)
		Dim row2 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row2.TEXT = Today.AddYears(-2).Year
		row2.VALUE = Today.AddYears(-2).Year
		ds.KBN.AddKBNRow(row2)
		Dim row3 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row3.TEXT = Today.AddYears(-3).Year
		row3.VALUE = Today.AddYears(-3).Year
		ds.KBN.AddKBNRow(row3)
		Dim row4 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row4.TEXT = Today.AddYears(-4).Year
		row4.VALUE = Today.AddYears(-4).Year
		ds.KBN.AddKBNRow(row4)
		Dim row5 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row5.TEXT = Today.AddYears(-5).Year
		row5.VALUE = Today.AddYears(-5).Year
		ds.KBN.AddKBNRow(row5)
		Dim row6 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row6.TEXT = Today.AddYears(-6).Year
		row6.VALUE = Today.AddYears(-6).Year
		ds.KBN.AddKBNRow(row6)
		Dim row7 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row7.TEXT = Today.AddYears(-7).Year
		row7.VALUE = Today.AddYears(-7).Year
		ds.KBN.AddKBNRow(row7)
		Dim row8 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row8.TEXT = Today.AddYears(-8).Year
		row8.VALUE = Today.AddYears(-8).Year
		ds.KBN.AddKBNRow(row8)
		' Each block repeats the same three steps with an offset one larger than the last. The
		' range is set only by how many blocks there are, since no loop bound controls the count,
		' so changing it means adding or removing blocks at the end.
		Dim row9 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row9.TEXT = Today.AddYears(-9).Year
		row9.VALUE = Today.AddYears(-9).Year
		ds.KBN.AddKBNRow(row9)
		Dim row10 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row10.TEXT = Today.AddYears(-10).Year
		row10.VALUE = Today.AddYears(-10).Year
		ds.KBN.AddKBNRow(row10)
		Dim row11 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row11.TEXT = Today.AddYears(-11).Year
		row11.VALUE = Today.AddYears(-11).Year
		ds.KBN.AddKBNRow(row11)
		Dim row12 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row12.TEXT = Today.AddYears(-12).Year
		row12.VALUE = Today.AddYears(-12).Year
		ds.KBN.AddKBNRow(row12)
		Dim row13 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row13.TEXT = Today.AddYears(-13).Year
		row13.VALUE = Today.AddYears(-13).Year
		ds.KBN.AddKBNRow(row13)
		Dim row14 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row14.TEXT = Today.AddYears(-14).Year
		row14.VALUE = Today.AddYears(-14).Year
		ds.KBN.AddKBNRow(row14)
		Dim row15 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row15.TEXT = Today.AddYears(-15).Year
		row15.VALUE = Today.AddYears(-15).Year
		ds.KBN.AddKBNRow(row15)
		Dim row16 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row16.TEXT = Today.AddYears(-16).Year
		row16.VALUE = Today.AddYears(-16).Year
		ds.KBN.AddKBNRow(row16)
		Dim row17 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row17.TEXT = Today.AddYears(-17).Year
		row17.VALUE = Today.AddYears(-17).Year
		ds.KBN.AddKBNRow(row17)
		Dim row18 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row18.TEXT = Today.AddYears(-18).Year
		row18.VALUE = Today.AddYears(-18).Year
		ds.KBN.AddKBNRow(row18)
		Dim row19 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row19.TEXT = Today.AddYears(-19).Year
		row19.VALUE = Today.AddYears(-19).Year
		ds.KBN.AddKBNRow(row19)
		' Index arithmetic for callers: rowN sits at table index N when allflg is False and at N+1
		' when it is True, because the blank row takes index 0. For example, row20 is at index 20
		' or 21.
		Dim row20 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row20.TEXT = Today.AddYears(-20).Year
		row20.VALUE = Today.AddYears(-20).Year
		ds.KBN.AddKBNRow(row20)
		Dim row21 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row21.TEXT = Today.AddYears(-21).Year
		row21.VALUE = Today.AddYears(-21).Year
		ds.KBN.AddKBNRow(row21)
		Dim row22 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row22.TEXT = Today.AddYears(-22).Year
		row22.VALUE = Today.AddYears(-22).Year
		ds.KBN.AddKBNRow(row22)
		Dim row23 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row23.TEXT = Today.AddYears(-23).Year
		row23.VALUE = Today.AddYears(-23).Year
		ds.KBN.AddKBNRow(row23)
		Dim row24 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row24.TEXT = Today.AddYears(-24).Year
		row24.VALUE = Today.AddYears(-24).Year
		ds.KBN.AddKBNRow(row24)
		Dim row25 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row25.TEXT = Today.AddYears(-25).Year
		row25.VALUE = Today.AddYears(-25).Year
		ds.KBN.AddKBNRow(row25)
		Dim row26 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row26.TEXT = Today.AddYears(-26).Year
		row26.VALUE = Today.AddYears(-26).Year
		ds.KBN.AddKBNRow(row26)
		Dim row27 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row27.TEXT = Today.AddYears(-27).Year
		row27.VALUE = Today.AddYears(-27).Year
		ds.KBN.AddKBNRow(row27)
		Dim row28 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row28.TEXT = Today.AddYears(-28).Year
		row28.VALUE = Today.AddYears(-28).Year
		ds.KBN.AddKBNRow(row28)
		Dim row29 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row29.TEXT = Today.AddYears(-29).Year
		row29.VALUE = Today.AddYears(-29).Year
		ds.KBN.AddKBNRow(row29)
		Dim row30 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row30.TEXT = Today.AddYears(-30).Year
		row30.VALUE = Today.AddYears(-30).Year
		ds.KBN.AddKBNRow(row30)
		Dim row31 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row31.TEXT = Today.AddYears(-31).Year
		row31.VALUE = Today.AddYears(-31).Year
		ds.KBN.AddKBNRow(row31)
		Dim row32 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row32.TEXT = Today.AddYears(-32).Year
		row32.VALUE = Today.AddYears(-32).Year
		ds.KBN.AddKBNRow(row32)
		Dim row33 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row33.TEXT = Today.AddYears(-33).Year
		row33.VALUE = Today.AddYears(-33).Year
		ds.KBN.AddKBNRow(row33)
		Dim row34 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row34.TEXT = Today.AddYears(-34).Year
		row34.VALUE = Today.AddYears(-34).Year
		ds.KBN.AddKBNRow(row34)
		Dim row35 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row35.TEXT = Today.AddYears(-35).Year
		row35.VALUE = Today.AddYears(-35).Year
		ds.KBN.AddKBNRow(row35)
		Dim row36 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row36.TEXT = Today.AddYears(-36).Year
		row36.VALUE = Today.AddYears(-36).Year
		ds.KBN.AddKBNRow(row36)
		Dim row37 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row37.TEXT = Today.AddYears(-37).Year
		row37.VALUE = Today.AddYears(-37).Year
		ds.KBN.AddKBNRow(row37)
		Dim row38 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row38.TEXT = Today.AddYears(-38).Year
		row38.VALUE = Today.AddYears(-38).Year
		ds.KBN.AddKBNRow(row38)
		Dim row39 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row39.TEXT = Today.AddYears(-39).Year
		row39.VALUE = Today.AddYears(-39).Year
		ds.KBN.AddKBNRow(row39)
		Dim row40 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row40.TEXT = Today.AddYears(-40).Year
		row40.VALUE = Today.AddYears(-40).Year
		ds.KBN.AddKBNRow(row40)
		Dim row41 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row41.TEXT = Today.AddYears(-41).Year
		row41.VALUE = Today.AddYears(-41).Year
		ds.KBN.AddKBNRow(row41)
		Dim row42 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row42.TEXT = Today.AddYears(-42).Year
		row42.VALUE = Today.AddYears(-42).Year
		ds.KBN.AddKBNRow(row42)
		Dim row43 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row43.TEXT = Today.AddYears(-43).Year
		row43.VALUE = Today.AddYears(-43).Year
		ds.KBN.AddKBNRow(row43)
		Dim row44 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row44.TEXT = Today.AddYears(-44).Year
		row44.VALUE = Today.AddYears(-44).Year
		ds.KBN.AddKBNRow(row44)
		Dim row45 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row45.TEXT = Today.AddYears(-45).Year
		row45.VALUE = Today.AddYears(-45).Year
		ds.KBN.AddKBNRow(row45)
		Dim row46 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row46.TEXT = Today.AddYears(-46).Year
		row46.VALUE = Today.AddYears(-46).Year
		ds.KBN.AddKBNRow(row46)
		Dim row47 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row47.TEXT = Today.AddYears(-47).Year
		row47.VALUE = Today.AddYears(-47).Year
		ds.KBN.AddKBNRow(row47)
		Dim row48 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row48.TEXT = Today.AddYears(-48).Year
		row48.VALUE = Today.AddYears(-48).Year
		ds.KBN.AddKBNRow(row48)
		Dim row49 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row49.TEXT = Today.AddYears(-49).Year
		row49.VALUE = Today.AddYears(-49).Year
		ds.KBN.AddKBNRow(row49)
		' Halfway through the list, row50 holds Y−50, which is the 51st year entry when the
		' current year counts as the first.
		Dim row50 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row50.TEXT = Today.AddYears(-50).Year
		row50.VALUE = Today.AddYears(-50).Year
		ds.KBN.AddKBNRow(row50)
		Dim row51 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row51.TEXT = Today.AddYears(-51).Year
		row51.VALUE = Today.AddYears(-51).Year
		ds.KBN.AddKBNRow(row51)
		Dim row52 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row52.TEXT = Today.AddYears(-52).Year
		row52.VALUE = Today.AddYears(-52).Year
		ds.KBN.AddKBNRow(row52)
		Dim row53 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row53.TEXT = Today.AddYears(-53).Year
		row53.VALUE = Today.AddYears(-53).Year
		ds.KBN.AddKBNRow(row53)
		Dim row54 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row54.TEXT = Today.AddYears(-54).Year
		row54.VALUE = Today.AddYears(-54).Year
		ds.KBN.AddKBNRow(row54)
		Dim row55 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row55.TEXT = Today.AddYears(-55).Year
		row55.VALUE = Today.AddYears(-55).Year
		ds.KBN.AddKBNRow(row55)
		Dim row56 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row56.TEXT = Today.AddYears(-56).Year
		row56.VALUE = Today.AddYears(-56).Year
		ds.KBN.AddKBNRow(row56)
		Dim row57 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row57.TEXT = Today.AddYears(-57).Year
		row57.VALUE = Today.AddYears(-57).Year
		ds.KBN.AddKBNRow(row57)
		Dim row58 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row58.TEXT = Today.AddYears(-58).Year
		row58.VALUE = Today.AddYears(-58).Year
		ds.KBN.AddKBNRow(row58)
		Dim row59 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row59.TEXT = Today.AddYears(-59).Year
		row59.VALUE = Today.AddYears(-59).Year
		ds.KBN.AddKBNRow(row59)
		Dim row60 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row60.TEXT = Today.AddYears(-60).Year
		row60.VALUE = Today.AddYears(-60).Year
		ds.KBN.AddKBNRow(row60)
		Dim row61 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row61.TEXT = Today.AddYears(-61).Year
		row61.VALUE = Today.AddYears(-61).Year
		ds.KBN.AddKBNRow(row61)
		Dim row62 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row62.TEXT = Today.AddYears(-62).Year
		row62.VALUE = Today.AddYears(-62).Year
		ds.KBN.AddKBNRow(row62)
		Dim row63 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row63.TEXT = Today.AddYears(-63).Year
		row63.VALUE = Today.AddYears(-63).Year
		ds.KBN.AddKBNRow(row63)
		Dim row64 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row64.TEXT = Today.AddYears(-64).Year
		row64.VALUE = Today.AddYears(-64).Year
		ds.KBN.AddKBNRow(row64)
		Dim row65 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row65.TEXT = Today.AddYears(-65).Year
		row65.VALUE = Today.AddYears(-65).Year
		ds.KBN.AddKBNRow(row65)
		Dim row66 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row66.TEXT = Today.AddYears(-66).Year
		row66.VALUE = Today.AddYears(-66).Year
		ds.KBN.AddKBNRow(row66)
		Dim row67 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row67.TEXT = Today.AddYears(-67).Year
		row67.VALUE = Today.AddYears(-67).Year
		ds.KBN.AddKBNRow(row67)
		Dim row68 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row68.TEXT = Today.AddYears(-68).Year
		row68.VALUE = Today.AddYears(-68).Year
		ds.KBN.AddKBNRow(row68)
		Dim row69 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row69.TEXT = Today.AddYears(-69).Year
		row69.VALUE = Today.AddYears(-69).Year
		ds.KBN.AddKBNRow(row69)
		Dim row70 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row70.TEXT = Today.AddYears(-70).Year
		row70.VALUE = Today.AddYears(-70).Year
		ds.KBN.AddKBNRow(row70)
		Dim row71 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row71.TEXT = Today.AddYears(-71).Year
		row71.VALUE = Today.AddYears(-71).Year
		ds.KBN.AddKBNRow(row71)
		Dim row72 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row72.TEXT = Today.AddYears(-72).Year
		row72.VALUE = Today.AddYears(-72).Year
		ds.KBN.AddKBNRow(row72)
		Dim row73 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row73.TEXT = Today.AddYears(-73).Year
		row73.VALUE = Today.AddYears(-73).Year
		ds.KBN.AddKBNRow(row73)
		Dim row74 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row74.TEXT = Today.AddYears(-74).Year
		row74.VALUE = Today.AddYears(-74).Year
		ds.KBN.AddKBNRow(row74)
		Dim row75 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row75.TEXT = Today.AddYears(-75).Year
		row75.VALUE = Today.AddYears(-75).Year
		ds.KBN.AddKBNRow(row75)
		Dim row76 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row76.TEXT = Today.AddYears(-76).Year
		row76.VALUE = Today.AddYears(-76).Year
		ds.KBN.AddKBNRow(row76)
		Dim row77 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row77.TEXT = Today.AddYears(-77).Year
		row77.VALUE = Today.AddYears(-77).Year
		ds.KBN.AddKBNRow(row77)
		Dim row78 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row78.TEXT = Today.AddYears(-78).Year
		row78.VALUE = Today.AddYears(-78).Year
		ds.KBN.AddKBNRow(row78)
		Dim row79 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row79.TEXT = Today.AddYears(-79).Year
		row79.VALUE = Today.AddYears(-79).Year
		ds.KBN.AddKBNRow(row79)
		' The offsets grow by exactly one per block with no gaps or repeats. So every year value
		' in the table is distinct, and neighbouring year entries differ by exactly one.
		Dim row80 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row80.TEXT = Today.AddYears(-80).Year
		row80.VALUE = Today.AddYears(-80).Year
		ds.KBN.AddKBNRow(row80)
		Dim row81 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row81.TEXT = Today.AddYears(-81).Year
		row81.VALUE = Today.AddYears(-81).Year
		ds.KBN.AddKBNRow(row81)
		Dim row82 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row82.TEXT = Today.AddYears(-82).Year
		row82.VALUE = Today.AddYears(-82).Year
		ds.KBN.AddKBNRow(row82)
		Dim row83 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row83.TEXT = Today.AddYears(-83).Year
		row83.VALUE = Today.AddYears(-83).Year
		ds.KBN.AddKBNRow(row83)
		Dim row84 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row84.TEXT = Today.AddYears(-84).Year
		row84.VALUE = Today.AddYears(-84).Year
		ds.KBN.AddKBNRow(row84)
		Dim row85 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row85.TEXT = Today.AddYears(-85).Year
		row85.VALUE = Today.AddYears(-85).Year
		ds.KBN.AddKBNRow(row85)
		Dim row86 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row86.TEXT = Today.AddYears(-86).Year
		row86.VALUE = Today.AddYears(-86).Year
		ds.KBN.AddKBNRow(row86)
		Dim row87 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row87.TEXT = Today.AddYears(-87).Year
		row87.VALUE = Today.AddYears(-87).Year
		ds.KBN.AddKBNRow(row87)
		Dim row88 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row88.TEXT = Today.AddYears(-88).Year
		row88.VALUE = Today.AddYears(-88).Year
		ds.KBN.AddKBNRow(row88)
		Dim row89 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row89.TEXT = Today.AddYears(-89).Year
		row89.VALUE = Today.AddYears(-89).Year
		ds.KBN.AddKBNRow(row89)
		Dim row90 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row90.TEXT = Today.AddYears(-90).Year
		row90.VALUE = Today.AddYears(-90).Year
		ds.KBN.AddKBNRow(row90)
		Dim row91 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row91.TEXT = Today.AddYears(-91).Year
		row91.VALUE = Today.AddYears(-91).Year
		ds.KBN.AddKBNRow(row91)
		Dim row92 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row92.TEXT = Today.AddYears(-92).Year
		row92.VALUE = Today.AddYears(-92).Year
		ds.KBN.AddKBNRow(row92)
		Dim row93 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row93.TEXT = Today.AddYears(-93).Year
		row93.VALUE = Today.AddYears(-93).Year
		ds.KBN.AddKBNRow(row93)
		Dim row94 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row94.TEXT = Today.AddYears(-94).Year
		row94.VALUE = Today.AddYears(-94).Year
		ds.KBN.AddKBNRow(row94)
		Dim row95 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row95.TEXT = Today.AddYears(-95).Year
		row95.VALUE = Today.AddYears(-95).Year
		ds.KBN.AddKBNRow(row95)
		Dim row96 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row96.TEXT = Today.AddYears(-96).Year
		row96.VALUE = Today.AddYears(-96).Year
		ds.KBN.AddKBNRow(row96)
		Dim row97 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row97.TEXT = Today.AddYears(-97).Year
		row97.VALUE = Today.AddYears(-97).Year
		ds.KBN.AddKBNRow(row97)
		Dim row98 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row98.TEXT = Today.AddYears(-98).Year
		row98.VALUE = Today.AddYears(-98).Year
		ds.KBN.AddKBNRow(row98)
		Dim row99 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row99.TEXT = Today.AddYears(-99).Year
		row99.VALUE = Today.AddYears(-99).Year
		ds.KBN.AddKBNRow(row99)
		' This last and oldest entry, Y−100, bounds the range, so with a current year Y the list
		' covers Y down to Y−100 inclusive. AddYears would throw only if the result fell before
		' year 1, which cannot happen for any current year above 100.
		Dim row100 As KbnDataSet.KBNRow = ds.KBN.NewKBNRow()
		row100.TEXT = Today.AddYears(-100).Year
		row100.VALUE = Today.AddYears(-100).Year
		ds.KBN.AddKBNRow(row100)

		' Only the KBN table is returned. It still belongs to the dataset created above, and every
		' row in it is in the Added state because AcceptChanges is never called.
		Return ds.KBN
	End Function
End Class
End Namespace
