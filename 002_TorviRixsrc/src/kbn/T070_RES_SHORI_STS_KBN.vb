' Builds the code/label lists for processing kinds, a country-6 category set and processing
' classes. Each method starts a new KbnDataSet, passes pairs to kbnUtil.setKbn and returns
' kbnDs.KBN. Here the return value of setKbn is not assigned back to kbnDs. setSHORI_KBN is the
' only method that reads RT_CD: "RT31" gets one code set and every other value gets another. In
' all three methods lang "3", or an unmatched lang, adds no coded entries, so only the optional
' blank entry can appear.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn
    Public Class T070_RES_SHORI_STS_KBN
        ''' <summary>
        ''' Shared by all three methods. It holds no list state of its own here, since each call
        ''' builds into a new dataset.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' 
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setSHORI_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The codes are three-character strings. Most are numeric, like "001", but some use
            ' letters, like "A01" or "H02". A caller that compares them to stored values must
            ' therefore keep them as strings and not parse them as numbers.
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                ' When allflg is True, the blank pair is passed before any coded pair.
                kbnUtil.setKbn("", "", kbnDs)
            End If

            ' Only the exact string "RT31" takes the first list. Any other RT_CD, including an
            ' empty string, falls to Case Else.
            Select Case RT_CD
                Case "RT31"
                    Select Case lang
                        Case "1"
                            ' For "RT31" the codes go in ascending order: "001" to "010", then
                            ' "030", "031", "090" and "100".
                            kbnUtil.setKbn("001", "予約チェック ", kbnDs)
                            kbnUtil.setKbn("002", "TL", kbnDs)
                            kbnUtil.setKbn("003", "出発前メール", kbnDs)
                            kbnUtil.setKbn("004", "お帰りなさいメール", kbnDs)
                            kbnUtil.setKbn("005", "申込期限", kbnDs)
                            kbnUtil.setKbn("006", "入金期限", kbnDs)
                            kbnUtil.setKbn("007", "GIV", kbnDs)
                            kbnUtil.setKbn("008", "イールド", kbnDs)
                            kbnUtil.setKbn("009", "リコンファーム", kbnDs)
                            kbnUtil.setKbn("010", "過剰入金", kbnDs)
                            kbnUtil.setKbn("030", "オプショナルツアー", kbnDs)
                            kbnUtil.setKbn("031", "鉄道", kbnDs)
                            kbnUtil.setKbn("090", "伝言", kbnDs)
                            kbnUtil.setKbn("100", "ToDo", kbnDs)
                        Case "2"
                            ' The English labels use the same codes in the same order as the
                            ' Japanese set. Only the text differs.
                            kbnUtil.setKbn("001", "RES CHK ", kbnDs)
                            kbnUtil.setKbn("002", "TL", kbnDs)
                            kbnUtil.setKbn("003", "BEFORE DEP MAIL", kbnDs)
                            kbnUtil.setKbn("004", "COMEHOME MAIL", kbnDs)
                            kbnUtil.setKbn("005", "APP LIMIT", kbnDs)
                            kbnUtil.setKbn("006", "RECEIPT LIMIT", kbnDs)
                            kbnUtil.setKbn("007", "GIV", kbnDs)
                            kbnUtil.setKbn("008", "YIELD", kbnDs)
                            kbnUtil.setKbn("009", "RECONFIRM", kbnDs)
                            kbnUtil.setKbn("010", "SURPLUS RECEIPT", kbnDs)
                            kbnUtil.setKbn("030", "OPT TOUR", kbnDs)
                            kbnUtil.setKbn("031", "TRAIN", kbnDs)
                            kbnUtil.setKbn("090", "MESSAGE", kbnDs)
                            kbnUtil.setKbn("100", "ToDo", kbnDs)
                        ' lang "3" adds nothing, so the RT31 list is then empty apart from the
                        ' optional blank entry.
                        Case "3"
                    End Select
                Case Else
                    Select Case lang
                        Case "1"
                            ' This list is passed in a working order, not sorted by code. "100"
                            ' comes first, and "011" comes after "013".
                            kbnUtil.setKbn("100", "ToDo", kbnDs)
                            kbnUtil.setKbn("005", "申込期限", kbnDs)
                            kbnUtil.setKbn("006", "入金期限", kbnDs)
                            ' Letter-prefixed codes appear only in this branch. A caller with an
                            ' "RT31" RT_CD never gets "A01", "H01", "H02", "P01" or "P02".
                            kbnUtil.setKbn("A01", "AIR 発券依頼", kbnDs)
                            ' Code "002" exists in both branches but carries a different label in
                            ' each, so the same stored code is displayed differently depending on
                            ' RT_CD.
                            kbnUtil.setKbn("002", "AIR 発券完了", kbnDs)
                            kbnUtil.setKbn("H01", "HOTEL 手配依頼", kbnDs)
                            kbnUtil.setKbn("H02", "HOTEL 手配完了", kbnDs)
                            kbnUtil.setKbn("P01", "OPTIONAL 手配依頼", kbnDs)
                            kbnUtil.setKbn("P02", "OPTIONAL 手配完了", kbnDs)
                            kbnUtil.setKbn("009", "リコンファーム", kbnDs)
                            kbnUtil.setKbn("010", "過剰入金", kbnDs)
                            kbnUtil.setKbn("012", "返金依頼", kbnDs)
                            kbnUtil.setKbn("013", "支払依頼", kbnDs)
                            kbnUtil.setKbn("011", "主催保険", kbnDs)
                            kbnUtil.setKbn("020", "顧客ファイナル依頼", kbnDs)
                            kbnUtil.setKbn("021", "顧客キャンセル依頼", kbnDs)
                            kbnUtil.setKbn("080", "営業タスク", kbnDs)
                            kbnUtil.setKbn("081", "チェック依頼", kbnDs)
                        Case "2"
                            kbnUtil.setKbn("100", "ToDo", kbnDs)
                            ' Codes "005" and "006" also get different English labels here than in
                            ' the RT31 branch.
                            kbnUtil.setKbn("005", "Deposit Limit", kbnDs)
                            kbnUtil.setKbn("006", "Payment Limit", kbnDs)
                            kbnUtil.setKbn("A01", "AIR FinalRequest", kbnDs)
                            kbnUtil.setKbn("002", "AIR Final", kbnDs)
                            kbnUtil.setKbn("H01", "HOTEL FinalRequest", kbnDs)
                            kbnUtil.setKbn("H02", "HOTEL Final", kbnDs)
                            kbnUtil.setKbn("P01", "OPTIONAL FinalRequest", kbnDs)
                            kbnUtil.setKbn("P02", "OPTIONAL Final", kbnDs)

                            kbnUtil.setKbn("009", "Reconfirm", kbnDs)
                            kbnUtil.setKbn("010", "Over Payment", kbnDs)
                            kbnUtil.setKbn("012", "Refund Req", kbnDs)
                            kbnUtil.setKbn("013", "Payment Req", kbnDs)
                            kbnUtil.setKbn("011", "Insurance", kbnDs)
                            kbnUtil.setKbn("020", "Client FN Req", kbnDs)
                            kbnUtil.setKbn("021", "Client CX Req", kbnDs)
                            kbnUtil.setKbn("080", "Sales Dept", kbnDs)
                            kbnUtil.setKbn("081", "Confirm Req", kbnDs)
                        Case "3"
                    End Select
            End Select

            Return kbnDs.KBN

        End Function

        ''' <summary>
        '''  国外区分6用
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setSHORI_KBN_6(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' All codes begin with "6". The "6W" group uses a third character running 1 to 9, then
            ' A to C, then X.
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                kbnUtil.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    ' The order passed is: trip items 601 to 605, the 6W group, then contact types
                    ' 690, 691, 692 and finally 699.
                    kbnUtil.setKbn("601", "旅行", kbnDs)
                    kbnUtil.setKbn("602", "航空券", kbnDs)
                    kbnUtil.setKbn("603", "ホテル", kbnDs)
                    kbnUtil.setKbn("604", "ランド", kbnDs)
                    kbnUtil.setKbn("605", "オプショナルツアー", kbnDs)
                    kbnUtil.setKbn("6W1", "挙式 (PKG)", kbnDs)
                    kbnUtil.setKbn("6W2", "挙式 (CEREMONY)", kbnDs)
                    kbnUtil.setKbn("6W3", "挙式 (RECEPTION)", kbnDs)
                    kbnUtil.setKbn("6W4", "挙式 (BEAUTY)", kbnDs)
                    kbnUtil.setKbn("6W5", "挙式 (FLOWER)", kbnDs)
                    kbnUtil.setKbn("6W6", "挙式 (PHOTO)", kbnDs)
                    kbnUtil.setKbn("6W7", "挙式 (ALBUM)", kbnDs)
                    kbnUtil.setKbn("6W8", "挙式 (MOVIE)", kbnDs)
                    kbnUtil.setKbn("6W9", "挙式 (TRN)", kbnDs)
                    kbnUtil.setKbn("6WA", "挙式 (GIFT)", kbnDs)
                    kbnUtil.setKbn("6WB", "挙式 (DRESS)", kbnDs)
                    kbnUtil.setKbn("6WC", "挙式 (BFG)", kbnDs)
                    kbnUtil.setKbn("6WX", "挙式 (OTHER)", kbnDs)
                    kbnUtil.setKbn("690", "アポ", kbnDs)
                    kbnUtil.setKbn("691", "メール", kbnDs)
                    kbnUtil.setKbn("692", "TEL", kbnDs)
                    kbnUtil.setKbn("699", "その他", kbnDs)
                Case "2"
                    ' lang "2" passes exactly the same Japanese labels as lang "1".
                    kbnUtil.setKbn("601", "旅行", kbnDs)
                    kbnUtil.setKbn("602", "航空券", kbnDs)
                    kbnUtil.setKbn("603", "ホテル", kbnDs)
                    kbnUtil.setKbn("604", "ランド", kbnDs)
                    kbnUtil.setKbn("605", "オプショナルツアー", kbnDs)
                    kbnUtil.setKbn("6W1", "挙式 (PKG)", kbnDs)
                    kbnUtil.setKbn("6W2", "挙式 (CEREMONY)", kbnDs)
                    kbnUtil.setKbn("6W3", "挙式 (RECEPTION)", kbnDs)
                    kbnUtil.setKbn("6W4", "挙式 (BEAUTY)", kbnDs)
                    kbnUtil.setKbn("6W5", "挙式 (FLOWER)", kbnDs)
                    kbnUtil.setKbn("6W6", "挙式 (PHOTO)", kbnDs)
                    kbnUtil.setKbn("6W7", "挙式 (ALBUM)", kbnDs)
                    kbnUtil.setKbn("6W8", "挙式 (MOVIE)", kbnDs)
                    kbnUtil.setKbn("6W9", "挙式 (TRN)", kbnDs)
                    kbnUtil.setKbn("6WA", "挙式 (GIFT)", kbnDs)
                    kbnUtil.setKbn("6WB", "挙式 (DRESS)", kbnDs)
                    kbnUtil.setKbn("6WC", "挙式 (BFG)", kbnDs)
                    kbnUtil.setKbn("6WX", "挙式 (OTHER)", kbnDs)
                    kbnUtil.setKbn("690", "アポ", kbnDs)
                    kbnUtil.setKbn("691", "メール", kbnDs)
                    kbnUtil.setKbn("692", "TEL", kbnDs)
                    kbnUtil.setKbn("699", "その他", kbnDs)
                ' lang "3" adds no coded entries.
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

        ''' <summary>
        '''  処理クラス
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setSHORI_CLASS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The codes run "1" to "6" in order.
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                kbnUtil.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    ' Labels 1 to 5 are the same in both languages. Only code "6" changes between
                    ' the Japanese and English text.
                    kbnUtil.setKbn("1", "ToDo", kbnDs)
                    kbnUtil.setKbn("2", "Air", kbnDs)
                    kbnUtil.setKbn("3", "Hotel", kbnDs)
                    kbnUtil.setKbn("4", "Option", kbnDs)
                    kbnUtil.setKbn("5", "Tour", kbnDs)
                    kbnUtil.setKbn("6", "顧客", kbnDs)
                Case "2"
                    kbnUtil.setKbn("1", "ToDo", kbnDs)
                    kbnUtil.setKbn("2", "Air", kbnDs)
                    kbnUtil.setKbn("3", "Hotel", kbnDs)
                    kbnUtil.setKbn("4", "Option", kbnDs)
                    kbnUtil.setKbn("5", "Tour", kbnDs)
                    kbnUtil.setKbn("6", "Client", kbnDs)
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

    End Class
End Namespace
