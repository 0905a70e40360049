'#############################################################################
'* @(#) 機能   : テキスト入力時指定された書式に変換します
'* @(#) 機能名 : convertToDateFormat.vb
'*
'* @(#) $Id$
'#############################################################################
Imports Microsoft.VisualBasic
Imports System
Imports System.Text
Imports System.Text.RegularExpressions
Namespace src.common
''' <summary>
''' <classsummary>テキスト入力時指定された書式に変換します</classsummary>
''' </summary>
Public Class ConvertToDateFormat

#Region "定数"
    ''' <summary>
    ''' In a .NET custom format the slash stands for the current culture's date separator, so the
    ''' output shows slashes only where that separator is a slash.
    ''' </summary>
    Private Const DISPLAY_FORMAT As String = "yyyy/MM/dd"
#End Region

#Region "内部変数"
    ''' <summary>
    ''' Convert overwrites these fields on each call before the private methods read them, so those
    ''' methods always work on the latest call's input and options.
    ''' </summary>
    Private _StrInput As String
    Private _ComplementYearValue As String
    Private _ComplementYearUnitValue As String                      '補完年区分
#End Region



#Region "enum"
    ''' <summary>
    ''' Completes a date typed without a year: Backward moves a date later than today into the
    ''' previous year, Foward moves an earlier one into the next year, and Current leaves it in this
    ''' year.
    ''' </summary>
    Public Enum ComplementYear
        Backward = -1
        Current = 0
        Foward = 1
    End Enum
    ''' <summary>
    ''' Month compares only year and month with today, so any day of the current month counts as
    ''' equal and is never shifted; Day compares the full date.
    ''' </summary>
    Public Enum ComplementYearUnit
        Month = 1
        Day = 0
    End Enum
#End Region

#Region "クラス定数"
#End Region

