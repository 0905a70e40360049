' Builds status option lists whose labels equal their codes, picking the code set by RT_CD. Each
' function adds an optional blank first row when allflg is True and returns kbnDs.KBN. Unlike
' T017_RES_NAME_KBN, these functions discard setKbn's return value, so the result depends on
' setKbn adding rows to the kbnDs it receives.
Namespace kbn

Public Class T028_RES_OPTION_KBN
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
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Dim dt = kbnUtil.setKbn("", "", kbnDs)
        End If

        Select Case RT_CD
            ' "WTB" adds OR between RQ and OK, giving six codes; every other RT_CD gets five.
            Case "WTB"
                '選択肢準備
                Call kbnUtil.setKbn("NA", "NA", kbnDs)
                Call kbnUtil.setKbn("RQ", "RQ", kbnDs)
                Call kbnUtil.setKbn("OR", "OR", kbnDs)
                Call kbnUtil.setKbn("OK", "OK", kbnDs)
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
    ''' クライアントステータス区分セット
    ''' </summary>
    ''' <param name="RT_CD">会社コード区分</param>
    ''' <returns>選択肢</returns>
    Public Function setCLIENT_STS(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        Dim kbnDs As New KbnDataSet

        '選択肢に【全て】を入れる
        If allflg = True Then
            Dim dt = kbnUtil.setKbn("", "", kbnDs)
        End If

        Select Case RT_CD
            ' "RT31" and the default branch add the same five codes; only RQ and OK swap places,
            ' so for RT31 OK is passed second.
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

End Class
End Namespace
