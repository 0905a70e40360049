Namespace kbn

''' <summary>
''' Every method creates a fresh KbnDataSet, so each returned table is independent of earlier calls.
''' </summary>
Public Class T022_RES_HOTEL_KBN
    ''' <summary>
    ''' 区分セットユーティリティ
    ''' </summary>
    Dim kbnUtil As New TorviRix.src.util.SetKbnUtil()

    ''' <summary>
    ''' ステータス区分セット
    ''' </summary>
    ''' <param name="RT_CD">会社コード区分</param>
    ''' <returns>選択肢</returns>
    Public Function setRES_STS(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        ' A new set per call means the rows below are the only content of the returned table. Each
        ' setKbn call passes a code first and a name second, and writes into this local set.
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            ' The result is not kept; this list relies on setKbn adding the row to kbnDs itself,
            ' as the Call lines below also do.
            Dim dt = kbnUtil.setKbn("", "", kbnDs)
        End If

        ' Only RT_CD "RT31" leaves out VC and puts OK before RQ; every other value, including
        ' Nothing, gets the longer list.
        Select Case RT_CD
            ' Worked example: RT_CD "RT31" with allflg True gives six rows (blank, NA, OK, RQ, WT,
            ' CX). Any other RT_CD with allflg True gives seven rows, because VC is added.
            Case "RT31"
                '選択肢準備
                Call kbnUtil.setKbn("NA", "NA", kbnDs)
                Call kbnUtil.setKbn("OK", "OK", kbnDs)
                Call kbnUtil.setKbn("RQ", "RQ", kbnDs)
                Call kbnUtil.setKbn("WT", "WT", kbnDs)
                Call kbnUtil.setKbn("CX", "CX", kbnDs)
            ' The match is on the whole string, so a value that differs from "RT31" in any
            ' character takes this branch.
            Case Else
                '選択肢準備
                Call kbnUtil.setKbn("NA", "NA", kbnDs)
                Call kbnUtil.setKbn("RQ", "RQ", kbnDs)
                Call kbnUtil.setKbn("OK", "OK", kbnDs)
                ' VC appears only in this branch and in no other status list here.
                Call kbnUtil.setKbn("VC", "VC", kbnDs)
                Call kbnUtil.setKbn("WT", "WT", kbnDs)
                Call kbnUtil.setKbn("CX", "CX", kbnDs)
        End Select


        ' Only the KBN table is handed back. The data set that holds it is not kept by this class,
        ' so the next call cannot change a table already returned.
        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' クライアントステータス区分セット
    ''' </summary>
    ''' <param name="RT_CD">会社コード区分</param>
    ''' <returns>選択肢</returns>
    Public Function setCLIENT_STS(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        ' Each RT_CD branch gives the same code list as in setRES_STS, but without VC.
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            ' The assigned value is discarded, as in setRES_STS. The "all" row reaches the table
            ' only through the kbnDs argument.
            Dim dt = kbnUtil.setKbn("", "", kbnDs)
        End If

        ' Both branches give the same five codes; RT_CD only changes whether OK or RQ comes
        ' second.
        Select Case RT_CD
            ' This branch matches the RT31 branch of setRES_STS exactly, so for RT31 both methods
            ' return identical lists.
            Case "RT31"
                '選択肢準備
                Call kbnUtil.setKbn("NA", "NA", kbnDs)
                Call kbnUtil.setKbn("OK", "OK", kbnDs)
                Call kbnUtil.setKbn("RQ", "RQ", kbnDs)
                Call kbnUtil.setKbn("WT", "WT", kbnDs)
                Call kbnUtil.setKbn("CX", "CX", kbnDs)
            Case Else
                '選択肢準備
                Call kbnUtil.setKbn("NA", "NA", kbnDs)
                Call kbnUtil.setKbn("RQ", "RQ", kbnDs)
                Call kbnUtil.setKbn("OK", "OK", kbnDs)
                Call kbnUtil.setKbn("WT", "WT", kbnDs)
                Call kbnUtil.setKbn("CX", "CX", kbnDs)
        End Select

        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' ホテル名区分セット
    ''' </summary>
    ''' <returns>選択肢</returns>
    Public Function setHOTEL_NM(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        ' RT_CD is not read here. Only lang decides which list is built, and allflg decides
        ' whether a leading blank row is added.
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Call kbnUtil.setKbn("", "", kbnDs)
        End If

        '選択肢準備
        Select Case lang
            ' Worked count: lang "1" gives ten 3-star rows, one blank separator and ten 4-star
            ' rows, so 21 rows. With allflg True it gives 22.
            Case "1"
                ' The description is passed as the code and the name is empty, so the text itself
                ' is the value; rewording an entry changes its code.
                Call kbnUtil.setKbn("3ツ星ホテル(観光中心地テルミニ駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(観光中心地サンタ・マリア・ノベッラ駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(観光中心地サンタ・ルチア駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(メストレ駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(観光中心地中央駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(オペラ座エリア)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(ランブラス通りエリア)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(スペイン広場・グランビアエリア)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(アールズコートエリア)", "", kbnDs)
                Call kbnUtil.setKbn("3ツ星ホテル(観光中心地エリア)", "", kbnDs)
                ' Blank row separating the 3-star and 4-star groups; when allflg is True the list
                ' holds two rows with an empty code.
                Call kbnUtil.setKbn("", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(観光中心地テルミニ駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(観光中心地サンタ・マリア・ノベッラ駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(観光中心地サンタ・ルチア駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(メストレ駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(観光中心地中央駅徒歩圏内)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(オペラ座エリア)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(ランブラス通りエリア)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(スペイン広場・グランビアエリア)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(アールズコートエリア)", "", kbnDs)
                Call kbnUtil.setKbn("4ツ星ホテル(観光中心地エリア)", "", kbnDs)
            ' The English list follows the Japanese one entry for entry, including the blank
            ' separator. Because the text is the code, a value stored from one language will not
            ' match any code in the other language's list.
            Case "2"
                Call kbnUtil.setKbn("3 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING TERMINI ST.)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING SANTA MARIA NOVELLA ST.)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING SANTA LUCIA ST.)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (WITHIN WALKING DIST TO MESTRE ST.)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING CENTRAL ST.)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (OPERA DE PARIS AREA)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (RAMBLAS STR. AREA)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (SPAINISH SQUARE・GRANVIA AREA)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (EARLS COURT AREA)", "", kbnDs)
                Call kbnUtil.setKbn("3 STAR HOTEL (SIGHTSEEING AREA)", "", kbnDs)
                Call kbnUtil.setKbn("", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING TERMINI ST.", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING SANTA MARIA NOVELLA ST.)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING SANTA LUCIA ST.)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (WITHIN WALKING DIST TO MESTRE ST.)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (WITHIN WALKING DIST TO SIGHTSEEING CENTRAL ST.)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (OPERA DE PARIS AREA)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (RAMBLAS STR. AREA)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (SPAINISH SQUARE・GRANVIA AREA)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (EARLS COURT AREA)", "", kbnDs)
                Call kbnUtil.setKbn("4 STAR HOTEL (SIGHTSEEING AREA)", "", kbnDs)

            ' No rows are added for "3", and lang values other than "1" or "2" match no Case at
            ' all. The result is either just the blank "all" row or an empty table.
            Case "3"
        End Select

        Return kbnDs.KBN
    End Function
    ''' <summary>
    ''' 食事名区分セット
    ''' </summary>
    ''' <returns>選択肢</returns>
    Public Function setMEAL_NM(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        ' RT_CD is accepted but not read. The list depends only on lang and allflg.
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Call kbnUtil.setKbn("", "", kbnDs)
        End If

        '選択肢準備
        Select Case lang
            ' Six choices per language, with the text itself as the code. "All Inclusive" is
            ' spelled the same in both lists, so it is the only code shared between lang "1" and
            ' "2".
            Case "1"
                Call kbnUtil.setKbn("食事あり", "", kbnDs)
                Call kbnUtil.setKbn("食事なし", "", kbnDs)
                Call kbnUtil.setKbn("朝食あり", "", kbnDs)
                Call kbnUtil.setKbn("朝食なし", "", kbnDs)
                Call kbnUtil.setKbn("朝食・夕食付き", "", kbnDs)
                Call kbnUtil.setKbn("All Inclusive", "", kbnDs)
            Case "2"
                Call kbnUtil.setKbn("NEED MEAL", "", kbnDs)
                Call kbnUtil.setKbn("NO MEAL", "", kbnDs)
                Call kbnUtil.setKbn("NEED BREAKFAST", "", kbnDs)
                Call kbnUtil.setKbn("NO BREAKFAST", "", kbnDs)
                Call kbnUtil.setKbn("NEED BREAKFAST・DINNER", "", kbnDs)
                Call kbnUtil.setKbn("All Inclusive", "", kbnDs)
            ' As in setHOTEL_NM, "3" and any unmatched lang add nothing beyond the optional blank
            ' row.
            Case "3"
        End Select

        Return kbnDs.KBN
    End Function
    ''' <summary>
    ''' ルームタイプコード区分セット
    ''' </summary>
    ''' <returns>選択肢</returns>
    Public Function setROOM_TYPE_CD(ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        ' This is the only method here with no RT_CD parameter. The list is fixed, apart from the
        ' optional blank row.
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Call kbnUtil.setKbn("", "", kbnDs)
        End If
        '選択肢準備
        Call kbnUtil.setKbn("SGL", "SINGLE", kbnDs)
        Call kbnUtil.setKbn("TWN", "TWIN", kbnDs)
        Call kbnUtil.setKbn("DBL", "DOUBLE", kbnDs)
        Call kbnUtil.setKbn("TRP", "TRIPLE", kbnDs)
        Call kbnUtil.setKbn("QUD", "QUAD", kbnDs)
        Call kbnUtil.setKbn("SPL", "SPECIAL", kbnDs)
        ' Codes are short upper-case abbreviations and the second argument is the shown name. SDBL
        ' is the only entry here whose name is not in English.
        Call kbnUtil.setKbn("SDBL", "セミダブル", kbnDs)

        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' ベンダー区分セット
    ''' </summary>
    ''' <returns>選択肢</returns>
    Public Function setVENDER_KBN(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        ' RT_CD is not read. Apart from the optional blank row, the table holds a single choice,
        ' code "01".
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Call kbnUtil.setKbn("", "", kbnDs)
        End If
        '選択肢準備
        Call kbnUtil.setKbn("01", "XML", kbnDs)

        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' 送迎有無区分セット
    ''' </summary>
    ''' <returns>選択肢</returns>
    Public Function setTRANSFER_KBN(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        ' Codes are the digit strings "0" to "4". Because they are kept as text, a stored value
        ' must match the string exactly, for example "1" and not "01".
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Call kbnUtil.setKbn("", "", kbnDs)
        End If
        '選択肢準備
        Call kbnUtil.setKbn("0", "送迎なし", kbnDs)
        Call kbnUtil.setKbn("1", "往復送迎あり", kbnDs)
        Call kbnUtil.setKbn("2", "片道送迎あり", kbnDs)
        Call kbnUtil.setKbn("3", "片道送迎 (往路)", kbnDs)
        Call kbnUtil.setKbn("4", "片道送迎 (復路)", kbnDs)

        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' 送迎タイプ区分セット
    ''' </summary>
    ''' <returns>選択肢</returns>
    Public Function setTRANSFER_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        ' Codes start at "1" and there is no "0" entry. With allflg False, every row is a real
        ' transfer type and no empty choice exists.
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Call kbnUtil.setKbn("", "", kbnDs)
        End If
        '選択肢準備
        Call kbnUtil.setKbn("1", "混載", kbnDs)
        Call kbnUtil.setKbn("2", "専用車", kbnDs)
        Call kbnUtil.setKbn("3", "リムジン", kbnDs)

        Return kbnDs.KBN
    End Function


    ''' <summary>
    ''' This method follows the same pattern as the others, with parameters passed ByVal by default.
    ''' RT_CD is not read. The result has two choices, "1" and "2", plus the blank row when allflg
    ''' is True.
    ''' </summary>
    Public Function SetORDER_KBN(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Call kbnUtil.setKbn("", "", kbnDs)
        End If
        '選択肢準備
        Call kbnUtil.setKbn("1", "手配", kbnDs)
        Call kbnUtil.setKbn("2", "募集", kbnDs)

        Return kbnDs.KBN
    End Function

End Class
End Namespace
