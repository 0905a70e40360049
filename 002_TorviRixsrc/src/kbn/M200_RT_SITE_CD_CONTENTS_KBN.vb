' Builds the list of content types as a KbnDataSet table of code and label pairs. Each entry is
' added through SetKbnUtil.setKbn, and the result is assigned back to kbndr, so each call builds
' on the last one's result. When allflg is True, a blank code and label entry goes in before the
' rest. Lang "1" and "2" add the same fifteen Japanese-labelled entries, and any other lang value
' adds nothing further.
Imports TorviRix.src.util
Namespace kbn
Public Class M200_RT_SITE_CD_CONTENTS_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil
    Function setCONTENTS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                ' Calls run out of numeric code order: 09, 15 and 10 come after 03, and 14 comes
                ' after 06. When inserting a code, choose its position among these calls, and
                ' repeat the change in the lang "2" branch so the two lists stay identical.
                kbndr = kbnUtil.setKbn("01", "サイト", kbndr)
                kbndr = kbnUtil.setKbn("02", "求人", kbndr)
                kbndr = kbnUtil.setKbn("03", "予約確認書", kbndr)
                kbndr = kbnUtil.setKbn("09", "請求書", kbndr)
                kbndr = kbnUtil.setKbn("15", "請求書 (適格事業者登録番号)", kbndr)
                kbndr = kbnUtil.setKbn("10", "予約確認書兼請求書", kbndr)
                kbndr = kbnUtil.setKbn("04", "日程表", kbndr)
                kbndr = kbnUtil.setKbn("05", "見積書", kbndr)
                kbndr = kbnUtil.setKbn("06", "領収書", kbndr)
                kbndr = kbnUtil.setKbn("14", "領収書 (印紙税申告納付)", kbndr)
                kbndr = kbnUtil.setKbn("07", "ホテルバウチャー", kbndr)
                kbndr = kbnUtil.setKbn("08", "オプショナルバウチャー", kbndr)
                kbndr = kbnUtil.setKbn("11", "レターヘッド・固定 (上)", kbndr)
                kbndr = kbnUtil.setKbn("12", "レターヘッド・初期設定", kbndr)
                kbndr = kbnUtil.setKbn("13", "レターヘッド・固定 (下)", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("01", "サイト", kbndr)
                kbndr = kbnUtil.setKbn("02", "求人", kbndr)
                kbndr = kbnUtil.setKbn("03", "予約確認書", kbndr)
                kbndr = kbnUtil.setKbn("09", "請求書", kbndr)
                kbndr = kbnUtil.setKbn("15", "請求書 (適格事業者登録番号)", kbndr)
                kbndr = kbnUtil.setKbn("10", "予約確認書兼請求書", kbndr)
                kbndr = kbnUtil.setKbn("04", "日程表", kbndr)
                kbndr = kbnUtil.setKbn("05", "見積書", kbndr)
                kbndr = kbnUtil.setKbn("06", "領収書", kbndr)
                kbndr = kbnUtil.setKbn("14", "領収書 (印紙税申告納付)", kbndr)
                kbndr = kbnUtil.setKbn("07", "ホテルバウチャー", kbndr)
                kbndr = kbnUtil.setKbn("08", "オプショナルバウチャー", kbndr)
                kbndr = kbnUtil.setKbn("11", "レターヘッド・固定 (上)", kbndr)
                kbndr = kbnUtil.setKbn("12", "レターヘッド・初期設定", kbndr)
                kbndr = kbnUtil.setKbn("13", "レターヘッド・固定 (下)", kbndr)
            Case "3"
        End Select


        Return kbndr.KBN

    End Function
End Class
End Namespace