#Region "Publicメソッド"

    ''' <summary>
    ''' テキストを指定された書式に変換します
    ''' </summary>
    Public Function Convert(ByVal strInput As String,
                             ByVal complementYearValue As ComplementYear,
                             ByVal complementYearUnitValue As ComplementYearUnit) As String
        Dim dateString As String = ""

        _StrInput = strInput.Trim
        _ComplementYearValue = CStr(complementYearValue)
        _ComplementYearUnitValue = CStr(complementYearUnitValue)

        ' Length is taken before trimming, so blank input reaches convertStart as an empty string,
        ' which every branch there rejects with an empty result.
        If strInput.Length = 0 Then
            Return dateString
        End If

        Dim result = convertStart()
        dateString = CStr(result)


        Return dateString

    End Function

#End Region

#Region "Privateメソッド"
    ''' <summary>
    ''' 日付へと変換します
    ''' </summary>
    Private Function convertStart()
        Dim retValue As String = ""
        Dim year As String = ""
        Dim month As String = ""
        Dim day As String = ""
        Dim badValue As Boolean = False
        ' Plain digits are split by length: 2 or 3 digits are one month digit plus the day (315
        ' gives month 3, day 15), 4 are MMdd, 6 are yyMMdd, 8 are yyyyMMdd, and any other length
        ' gives an empty result.
        If IsNumeric(_StrInput) Then
            Select Case _StrInput.Length
                Case 2, 3
                    month = _StrInput.Substring(0, 1)
                    day = _StrInput.Substring(1)
                Case 4
                    month = _StrInput.Substring(0, 2)
                    day = _StrInput.Substring(2)
                Case 6
                    year = _StrInput.Substring(0, 2)
                    month = _StrInput.Substring(2, 2)
                    day = _StrInput.Substring(4)
                Case 8
                    year = _StrInput.Substring(0, 4)
                    month = _StrInput.Substring(4, 2)
                    day = _StrInput.Substring(6)
                Case Else
                    badValue = True
            End Select
            If badValue = False Then
                retValue = convertDate(year, month, day)
            End If
        ElseIf IsNumeric(_StrInput.Replace("/", "")) Then
            Dim parts() As String = _StrInput.Split("/"c)
            Select Case parts.Length
                Case 2
                    month = parts(0)
                    day = parts(1)
                Case 3
                    year = parts(0)
                    month = parts(1)
                    day = parts(2)
                Case Else
                    badValue = True
            End Select
            If badValue = False Then
                retValue = convertDate(year, month, day)
            End If
        Else
            ' Other text is tried as a three-letter month form first, then with DateTime.TryParse
            ' under the current culture.
            retValue = month3Letter()
            If retValue.Length = 0 Then
                Dim xDate As New DateTime

                If DateTime.TryParse(_StrInput, xDate) Then
                    retValue = xDate.ToString(DISPLAY_FORMAT)

                End If
            End If
        End If

        Return retValue
    End Function

    ''' <summary>
    ''' テキストが三英字だった場合の数字に変換します
    ''' </summary>
    Private Function month3Letter() As String
        Dim retValue As String = ""
        Dim year As String = ""
        Dim month As String = ""
        Dim day As String = ""
        Dim badValue As Boolean = False
        Dim txt3letter As String = _StrInput.Replace("/", "")
        ' Day, upper-case month name, then a two- to four-digit year; slashes were removed above,
        ' so the day is the text before the name and the year is whatever remains after day and
        ' name.
        If Regex.IsMatch(txt3letter, "^\d{1,2}[A-Z]{3}\d{2,4}$") Then
            month = Regex.Match(txt3letter, "[A-Z]{3}").Value
            day = txt3letter.Substring(0, txt3letter.IndexOf(month))
            year = txt3letter.Replace(day & month, "")
        ElseIf Regex.IsMatch(txt3letter, "^\d{1,2}[A-Z]{3}$") Or Regex.IsMatch(txt3letter, "^[A-Z]{3}\d{1,2}$") Then
            year = ""
            month = Regex.Match(txt3letter, "[A-Z]{3}").Value
            day = txt3letter.Replace(month, "")
        Else
            badValue = True
        End If

        If badValue = False Then
            retValue = convertDate(year, month, day)
        End If
        Return retValue
    End Function

    ''' <summary>
    ''' yyyymmdd形式に変換します
    ''' </summary>
    Private Function convertDate(year As String,
                                 month As String,
                                day As String) As String
        Dim retDate As New StringBuilder
        Dim xDate As New DateTime
        Dim dateString As String = ""

        ' A missing year becomes the current year and a two-digit year gets the prefix 20, so 24
        ' becomes 2024.
        If year.Length = 0 Then
            retDate.Append(DateTime.Today.Year.ToString)
        ElseIf year.Length = 2 Then
            retDate.Append("20" & year.PadLeft(2, "0"c))
        Else
            retDate.Append(year)
        End If
        Dim dtFormat As String
        Dim ProvInfo As System.IFormatProvider
        ' Month names are parsed as MMM under the invariant culture, which supplies English
        ' abbreviations; numeric months are padded to two digits and parsed under the current
        ' culture.
        If IsNumeric(month) Then
            retDate.Append(month.PadLeft(2, "0"c))
            dtFormat = "yyyyMMdd"
            ProvInfo = Nothing
        Else
            retDate.Append(month)
            dtFormat = "yyyyMMMdd"
            ProvInfo = System.Globalization.DateTimeFormatInfo.InvariantInfo
        End If

        retDate.Append(day.PadLeft(2, "0"c))
        ' The date is validated in the completed year first, so month 2 day 29 fails in a non-leap
        ' current year even when completion would move it.
        If DateTime.TryParseExact(retDate.ToString, dtFormat, ProvInfo, Globalization.DateTimeStyles.None, xDate) Then
            If year.Length = 0 Then
                Dim yFormat As String
                If CDbl(_ComplementYearUnitValue) = ComplementYearUnit.Month Then
                    yFormat = "yyyyMM"
                Else
                    yFormat = "yyyyMMdd"
                End If
                ' Both sides are fixed-width digit strings, so text order is date order: under
                ' Month and Backward, month 12 typed during month 6 gives cx > 0 and goes back a
                ' year.
                Dim cx As Integer = String.Compare(xDate.ToString(yFormat), DateTime.Today.ToString(yFormat))
                If cx > 0 Then
                    If CDbl(_ComplementYearValue) = ComplementYear.Backward Then
                        xDate = xDate.AddYears(-1)
                    End If
                ElseIf cx < 0 Then
                    If CDbl(_ComplementYearValue) = ComplementYear.Foward Then
                        xDate = xDate.AddYears(1)
                    End If
                ElseIf cx = 0 Then
                    'なにもしない

                End If

            End If
            dateString = xDate.ToString(DISPLAY_FORMAT)
        End If
        Return dateString
    End Function
#End Region
End Class
End Namespace
