' Supplies the code/label list for the package additional-price type. setADD_TYPE adds a blank
' entry when allflg is True, then codes "1" and "2" with Japanese labels for lang "1" or English
' labels for lang "2", and returns the KBN table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn

    ''' <summary>
    ''' パッケージ区分
    ''' </summary>
    Public Class M061_PACKAGE_ADD_PRICE_KBN

        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' 区分
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setADD_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim kbnDs As New KbnDataSet
            ' The blank code and label are passed before any coded entry.
            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If
            Select Case lang
                Case "1"
                    kbnDs = kbnUtil.setKbn("1", "通常", kbnDs)
                    kbnDs = kbnUtil.setKbn("2", "原価", kbnDs)
                Case "2"
                    kbnDs = kbnUtil.setKbn("1", "NORMAL", kbnDs)
                    kbnDs = kbnUtil.setKbn("2", "COST", kbnDs)
                ' lang "3", or any value not matched, adds no coded entries.
                Case "3"
            End Select
            Return kbnDs.KBN
        End Function
    End Class
End Namespace
