' Builds a choice list of usage status: an optional blank entry first, then "あり" with value 1 and
' "なし" with value 0, in that order.
Imports TorviRix.src.util
Imports TorviRix.src.util.DBUtil

Namespace util
Partial Public Class SetKbn

#Region "コードその１"
    ''' <summary>
    ''' ※移設（2022.07.20）
    ''' 使用状況あり／なしのリストを作成する
    ''' </summary>
    ''' <param name="RT_CD">ルートコード</param>
    ''' <param name="allflg">選択できる一覧として追加すればtrue</param>
    Public Function setARI_NASHI(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable

        Dim dsKbn As New KbnDataSet()

        ' When allflg is True, a blank row leads, giving three rows instead of two.
        If allflg = True Then
            dsKbn = _kbn.setKbn("", "", dsKbn)
        End If

        ''使用する
        dsKbn = _kbn.setKbn("1", "あり", dsKbn)

        '使用しない
        dsKbn = _kbn.setKbn("0", "なし", dsKbn)

        Return dsKbn.KBN

    End Function
#End Region



End Class
End Namespace
