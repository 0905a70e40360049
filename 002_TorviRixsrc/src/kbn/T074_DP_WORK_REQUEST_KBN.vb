' Supplies the valid/invalid flag list. setVALIDITY_FLG adds an optional blank entry, then "1"
' (valid) followed by "0" (invalid), labelled by lang, and returns the KBN table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn
    Public Class T074_DP_WORK_REQUEST_KBN
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' 
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setVALIDITY_FLG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    ' "1" is passed before "0", the reverse of numeric order.
                    kbnDs = kbnUtil.setKbn("1", "有効", kbnDs)
                    kbnDs = kbnUtil.setKbn("0", "無効", kbnDs)
                Case "2"
                    kbnDs = kbnUtil.setKbn("1", "VALID", kbnDs)
                    kbnDs = kbnUtil.setKbn("0", "INVALID", kbnDs)
                ' lang "3", or any other value, adds no flag entries.
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

    End Class
End Namespace
