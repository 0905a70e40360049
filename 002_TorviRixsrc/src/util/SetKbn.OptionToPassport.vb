' Builds the code lists, each a code paired with a display label, that screens offer for options,
' hotel settings, airport tax, overseas or domestic, fare types, package images, passenger status,
' titles and passport need, plus one lookup that turns an option code into a label. Most builders
' take an RT_CD, an allflg and a lang; "1" gives Japanese labels and "2" gives English ones. Each
' builder starts from a new KbnDataSet, optionally adds a blank row first, appends rows through
' _kbn.setKbn in a fixed order, and returns the dataset's KBN table. No state is kept between
' calls, so each call yields a fresh table.
Option Explicit On
Option Strict On
Imports System.Web.HttpUtility
Imports Newtonsoft.Json

Namespace util
Partial Public Class SetKbn

    ''' <summary>
    ''' Maps one option code to its label in the language chosen by lang, using the same codes for
    ''' both languages; for example getOPTION_KBN("C3", "2") returns "Private Car（CHARTER）" and
    ''' getOPTION_KBN("C3", "1") returns the Japanese charter label. The result is typed Object, but
    ''' every path returns a String.
    ''' </summary>
    Public Function getOPTION_KBN(ByVal OPT_KBN As String, ByVal lang As String) As Object
        ' Only "1" and "2" pick a label table; any other lang value, "3" included, skips both and
        ' reaches the final empty-string return.
        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                Select Case OPT_KBN
                    ' A code not listed here, such as "ZZ", matches no Case, leaves both Select
                    ' blocks and ends at the empty-string return rather than raising an error.
                    Case "S1"
                        Return "観光"
                    Case "CS"
                        Return "専用車（送迎）"
                    Case "C1"
                        Return "専用車（お出迎え）"
                    Case "C2"
                        Return "専用車（お見送り）"
                    Case "C3"
                        Return "専用車（チャーター）"
                    Case "C4"
                        Return "専用車（都市間輸送）"
                    Case "CK"
                        Return "混乗車（送迎）"
                    Case "C5"
                        Return "混乗車（お出迎え）"
                    Case "C6"
                        Return "混乗車（お見送り）"
                    Case "C7"
                        Return "混乗車（都市間輸送）"
                    Case "BO"
                        Return "空港シャトルバス (片道)"
                    Case "BR"
                        Return "空港シャトルバス (往復)"
                    Case "RC"
                        Return "レンタカー"
                    Case "G1"
                        Return "ゴルフ"
                    Case "T1"
                        Return "鉄道"
                    Case "T2"
                        Return "鉄道パス"
                    Case "R1"
                        Return "レストラン"
                    Case "P1"
                        Return "エステ・スパ"
                    Case "TK"
                        Return "チケット"
                    Case "X1"
                        Return "その他"
                End Select

            ' The English branch lists the same codes as the Japanese branch, so a code added to
            ' one branch needs a matching entry here or it will map to an empty string in this
            ' language.
            Case "2"
                Select Case OPT_KBN
                    Case "S1"
                        Return "Sightseeing"
                    Case "CS"
                        Return "Private Car（P&S）"
                    Case "C1"
                        Return "Private Car（PICK UP）"
                    Case "C2"
                        Return "Private Car（SEND OFF）"
                    Case "C3"
                        Return "Private Car（CHARTER）"
                    Case "C4"
                        Return "Private Car（INTERCITY TRNSFR）"
                    Case "CK"
                        Return "Combine Car（P&S）"
                    Case "C5"
                        Return "Combine Car（PICK UP）"
                    Case "C6"
                        Return "Combine Car（SEND OFF）"
                    Case "C7"
                        Return "Combine Car（INTERCITY TRNSFR）"
                    Case "BO"
                        Return "AirportShuttleBus (Oneway)"
                    Case "BR"
                        Return "AirportShuttleBus (RoundTrip)"
                    Case "RC"
                        Return "CarRental"
                    Case "G1"
                        Return "Golf"
                    Case "T1"
                        Return "Train"
                    Case "T2"
                        Return "Train Pass"
                    Case "R1"
                        Return "Restaurant"
                    Case "P1"
                        Return "Spa"
                    Case "TK"
                        Return "Ticket"
                    Case "X1"
                        Return "Other"
                End Select

            ' Case "3" holds no statements, so a lang of "3" gets the same empty-string result as
            ' an unknown code.
            Case "3"

        End Select

        ' Reached for an unknown lang or an unknown OPT_KBN, so callers get an empty string
        ' instead of Nothing.
        Return ""

    End Function

    ''' <summary>
    ''' Builds the list of hotel setting codes with their labels. The codes are identical in both
    ''' languages and only the labels change, so a stored code keeps its meaning when the user
    ''' switches language.
    ''' </summary>
    Public Function setOPTION_KBN_HTL(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        ' With allflg True a row with an empty code and empty label goes in before the real
        ' entries, so it is the first row of the returned table.
        If allflg = True Then '空白のセット
            kbnDataTable = _kbn.setKbn("", "", kbnDataTable)
        End If

        ' Each setKbn call receives the dataset and its return value is assigned back, so the rows
        ' build up in call order.
        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                '10	VIDEO OR EXPRESS CHECKOUT
                kbnDataTable = _kbn.setKbn("10", "VIDEO OR EXPRESS CHECKOUT", kbnDataTable)
                '22	ポーター区分
                kbnDataTable = _kbn.setKbn("22", "ポーター区分", kbnDataTable)
                '23	バトラー区分
                kbnDataTable = _kbn.setKbn("23", "バトラー区分", kbnDataTable)
                '24	ランドリィ区分
                kbnDataTable = _kbn.setKbn("24", "ランドリィ区分", kbnDataTable)
                '30	ジョイナー禁止フラグ
                kbnDataTable = _kbn.setKbn("30", "ジョイナー禁止フラグ", kbnDataTable)
                '31	ホテル販売可否区分
                kbnDataTable = _kbn.setKbn("31", "ホテル販売可否区分", kbnDataTable)
                '32	VOUCHER区分
                kbnDataTable = _kbn.setKbn("32", "VOUCHER区分", kbnDataTable)
                '33	NON VOUCHER区分
                kbnDataTable = _kbn.setKbn("33", "NON VOUCHER区分", kbnDataTable)
                '34	WEB販売フラグ
                kbnDataTable = _kbn.setKbn("34", "WEB販売フラグ", kbnDataTable)
                '35	ノルテ用ファミリープラン
                kbnDataTable = _kbn.setKbn("35", "ノルテ用ファミリープラン", kbnDataTable)
                '36	DEPOSIT区分
                kbnDataTable = _kbn.setKbn("36", "DEPOSIT区分", kbnDataTable)
                '37	ランドマーク区分
                kbnDataTable = _kbn.setKbn("37", "ランドマーク区分", kbnDataTable)
                '38	キャンペーン区分
                kbnDataTable = _kbn.setKbn("38", "キャンペーン区分", kbnDataTable)
                '39	DYNAMIC PKG区分
                kbnDataTable = _kbn.setKbn("39", "DYNAMIC PKG区分", kbnDataTable)
                '67	ツアーデスク
                kbnDataTable = _kbn.setKbn("67", "ツアーデスク", kbnDataTable)
            ' Same fifteen codes in the same order as the Japanese branch, from "10" through "67".
            Case "2"
                '10	VIDEO OR EXPRESS CHECKOUT
                kbnDataTable = _kbn.setKbn("10", "VIDEO OR EXPRESS CHECKOUT", kbnDataTable)
                '22	PORTAR TYPE
                kbnDataTable = _kbn.setKbn("22", "PORTAR TYPE", kbnDataTable)
                '23	BUTLER TYPE
                kbnDataTable = _kbn.setKbn("23", "BUTLER TYPE", kbnDataTable)
                '24	LAUNDRY TYPE
                kbnDataTable = _kbn.setKbn("24", "LAUNDRY TYPE", kbnDataTable)
                '30	PROHIBIT JOINER FLAG
                kbnDataTable = _kbn.setKbn("30", "PROHIBIT JOINER FLAG", kbnDataTable)
                '31	HOTEL SALES TYPE
                kbnDataTable = _kbn.setKbn("31", "HOTEL SALES TYPE", kbnDataTable)
                '32	VOUCHER TYPE
                kbnDataTable = _kbn.setKbn("32", "VOUCHER TYPE", kbnDataTable)
                '33	NON VOUCHER TYPE
                kbnDataTable = _kbn.setKbn("33", "NON VOUCHER TYPE", kbnDataTable)
                '34	WEB SALES FLAS
                kbnDataTable = _kbn.setKbn("34", "WEB SALES FLAS", kbnDataTable)
                '35	FAMILY PLAN FOR LANVANO
                kbnDataTable = _kbn.setKbn("35", "FAMILY PLAN FOR LANVANO", kbnDataTable)
                '36	DEPOSIT TYPE
                kbnDataTable = _kbn.setKbn("36", "DEPOSIT TYPE", kbnDataTable)
                '37	LANDMARK TYPE
                kbnDataTable = _kbn.setKbn("37", "LANDMARK TYPE", kbnDataTable)
                '38	CAMPAIGN TYPE
                kbnDataTable = _kbn.setKbn("38", "CAMPAIGN TYPE", kbnDataTable)
                '39	DYNAMIC PKG TYPE
                kbnDataTable = _kbn.setKbn("39", "DYNAMIC PKG TYPE", kbnDataTable)
                '67	TOURDESK
                kbnDataTable = _kbn.setKbn("67", "TOURDESK", kbnDataTable)
            ' With lang "3" or any other value nothing is added here, so the table holds only the
            ' blank row when allflg is True and no rows otherwise.
            Case "3"

        End Select

        ' Only the KBN table of the dataset is handed back, not the dataset itself.
        Return kbnDataTable.KBN

    End Function

    ''' <summary>
    ''' Two-entry list for whether overseas airport tax is included. Code "0" means excluded and "1"
    ''' means included in both languages, and the blank row comes first when allflg is True.
    ''' </summary>
    Public Function setOVERSEAS_AIRPORT_TAX(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        If allflg = True Then '空白のセット
            kbnDataTable = _kbn.setKbn("", "", kbnDataTable)
        End If

        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                '0 含まない
                kbnDataTable = _kbn.setKbn("0", "含まない", kbnDataTable)
                '1 含む
                kbnDataTable = _kbn.setKbn("1", "含む", kbnDataTable)
            Case "2"
                '0	EXCLUDE
                kbnDataTable = _kbn.setKbn("0", "EXCLUDE", kbnDataTable)
                '1	INCLUDE
                kbnDataTable = _kbn.setKbn("1", "INCLUDE", kbnDataTable)
            Case "3"

        End Select

        Return kbnDataTable.KBN

    End Function

    ''' <summary>
    ''' Two-entry list that separates overseas, code "01", from domestic, code "02". These codes are
    ''' two-digit strings, unlike the single-digit codes in the airport tax list, so callers that
    ''' compare them must use the same form.
    ''' </summary>
    Public Function setOVERSEAS_DOMESTIC_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        If allflg = True Then '空白のセット
            kbnDataTable = _kbn.setKbn("", "", kbnDataTable)
        End If

        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                '01	海外
                kbnDataTable = _kbn.setKbn("01", "海外", kbnDataTable)
                '02	国内
                kbnDataTable = _kbn.setKbn("02", "国内", kbnDataTable)

            Case "2"
                '01	OVERSEAS
                kbnDataTable = _kbn.setKbn("01", "OVERSEAS", kbnDataTable)
                '02	DOMESTIC
                kbnDataTable = _kbn.setKbn("02", "DOMESTIC", kbnDataTable)

            Case "3"

        End Select

        Return kbnDataTable.KBN

    End Function

    ''' <summary>
    ''' Builds the fare type list: adult, child and infant, goods, then youth and senior, then
    ''' observer rows for adult, child and infant. RT_CD decides whether youth and senior appear.
    ''' For example RT_CD "RT10" with lang "2" and allflg True yields the codes blank, 1, 2, 3, 4,
    ''' 7, 8 and 9 in that order, while "RT01" also yields 5 and 6 between 4 and 7.
    ''' </summary>
    Public Function setOF_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        If allflg = True Then '空白のセット
            ' Unlike the other builders, this method ignores what setKbn returns, so its rows
            ' reach the result only through setKbn changing the dataset passed to it.
            _kbn.setKbn("", "", kbnDataTable)
        End If

        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                _kbn.setKbn("1", "大人", kbnDataTable)
                _kbn.setKbn("2", "子供", kbnDataTable)
                _kbn.setKbn("3", "幼児", kbnDataTable)
                _kbn.setKbn("4", "商品", kbnDataTable)
                ' RT_CD.Equals is called on the argument itself, so RT_CD must not be Nothing when
                ' lang is "1" or "2" or the call throws. Both comparisons are case-sensitive, so
                ' "rt10" still gets the youth and senior rows.
                If RT_CD.Equals("RT10") Or RT_CD.Equals("RT13") Then
                    ' RT10、RT13ではユース・シニアを表記しない
                Else
                    _kbn.setKbn("5", "ユース", kbnDataTable)
                    _kbn.setKbn("6", "シニア", kbnDataTable)
                End If
                ' The observer rows are added after the optional youth and senior rows, so codes 7
                ' to 9 always end the list and codes 5 and 6 never appear after them.
                _kbn.setKbn("7", "大人 (見学)", kbnDataTable)
                _kbn.setKbn("8", "子供 (見学)", kbnDataTable)
                _kbn.setKbn("9", "幼児 (見学)", kbnDataTable)
            Case "2"
                _kbn.setKbn("1", "ADULT", kbnDataTable)
                _kbn.setKbn("2", "CHILD", kbnDataTable)
                _kbn.setKbn("3", "INF", kbnDataTable)
                _kbn.setKbn("4", "GOODS", kbnDataTable)
                ' Same RT_CD rule as the Japanese branch, so both languages return the same set of
                ' codes for a given route code.
                If RT_CD.Equals("RT10") Or RT_CD.Equals("RT13") Then
                    ' RT10、RT13ではユース・シニアを表記しない
                Else
                    _kbn.setKbn("5", "YOUTH", kbnDataTable)
                    _kbn.setKbn("6", "SENIOR", kbnDataTable)
                End If
                _kbn.setKbn("7", "ADULT (OBSV)", kbnDataTable)
                _kbn.setKbn("8", "CHILD (OBSV)", kbnDataTable)
                _kbn.setKbn("9", "INF (OBSV)", kbnDataTable)
            Case "3"

        End Select

        Return kbnDataTable.KBN

    End Function

    ''' <summary>
    ''' Builds the list of package image slots. The codes run 01 to 09, then 10 to 12, then 20 to
    ''' 22, with no entries for 13 to 19, so code order and row order agree but the codes are not
    ''' continuous.
    ''' </summary>
    Public Function setPACKAGE_IMAGE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        If allflg = True Then '空白のセット
            kbnDataTable = _kbn.setKbn("", "", kbnDataTable)
        End If

        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                kbnDataTable = _kbn.setKbn("01", "サムネイル1", kbnDataTable)
                kbnDataTable = _kbn.setKbn("02", "サムネイル2", kbnDataTable)
                kbnDataTable = _kbn.setKbn("03", "サムネイル3", kbnDataTable)
                kbnDataTable = _kbn.setKbn("04", "サムネイル4", kbnDataTable)
                kbnDataTable = _kbn.setKbn("05", "サムネイル5", kbnDataTable)
                kbnDataTable = _kbn.setKbn("06", "サムネイル6", kbnDataTable)
                kbnDataTable = _kbn.setKbn("07", "サムネイル7", kbnDataTable)
                kbnDataTable = _kbn.setKbn("08", "サムネイル8", kbnDataTable)
                kbnDataTable = _kbn.setKbn("09", "サムネイル9", kbnDataTable)
                kbnDataTable = _kbn.setKbn("10", "とらべるこ1", kbnDataTable)
                kbnDataTable = _kbn.setKbn("11", "とらべるこ2", kbnDataTable)
                kbnDataTable = _kbn.setKbn("12", "とらべるこ3", kbnDataTable)
                kbnDataTable = _kbn.setKbn("20", "ABROAD 1", kbnDataTable)
                kbnDataTable = _kbn.setKbn("21", "ABROAD 2", kbnDataTable)
                kbnDataTable = _kbn.setKbn("22", "ABROAD 3", kbnDataTable)
            Case "2"
                kbnDataTable = _kbn.setKbn("01", "THUMBNAIL 1", kbnDataTable)
                kbnDataTable = _kbn.setKbn("02", "THUMBNAIL 2", kbnDataTable)
                kbnDataTable = _kbn.setKbn("03", "THUMBNAIL 3", kbnDataTable)
                kbnDataTable = _kbn.setKbn("04", "THUMBNAIL 4", kbnDataTable)
                kbnDataTable = _kbn.setKbn("05", "THUMBNAIL 5", kbnDataTable)
                kbnDataTable = _kbn.setKbn("06", "THUMBNAIL 6", kbnDataTable)
                kbnDataTable = _kbn.setKbn("07", "THUMBNAIL 7", kbnDataTable)
                kbnDataTable = _kbn.setKbn("08", "THUMBNAIL 8", kbnDataTable)
                kbnDataTable = _kbn.setKbn("09", "THUMBNAIL 9", kbnDataTable)
                kbnDataTable = _kbn.setKbn("10", "TRANELKO 1", kbnDataTable)
                kbnDataTable = _kbn.setKbn("11", "TRAVELKO 2", kbnDataTable)
                kbnDataTable = _kbn.setKbn("12", "TRAVELKO 3", kbnDataTable)
                kbnDataTable = _kbn.setKbn("20", "ABROAD 1", kbnDataTable)
                kbnDataTable = _kbn.setKbn("21", "ABROAD 2", kbnDataTable)
                kbnDataTable = _kbn.setKbn("22", "ABROAD 3", kbnDataTable)
            Case "3"

        End Select

        Return kbnDataTable.KBN

    End Function

    ''' <summary>
    ''' Builds the passenger booking status list with codes "01" to "05". The first four labels, OK,
    ''' RQ, WT and CX, are the same in both languages, and only the label for code "05" differs
    ''' between the branches.
    ''' </summary>
    Public Function setPASSENGER_STATUS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        If allflg = True Then '空白のセット
            kbnDataTable = _kbn.setKbn("", "", kbnDataTable)
        End If

        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                kbnDataTable = _kbn.setKbn("01", "OK", kbnDataTable)
                kbnDataTable = _kbn.setKbn("02", "RQ", kbnDataTable)
                kbnDataTable = _kbn.setKbn("03", "WT", kbnDataTable)
                kbnDataTable = _kbn.setKbn("04", "CX", kbnDataTable)
                kbnDataTable = _kbn.setKbn("05", "仮予", kbnDataTable)
            Case "2"
                kbnDataTable = _kbn.setKbn("01", "OK", kbnDataTable)
                kbnDataTable = _kbn.setKbn("02", "RQ", kbnDataTable)
                kbnDataTable = _kbn.setKbn("03", "WT", kbnDataTable)
                kbnDataTable = _kbn.setKbn("04", "CX", kbnDataTable)
                kbnDataTable = _kbn.setKbn("05", "PRE-RES", kbnDataTable)
            Case "3"

        End Select

        Return kbnDataTable.KBN

    End Function

    ''' <summary>
    ''' Builds the passenger title list. It takes no lang parameter, so the list is the same for
    ''' every user language, and each title is both the code and the label, so the stored value is
    ''' the text shown. The ten titles keep a fixed order after the optional blank row.
    ''' </summary>
    Public Function setPASSENGER_TITLE(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        If allflg = True Then '空白のセット
            kbnDataTable = _kbn.setKbn("", "", kbnDataTable)
        End If

        kbnDataTable = _kbn.setKbn("MR", "MR", kbnDataTable)
        kbnDataTable = _kbn.setKbn("MRS", "MRS", kbnDataTable)
        kbnDataTable = _kbn.setKbn("MS", "MS", kbnDataTable)
        kbnDataTable = _kbn.setKbn("MISS", "MISS", kbnDataTable)
        kbnDataTable = _kbn.setKbn("MSTR", "MSTR", kbnDataTable)
        kbnDataTable = _kbn.setKbn("DR", "DR", kbnDataTable)
        kbnDataTable = _kbn.setKbn("PROF", "PROF", kbnDataTable)
        kbnDataTable = _kbn.setKbn("MRSD", "MRSD", kbnDataTable)
        kbnDataTable = _kbn.setKbn("MSSD", "MSSD", kbnDataTable)
        kbnDataTable = _kbn.setKbn("MIST", "MIST", kbnDataTable)

        Return kbnDataTable.KBN

    End Function


    ''' <summary>
    ''' Two-entry list for whether a passport is needed. Code "0" means not needed and "1" means
    ''' needed in both languages, so the stored flag is independent of the display language.
    ''' </summary>
    Public Function setPASSPORT_REQUIRED(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataTable As New KbnDataSet

        If allflg = True Then '空白のセット
            kbnDataTable = _kbn.setKbn("", "", kbnDataTable)
        End If

        Select Case lang '言語 1:日本語 2:英語
            Case "1"
                kbnDataTable = _kbn.setKbn("0", "必要でない", kbnDataTable)
                kbnDataTable = _kbn.setKbn("1", "必要", kbnDataTable)
            Case "2"
                kbnDataTable = _kbn.setKbn("0", "NOT REQUIRED", kbnDataTable)
                kbnDataTable = _kbn.setKbn("1", "REQUIRED", kbnDataTable)
            Case "3"

        End Select

        ' As in the other builders, a lang outside "1" and "2" returns only the optional blank
        ' row, which callers should expect as a possible empty list.
        Return kbnDataTable.KBN

    End Function
End Class
End Namespace
