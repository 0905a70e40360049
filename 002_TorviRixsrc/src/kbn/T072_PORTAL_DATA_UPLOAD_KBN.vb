' Supplies the processing-status list for portal data uploads. setSHORI_STS adds an optional blank
' entry, then four status codes "01" to "04", with Japanese labels for lang "1" or English labels
' for lang "2", and returns the KBN table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn
    Public Class T072_PORTAL_DATA_UPLOAD_KBN
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' 
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setSHORI_STS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                ' The blank entry comes first and only when allflg is True.
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    kbnDs = kbnUtil.setKbn("01", "未処理", kbnDs)
                    kbnDs = kbnUtil.setKbn("02", "処理中", kbnDs)
                    ' Codes "03" and "04" use the same labels in both languages.
                    kbnDs = kbnUtil.setKbn("03", "OK", kbnDs)
                    kbnDs = kbnUtil.setKbn("04", "NG", kbnDs)
                Case "2"
                    kbnDs = kbnUtil.setKbn("01", "UNMANAGE", kbnDs)
                    kbnDs = kbnUtil.setKbn("02", "MANAGING", kbnDs)
                    kbnDs = kbnUtil.setKbn("03", "OK", kbnDs)
                    kbnDs = kbnUtil.setKbn("04", "NG", kbnDs)
                ' lang "3" adds no statuses.
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

    End Class
End Namespace
