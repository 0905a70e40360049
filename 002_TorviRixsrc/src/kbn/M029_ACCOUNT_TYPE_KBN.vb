' Supplies the option list for the tax classification of an account type as a
' KbnDataSet.KBNDataTable. It follows the same build pattern as the other classification classes:
' an optional blank pair when allflg is True, then fixed code/label pairs for lang "1" (Japanese)
' or "2" (English), each passed through the shared kbnUtil.setKbn.
Namespace kbn
''' <summary>
''' M029_ACCOUNT_TYPE_KBNクラス
''' </summary>
''' <remarks></remarks>
Public Class M029_ACCOUNT_TYPE_KBN

    ''' <summary>共通区分設定処理クラス</summary>
    Private kbnUtil As New util.SetKbnUtil
    ''' <summary>
    ''' TAX_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>TAX_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function setTAX_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Pairs are passed in code order 1, 5, 2, 3, 4, so code "5" sits second and the two taxed
        ' variants are adjacent. Anything that maps codes to labels must look up by code, not by
        ' position.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "課税 (内税)", ret)
                ret = kbnUtil.setKbn("5", "課税 (外税)", ret)
                ret = kbnUtil.setKbn("2", "非課税", ret)
                ret = kbnUtil.setKbn("3", "免税", ret)
                ret = kbnUtil.setKbn("4", "対象外", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "TaxIncluded", ret)
                ret = kbnUtil.setKbn("5", "TaxExluded", ret)
                ret = kbnUtil.setKbn("2", "TaxFee", ret)
                ret = kbnUtil.setKbn("3", "DutyFree", ret)
                ret = kbnUtil.setKbn("4", "None", ret)

            Case "3"

        End Select
        ' lang "3" or an unlisted value yields only the optional blank row.
        setTAX_KBN = ret.KBN

    End Function

End Class
End Namespace
