' Supplies two code/label lists for accounting slip locking. setSLIP_KBN lists the slip kinds and
' setOF_DATE_KBN lists which date the lock is based on. Each method creates its own KbnDataSet,
' optionally passes a blank pair first when allflg is True, and adds the coded pairs for lang "1"
' (Japanese) or "2" (English). It then returns the KBN table. Here, too, the return value of
' setKbn is not assigned back to kbnDs.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn
    Public Class T071_RES_ACCOUNTING_SLIP_LOCK_KBN
        ''' <summary>
        ''' Shared by both methods. Neither method keeps list data in it between calls.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' 
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setSLIP_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Codes "01" to "05" are two-character strings and keep their leading zero.
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                ' The blank pair is passed only when allflg is True, and before any coded pair.
                kbnUtil.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    kbnUtil.setKbn("01", "売上", kbnDs)
                    kbnUtil.setKbn("02", "仕入", kbnDs)
                    kbnUtil.setKbn("03", "入金", kbnDs)
                    kbnUtil.setKbn("04", "支払", kbnDs)
                    kbnUtil.setKbn("05", "受注", kbnDs)
                Case "2"
                    kbnUtil.setKbn("01", "SALES", kbnDs)
                    kbnUtil.setKbn("02", "PURCH", kbnDs)
                    kbnUtil.setKbn("03", "RECEIPT", kbnDs)
                    kbnUtil.setKbn("04", "PAY", kbnDs)
                    kbnUtil.setKbn("05", "ORDER", kbnDs)
                ' lang "3", or any other unmatched value, leaves only the optional blank entry.
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

        ''' <summary>
        ''' 
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setOF_DATE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Codes "01" and "02" select the departure date or the reservation date, as the labels
            ' show.
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                kbnUtil.setKbn("", "", kbnDs)
            End If

            Select Case lang
                Case "1"
                    kbnUtil.setKbn("01", "出発日", kbnDs)
                    kbnUtil.setKbn("02", "予約日", kbnDs)
                Case "2"
                    kbnUtil.setKbn("01", "DEP DATE", kbnDs)
                    kbnUtil.setKbn("02", "RES DATE", kbnDs)
                ' lang "3" adds no coded entries.
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

    End Class
End Namespace
