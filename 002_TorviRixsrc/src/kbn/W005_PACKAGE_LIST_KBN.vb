' Supplies the list of ways a package list entry can be created. setCREATE_KBN adds an optional
' blank entry, then codes "01" to "06" in order. Labels are Japanese for lang "1" and English for
' lang "2", and lang "3" adds nothing. It returns the KBN table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn

    ''' <summary>
    ''' パッケージリスト
    ''' </summary>
    Public Class W005_PACKAGE_LIST_KBN

        ''' <summary>
        ''' Each instance owns its own helper.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' 区分
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setCREATE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Codes "01" to "03" group by hotel class, area or landmark. "04" and "05" are the two
            ' recommended-hotel sources, and "06" is the company's own creation, as the labels
            ' show.
            Dim kbnDs As New KbnDataSet
            ' The blank pair is passed first and only when allflg is True.
            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If
            Select Case lang
                Case "1"
                    kbnDs = kbnUtil.setKbn("01", "ホテルクラス", kbnDs)
                    kbnDs = kbnUtil.setKbn("02", "地区", kbnDs)
                    kbnDs = kbnUtil.setKbn("03", "ランドマーク", kbnDs)
                    ' The "(TRank 1-50)" text is kept the same in both languages.
                    kbnDs = kbnUtil.setKbn("04", "おすすめホテル (TRank 1-50)", kbnDs)
                    kbnDs = kbnUtil.setKbn("05", "おすすめホテル (自社ホテル)", kbnDs)
                    kbnDs = kbnUtil.setKbn("06", "自社生成", kbnDs)
                Case "2"
                    kbnDs = kbnUtil.setKbn("01", "HOTEL CLASS", kbnDs)
                    kbnDs = kbnUtil.setKbn("02", "AREA", kbnDs)
                    kbnDs = kbnUtil.setKbn("03", "LANDMARK", kbnDs)
                    kbnDs = kbnUtil.setKbn("04", "RECOMEND HOTEL (TRank 1-50)", kbnDs)
                    kbnDs = kbnUtil.setKbn("05", "RECOMEND HOTEL (OWN HOTEL)", kbnDs)
                    kbnDs = kbnUtil.setKbn("06", "OWN CREATE", kbnDs)
                ' lang "3", or any other unmatched value, leaves only the optional blank entry.
                Case "3"
            End Select
            Return kbnDs.KBN
        End Function
    End Class
End Namespace
