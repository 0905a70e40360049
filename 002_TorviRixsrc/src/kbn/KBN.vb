' Builds fixed code/label lists of classification values, each returned as the KBN table of a new
' KbnDataSet. Every public function follows the same path: create an empty KbnDataSet, add a row
' with an empty code and empty label when allflg is True, add rows through SetKbnUtil.setKbn
' chosen by the lang string, and return ks.KBN. Each class holds one SetKbnUtil instance and no
' other state. RT_CD is read only by SetCOMM_DISCOUNT_KBN. Lang values other than "1" and "2" add
' no language rows, except in M320_RT_INSURANCE_PRICE_KBN, whose Case Else repeats the Japanese
' rows.
Imports TorviRix.src.util

Namespace kbn
''' <summary>
''' Supplies the six relation codes 1 to 6. Lang "1" and "2" differ only in the label for code 6,
''' which is Japanese for "1" and "Client" for "2".
''' </summary>
Public Class M318_TODO_SHORI_KBN_RELATION_KBN
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' RT_CD is part of the signature shared by every builder in the file but is not read here.
    ''' Example: allflg True and lang "2" pass seven code/label pairs to setKbn, the blank pair
    ''' first and ("6","Client") last. Any other lang passes only the blank pair, or nothing at all
    ''' when allflg is False.
    ''' </summary>
    Public Function setRELATION_MNG_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ' The empty code with empty label is the row that allflg asks for. It is passed before
            ' any language rows.
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            ' Here the value setKbn returns is not assigned back to ks, unlike in the other
            ' builders. These six rows therefore reach ks.KBN only through what setKbn does to the
            ' dataset passed in.
            Case "1"
                'ToDo処理
                kbnUtil.setKbn("1", "ToDo", ks)
                'Air
                kbnUtil.setKbn("2", "Air", ks)
                'Hotel
                kbnUtil.setKbn("3", "Hotel", ks)
                'Option
                kbnUtil.setKbn("4", "Option", ks)
                'Tour
                kbnUtil.setKbn("5", "Tour", ks)
                '顧客
                kbnUtil.setKbn("6", "顧客", ks)
            Case "2"
                'ToDo処理
                kbnUtil.setKbn("1", "ToDo", ks)
                'Air
                kbnUtil.setKbn("2", "Air", ks)
                'Hotel
                kbnUtil.setKbn("3", "Hotel", ks)
                'Option
                kbnUtil.setKbn("4", "Option", ks)
                'Tour
                kbnUtil.setKbn("5", "Tour", ks)
                '顧客
                kbnUtil.setKbn("6", "Client", ks)
            ' Case "3" has no body, so lang "3" yields no rows beyond the optional blank one. The
            ' same empty branch recurs in most builders below.
            Case "3"
        End Select

        ' Only the KBN table is handed back. Each call starts from a New KbnDataSet, so rows never
        ' build up across calls.
        Return ks.KBN
    End Function
End Class

''' <summary>
''' Insurance price categories with two-digit codes 01 to 04. A caller that looks for "1" instead of
''' "01" finds no row, because the codes are strings.
''' </summary>
Public Class M320_RT_INSURANCE_PRICE_KBN
    Dim kbnUtil As New SetKbnUtil


    ''' <summary>
    ''' With allflg True the table receives five pairs, the blank one first. The rows are the same
    ''' for every lang value.
    ''' </summary>
    Public Function SetPRICE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '特別補償保険料
                ks = kbnUtil.setKbn("01", "特別補償保険料", ks)
                '費用保険登録額
                ks = kbnUtil.setKbn("02", "費用保険登録額", ks)
                '保険単価合計
                ks = kbnUtil.setKbn("03", "保険単価合計", ks)
                '割増保険料
                ks = kbnUtil.setKbn("04", "割増保険料", ks)
            ' Case Else catches every lang except "1", including "3" and Nothing. This builder
            ' therefore always adds the four Japanese rows.
            Case Else
                '特別補償保険料
                ks = kbnUtil.setKbn("01", "特別補償保険料", ks)
                '費用保険登録額
                ks = kbnUtil.setKbn("02", "費用保険登録額", ks)
                '保険単価合計
                ks = kbnUtil.setKbn("03", "保険単価合計", ks)
                '割増保険料
                ks = kbnUtil.setKbn("04", "割増保険料", ks)
        End Select

        Return ks.KBN
    End Function

End Class

