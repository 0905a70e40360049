' Supplies the list of sections a reservation comment title can come from. SetTITLE_KBN adds an
' optional blank entry, then seventeen codes: "00" to "15" in order, then "99". It returns the KBN
' table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn

    Public Class T111_RES_COMMENT_KBN

        ''' <summary>
        ''' Each instance owns its own helper.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' タイトルの元
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function SetTITLE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The codes are two-character strings. "00" is the header, "99" is the footer, and
            ' "01" to "15" are the sections between them, as the Japanese labels show.
            Dim kbnDs As New KbnDataSet
            ' When allflg is True, the blank pair is passed before "00".
            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If
            ' Unlike the other lists in this namespace, any lang other than "1" still gets
            ' entries. The Case Else branch passes exactly the same codes and Japanese labels, so
            ' lang "2", "3", an empty string or an unknown value all produce the same list as "1".
            Select Case lang
                Case "1"
                    kbnDs = kbnUtil.setKbn("00", "ヘッダー", kbnDs)
                    kbnDs = kbnUtil.setKbn("01", "代表者", kbnDs)
                    kbnDs = kbnUtil.setKbn("02", "旅客", kbnDs)
                    kbnDs = kbnUtil.setKbn("03", "ツアー", kbnDs)
                    kbnDs = kbnUtil.setKbn("04", "航空券", kbnDs)
                    kbnDs = kbnUtil.setKbn("05", "ホテル", kbnDs)
                    kbnDs = kbnUtil.setKbn("06", "オプション", kbnDs)
                    kbnDs = kbnUtil.setKbn("07", "日程", kbnDs)
                    kbnDs = kbnUtil.setKbn("08", "書類", kbnDs)
                    kbnDs = kbnUtil.setKbn("09", "料金", kbnDs)
                    kbnDs = kbnUtil.setKbn("10", "入金", kbnDs)
                    kbnDs = kbnUtil.setKbn("11", "支払方法", kbnDs)
                    kbnDs = kbnUtil.setKbn("12", "キャンセル条件", kbnDs)
                    kbnDs = kbnUtil.setKbn("13", "販売店情報", kbnDs)
                    kbnDs = kbnUtil.setKbn("14", "付帯", kbnDs)
                    kbnDs = kbnUtil.setKbn("15", "備考", kbnDs)
                    ' "99" is passed last, after "15", so it follows the numbered sections.
                    kbnDs = kbnUtil.setKbn("99", "フッター", kbnDs)
                Case Else
                    kbnDs = kbnUtil.setKbn("00", "ヘッダー", kbnDs)
                    kbnDs = kbnUtil.setKbn("01", "代表者", kbnDs)
                    kbnDs = kbnUtil.setKbn("02", "旅客", kbnDs)
                    kbnDs = kbnUtil.setKbn("03", "ツアー", kbnDs)
                    kbnDs = kbnUtil.setKbn("04", "航空券", kbnDs)
                    kbnDs = kbnUtil.setKbn("05", "ホテル", kbnDs)
                    kbnDs = kbnUtil.setKbn("06", "オプション", kbnDs)
                    kbnDs = kbnUtil.setKbn("07", "日程", kbnDs)
                    kbnDs = kbnUtil.setKbn("08", "書類", kbnDs)
                    kbnDs = kbnUtil.setKbn("09", "料金", kbnDs)
                    kbnDs = kbnUtil.setKbn("10", "入金", kbnDs)
                    kbnDs = kbnUtil.setKbn("11", "支払方法", kbnDs)
                    kbnDs = kbnUtil.setKbn("12", "キャンセル条件", kbnDs)
                    kbnDs = kbnUtil.setKbn("13", "販売店情報", kbnDs)
                    kbnDs = kbnUtil.setKbn("14", "付帯", kbnDs)
                    kbnDs = kbnUtil.setKbn("15", "備考", kbnDs)
                    kbnDs = kbnUtil.setKbn("99", "フッター", kbnDs)
            End Select
            Return kbnDs.KBN
        End Function

    End Class
End Namespace
