' Builds fixed code-and-label lists and returns each as a KbnDataSet.KBN table. Each function
' starts from a new KbnDataSet and adds a blank first row when allflg is True. It then passes
' fixed pairs to the shared SetKbnUtil and assigns the returned dataset back to kbnDs each time.
' Three lists choose their labels by lang: "1" gives Japanese and "2" gives English. The title
' list branches on RT_CD instead.
Imports System.Web

Namespace kbn

Public Class T017_RES_NAME_KBN
    ''' <summary>
    ''' 区分セットユーティリティ
    ''' </summary>
    Dim kbnUtil As New TorviRix.src.util.SetKbnUtil()

    ''' <summary>
    ''' Codes 0 and 1 only. For lang "3" or any other value, the table holds just the blank row when
    ''' allflg is True, or is empty otherwise.
    ''' </summary>
    Public Function setENTRY_STS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            ' The blank row is the first call to setKbn, before the branch below.
            kbnDs = kbnUtil.setKbn("", "", kbnDs)
        End If

        Select Case lang
            Case "1"
                '選択肢準備
                kbnDs = kbnUtil.setKbn("0", ("未"), kbnDs)
                kbnDs = kbnUtil.setKbn("1", ("済"), kbnDs)

            Case "2"
                '選択肢準備
                kbnDs = kbnUtil.setKbn("0", ("None"), kbnDs)
                kbnDs = kbnUtil.setKbn("1", ("Done"), kbnDs)

            Case "3"
        End Select

        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' 立場キー
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <returns></returns>
    Public Function setSTATUS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            kbnDs = kbnUtil.setKbn("", "", kbnDs)
        End If

        Select Case lang
            Case "1"
                '選択肢準備
                kbnDs = kbnUtil.setKbn("01", ("OK"), kbnDs)
                kbnDs = kbnUtil.setKbn("02", ("RQ"), kbnDs)
                kbnDs = kbnUtil.setKbn("03", ("WT"), kbnDs)
                kbnDs = kbnUtil.setKbn("04", ("CX"), kbnDs)
                ' Code 06 is passed to setKbn before 05 in both branches, so these calls do not
                ' follow code order.
                kbnDs = kbnUtil.setKbn("06", ("ET"), kbnDs)
                kbnDs = kbnUtil.setKbn("05", ("仮予"), kbnDs)

            Case "2"
                '選択肢準備
                kbnDs = kbnUtil.setKbn("01", "OK", kbnDs)
                kbnDs = kbnUtil.setKbn("02", "RQ", kbnDs)
                kbnDs = kbnUtil.setKbn("03", "WT", kbnDs)
                kbnDs = kbnUtil.setKbn("04", "CX", kbnDs)
                kbnDs = kbnUtil.setKbn("06", "ET", kbnDs)
                kbnDs = kbnUtil.setKbn("05", "PRE-RES", kbnDs)

            Case "3"
        End Select

        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' Takes no lang argument and branches on RT_CD. "ATR" gets five titles ending in code OTH,
    ''' whose label is OTHER; any other RT_CD, including Nothing, gets seven titles.
    ''' </summary>
    Public Function setTITLE(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            kbnDs = kbnUtil.setKbn("", "", kbnDs)
        End If

        Select Case RT_CD
            Case "ATR"
                '選択肢準備
                kbnDs = kbnUtil.setKbn("MR", "MR", kbnDs)
                kbnDs = kbnUtil.setKbn("MS", "MS", kbnDs)

                kbnDs = kbnUtil.setKbn("MSTR", "MSTR", kbnDs)
                kbnDs = kbnUtil.setKbn("MISS", "MISS", kbnDs)
                kbnDs = kbnUtil.setKbn("OTH", "OTHER", kbnDs)
            Case Else
                '選択肢準備
                kbnDs = kbnUtil.setKbn("MR", "MR", kbnDs)
                kbnDs = kbnUtil.setKbn("MS", "MS", kbnDs)

                kbnDs = kbnUtil.setKbn("MSTR", "MSTR", kbnDs)
                kbnDs = kbnUtil.setKbn("MISS", "MISS", kbnDs)
                kbnDs = kbnUtil.setKbn("MRS", "MRS", kbnDs)

                kbnDs = kbnUtil.setKbn("DR", "DR", kbnDs)
                kbnDs = kbnUtil.setKbn("PROF", "PROF", kbnDs)
        End Select


        Return kbnDs.KBN
    End Function

    ''' <summary>
    ''' Codes 01 to 04 are the same in both languages. Any lang other than "1" or "2" adds nothing
    ''' beyond the optional blank row.
    ''' </summary>
    Public Function setINSURANCE_JOIN_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            kbnDs = kbnUtil.setKbn("", "", kbnDs)
        End If

        Select Case lang
            Case "1"
                '選択肢準備
                kbnDs = kbnUtil.setKbn("01", "加入する", kbnDs)
                kbnDs = kbnUtil.setKbn("02", "加入する (他社)", kbnDs)
                kbnDs = kbnUtil.setKbn("03", "加入済み", kbnDs)
                kbnDs = kbnUtil.setKbn("04", "加入しない", kbnDs)

            Case "2"
                '選択肢準備
                kbnDs = kbnUtil.setKbn("01", "JOIN", kbnDs)
                kbnDs = kbnUtil.setKbn("02", "JOIN (OTHER INSURANCE)", kbnDs)
                kbnDs = kbnUtil.setKbn("03", "JOINED", kbnDs)
                kbnDs = kbnUtil.setKbn("04", "NOT JOIN", kbnDs)

            Case "3"
        End Select

        Return kbnDs.KBN
    End Function

End Class
End Namespace