''' <summary>
''' Direction codes 01 and 02. Lang "2" swaps in "Going" and "Return" as labels while the codes stay
''' the same, so a stored code does not depend on the display language.
''' </summary>
Public Class T038_AIR_ALLOTMENT_KBN
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Example: lang "1" with allflg False gives two rows, 01 for the outbound leg and 02 for the
    ''' return leg. RT_CD is not read.
    ''' </summary>
    Public Function SetGOING_RETURN_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '往路
                ks = kbnUtil.setKbn("01", "往路", ks)
                '復路
                ks = kbnUtil.setKbn("02", "復路", ks)
            Case "2"
                '往路
                ks = kbnUtil.setKbn("01", "Going", ks)
                '復路
                ks = kbnUtil.setKbn("02", "Return", ks)
            Case "3"
        End Select

        Return ks.KBN

    End Function
End Class

''' <summary>
''' Three receipt-reconciliation choices, coded 1 to 3. Each label names a cashless transfer service
''' together with its bank. Lang "1" and "2" pass identical Japanese labels.
''' </summary>
Public Class M021_RT_ACCOUNT_KBN
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Example: allflg True and lang "2" pass four pairs, the blank one first and then codes 1, 2
    ''' and 3 in that order.
    ''' </summary>
    Public Function setRECEIPT_ERASURE_TYPE(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                'キャッシュレス振込 パーフェクト
                ks = kbnUtil.setKbn("1", "パーフェクト (三井住友銀行)", ks)
                'キャッシュレス振込 けしこみ超人
                ks = kbnUtil.setKbn("2", "けしこみ超人 (三菱UFJ銀行)", ks)
                'キャッシュレス振込 ベストレシーバー
                ks = kbnUtil.setKbn("3", "ベストレシーバー (みずほ銀行)", ks)
            Case "2"
                'キャッシュレス振込 パーフェクト
                ks = kbnUtil.setKbn("1", "パーフェクト (三井住友銀行)", ks)
                'キャッシュレス振込 けしこみ超人
                ks = kbnUtil.setKbn("2", "けしこみ超人 (三菱UFJ銀行)", ks)
                'キャッシュレス振込 ベストレシーバー
                ks = kbnUtil.setKbn("3", "ベストレシーバー (みずほ銀行)", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function
End Class

''' <summary>
''' Holds thirteen builders that share one helper. Every builder here gives identical rows for lang
''' "1" and "2", and only SetCOMM_DISCOUNT_KBN makes its rows depend on RT_CD.
''' </summary>
Public Class M214_DISCOUNT_SETTING_KBN
    ''' <summary>
    ''' Declared Private, whereas the other classes use Dim. A class-level Dim is also Private in
    ''' Visual Basic, so access is the same.
    ''' </summary>
    Private kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Specify (1) or exclude (2) choice. SetARR_KBN, SetLOCAL_DEP_KBN, SetRET_KBN, SetCARRIER_KBN
    ''' and SetRES_CLASS_KBN build the same two rows, so a label change must be repeated in each of
    ''' them.
    ''' </summary>
    Public Function SetDEP_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "2"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Same two specify/exclude rows as SetDEP_KBN, with single-digit codes.
    ''' </summary>
    Public Function SetARR_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "2"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function


    ''' <summary>
    ''' Same two specify/exclude rows as SetDEP_KBN.
    ''' </summary>
    Public Function SetLOCAL_DEP_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "2"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Same two specify/exclude rows as SetDEP_KBN.
    ''' </summary>
    Public Function SetRET_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "2"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Same two specify/exclude rows as SetDEP_KBN.
    ''' </summary>
    Public Function SetCARRIER_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "2"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Codes 1 and 2 pick AIR or DP alone, and code 3 picks the combined AIR/DP. The label text is
    ''' the same in both languages.
    ''' </summary>
    Public Function SetAIR_DP(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                'AIR
                ks = kbnUtil.setKbn("1", "AIR", ks)
                'DP
                ks = kbnUtil.setKbn("2", "DP", ks)
                'AIR/DP
                ks = kbnUtil.setKbn("3", "AIR/DP", ks)
            Case "2"
                'AIR
                ks = kbnUtil.setKbn("1", "AIR", ks)
                'DP
                ks = kbnUtil.setKbn("2", "DP", ks)
                'AIR/DP
                ks = kbnUtil.setKbn("3", "AIR/DP", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Same two specify/exclude rows as SetDEP_KBN.
    ''' </summary>
    Public Function SetRES_CLASS_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "2"
                '指定
                ks = kbnUtil.setKbn("1", "指定", ks)
                '除外
                ks = kbnUtil.setKbn("2", "除外", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Rate (01) or amount (02) switch. SetTAX_PRICE_RATE, SetOSC_PRICE_RATE and SetCOMM_PRICE_RATE
    ''' build the same two rows. These codes are two digits, unlike the 1/2 specify/exclude lists.
    ''' </summary>
    Public Function SetTICKET_PRICE_RATE(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "2"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Same 01 rate / 02 amount rows as SetTICKET_PRICE_RATE.
    ''' </summary>
    Public Function SetTAX_PRICE_RATE(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "2"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Same 01 rate / 02 amount rows as SetTICKET_PRICE_RATE.
    ''' </summary>
    Public Function SetOSC_PRICE_RATE(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "2"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function


    ''' <summary>
    ''' Seat classes run from code 0 (economy) to 3 (first), so "0" is a real choice here and not a
    ''' blank. With allflg True, the blank code "" and "0" are both present as distinct strings.
    ''' </summary>
    Public Function SetSEAT_CLASS_CD(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                'エコノミー
                ks = kbnUtil.setKbn("0", "エコノミー", ks)
                'プレミアムエコノミー
                ks = kbnUtil.setKbn("1", "プレミアムエコノミー", ks)
                'ビジネス
                ks = kbnUtil.setKbn("2", "ビジネス", ks)
                'ファースト
                ks = kbnUtil.setKbn("3", "ファースト", ks)
            Case "2"
                'エコノミー
                ks = kbnUtil.setKbn("0", "エコノミー", ks)
                'プレミアムエコノミー
                ks = kbnUtil.setKbn("1", "プレミアムエコノミー", ks)
                'ビジネス
                ks = kbnUtil.setKbn("2", "ビジネス", ks)
                'ファースト
                ks = kbnUtil.setKbn("3", "ファースト", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Same 01 rate / 02 amount rows as SetTICKET_PRICE_RATE.
    ''' </summary>
    Public Function SetCOMM_PRICE_RATE(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "2"
                '利率
                ks = kbnUtil.setKbn("01", "利率", ks)
                '金額
                ks = kbnUtil.setKbn("02", "金額", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Commission, discount and tour markup (codes 1 to 3) are offered for every RT_CD. Code 4 is
    ''' added only when RT_CD matches "RT01" or "A0057". Example: RT_CD "RT01" with allflg True and
    ''' lang "1" gives five pairs, while "RT02" gives four.
    ''' </summary>
    Public Function SetCOMM_DISCOUNT_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                '手数料
                ks = kbnUtil.setKbn("1", "手数料", ks)
                '割引
                ks = kbnUtil.setKbn("2", "割引", ks)
                'ツアーマークアップ
                ks = kbnUtil.setKbn("3", "ツアーマークアップ", ks)
                '株主優待(RT01,A0057以外は表示しない)
                Select Case RT_CD
                    ' Both listed codes add the same row. Any other RT_CD, including Nothing,
                    ' matches no Case and there is no Case Else, so nothing is added.
                    Case "RT01", "A0057"
                        ks = kbnUtil.setKbn("4", "株主優待", ks)
                End Select
            Case "2"
                '手数料
                ks = kbnUtil.setKbn("1", "手数料", ks)
                '割引
                ks = kbnUtil.setKbn("2", "割引", ks)
                'ツアーマークアップ
                ks = kbnUtil.setKbn("3", "ツアーマークアップ", ks)
                '株主優待(RT01,A0057以外は表示しない)
                Select Case RT_CD
                    ' Repeats the RT_CD check from the lang "1" branch, so lang "2" callers get
                    ' the same set of rows.
                    Case "RT01", "A0057"
                        ks = kbnUtil.setKbn("4", "株主優待", ks)
                End Select
            Case "3"
        End Select

        Return ks.KBN
    End Function

End Class

''' <summary>
''' Estimate status offers only codes 2 and 3. No code 1 is passed, so the list starts at 2.
''' </summary>
Public Class T001_ESTIMATE_DATA_KBN
    Dim _kbn As New SetKbnUtil

    ''' <summary>
    ''' Lang "2" swaps in "Doing" and "Establish" as labels for the same codes. The helper field is
    ''' named _kbn here instead of kbnUtil, which changes nothing in how it is called.
    ''' </summary>
    Public Function SetSTS(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = _kbn.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                ks = _kbn.setKbn("2", "見積中", ks)
                ks = _kbn.setKbn("3", "成約", ks)
            Case "2"
                ks = _kbn.setKbn("2", "Doing", ks)
                ks = _kbn.setKbn("3", "Establish", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function
End Class

''' <summary>
''' Three builders that share one helper. Each gives identical labels for lang "1" and "2".
''' </summary>
Public Class M172_TODO_SET_CONDITION_KBN
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Codes are passed in the order 1, 4, 5, 2, 3, 6 rather than in numeric order. Any order that
    ''' follows comes from the call sequence, not from the code values, so inserting a new code
    ''' means choosing its place in this sequence.
    ''' </summary>
    Public Function setDAY_SETTING_CONDITION(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                ks = kbnUtil.setKbn("1", "予約後", ks)
                ks = kbnUtil.setKbn("4", "受注後", ks)
                ks = kbnUtil.setKbn("5", "申込金請求書発行後", ks)
                ks = kbnUtil.setKbn("2", "出発前", ks)
                ks = kbnUtil.setKbn("3", "出発後", ks)
                ks = kbnUtil.setKbn("6", "挙式受注後", ks)
            Case "2"
                ks = kbnUtil.setKbn("1", "予約後", ks)
                ks = kbnUtil.setKbn("4", "受注後", ks)
                ks = kbnUtil.setKbn("5", "申込金請求書発行後", ks)
                ks = kbnUtil.setKbn("2", "出発前", ks)
                ks = kbnUtil.setKbn("3", "出発後", ks)
                ks = kbnUtil.setKbn("6", "挙式受注後", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Code 1 takes a fixed value, and code 2 takes the department of the person in charge.
    ''' </summary>
    Public Function setEXEC_PLAN_DEPARTMENT_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                ks = kbnUtil.setKbn("1", "固定値", ks)
                ks = kbnUtil.setKbn("2", "担当者の部門", ks)
            Case "2"
                ks = kbnUtil.setKbn("1", "固定値", ks)
                ks = kbnUtil.setKbn("2", "担当者の部門", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function

    ''' <summary>
    ''' Mirrors setEXEC_PLAN_DEPARTMENT_KBN with the same codes. Here code 2 refers to the person in
    ''' charge instead of that person's department.
    ''' </summary>
    Public Function setEXEC_PLAN_EMP_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                ks = kbnUtil.setKbn("1", "固定値", ks)
                ks = kbnUtil.setKbn("2", "担当者", ks)
            Case "2"
                ks = kbnUtil.setKbn("1", "固定値", ks)
                ks = kbnUtil.setKbn("2", "担当者", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function
End Class

Public Class M069_RT_PAYMENT_METHOD_KBN
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Payment (01) and receipt (02) are offered, plus an empty code for both.
    ''' </summary>
    Public Function setPAY_RECEIPT_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                ' The empty code labelled 両方 (both) covers payment and receipt together. With
                ' allflg True the table gets two pairs whose code is "", which differ only by
                ' label, so a lookup by code alone cannot tell them apart.
                ks = kbnUtil.setKbn("", "両方", ks)
                ks = kbnUtil.setKbn("01", "支払", ks)
                ks = kbnUtil.setKbn("02", "入金", ks)
            Case "2"
                ks = kbnUtil.setKbn("", "両方", ks)
                ks = kbnUtil.setKbn("01", "支払", ks)
                ks = kbnUtil.setKbn("02", "入金", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function
End Class

Public Class M024_SUP_KBN
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Invoice closing date basis uses codes 1, 2, 3, 5 and 6, with no 4. Callers must not assume
    ''' the codes are contiguous. The labels are identical for lang "1" and "2".
    ''' </summary>
    Public Function setINVOICE_CLOSING_DATE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ks As New KbnDataSet
        If (allflg) Then
            ks = kbnUtil.setKbn("", "", ks)
        End If
        Select Case lang
            Case "1"
                ks = kbnUtil.setKbn("1", "出発日", ks)
                ks = kbnUtil.setKbn("2", "発券日", ks)
                ks = kbnUtil.setKbn("3", "予約日", ks)
                ks = kbnUtil.setKbn("5", "到着日", ks)
                ks = kbnUtil.setKbn("6", "特定日", ks)
            Case "2"
                ks = kbnUtil.setKbn("1", "出発日", ks)
                ks = kbnUtil.setKbn("2", "発券日", ks)
                ks = kbnUtil.setKbn("3", "予約日", ks)
                ks = kbnUtil.setKbn("5", "到着日", ks)
                ks = kbnUtil.setKbn("6", "特定日", ks)
            Case "3"
        End Select

        Return ks.KBN
    End Function
End Class

End Namespace
