' Supplies the business-type list for per-company service information. SetAPP_KBN_KBN adds an
' optional blank entry, then codes "1" to "3" with Japanese labels only when lang is "1", and
' returns the KBN table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn

    ''' <summary>
    ''' 個別サービス会社情報　区分
    ''' </summary>
    Public Class T108_RT_INFO_KBN

        ''' <summary>
        ''' Each instance owns its own helper.
        ''' </summary>
        Private _kbn As New SetKbnUtil

        ''' <summary>
        ''' 取引区分
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function SetAPP_KBN_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim kbnDs As New KbnDataSet
            '全てオプション
            If allflg Then
                ' The blank pair is passed first and only when allflg is True.
                kbnDs = _kbn.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    kbnDs = _kbn.setKbn("1", "サプライヤー", kbnDs)
                    kbnDs = _kbn.setKbn("2", "アージェント", kbnDs)
                    kbnDs = _kbn.setKbn("3", "アフィリエイト", kbnDs)
                ' lang "2" and "3" add no business types.
                Case "2"
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

    End Class
End Namespace
