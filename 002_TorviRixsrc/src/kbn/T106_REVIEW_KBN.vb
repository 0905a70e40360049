' Supplies the public/private list for reviews. SetPUBLIC_FLG_KBN adds an optional blank entry,
' then codes "0" and "1" only for lang "1", and returns the KBN table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn

    ''' <summary>
    ''' 口コミ用区分
    ''' </summary>
    Public Class T106_REVIEW_KBN

        ''' <summary>
        ''' Each instance owns its own helper.
        ''' </summary>
        Private _kbn As New SetKbnUtil

        ''' <summary>
        ''' 公開非公開
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function SetPUBLIC_FLG_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim kbnDs As New KbnDataSet
            '全てオプション
            If allflg Then
                kbnDs = _kbn.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    ' Code "0" means public and "1" means private, as the labels show.
                    kbnDs = _kbn.setKbn("0", "公開", kbnDs)
                    kbnDs = _kbn.setKbn("1", "非公開", kbnDs)
                ' lang "2" and "3" add no coded entries, so the list then holds only the optional
                ' blank entry.
                Case "2"
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

    End Class
End Namespace
