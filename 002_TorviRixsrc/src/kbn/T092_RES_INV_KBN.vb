' Supplies the status list for reservation invoices. SetSTS passes codes "1" to "5" in order,
' drops code "4" for one specific RT_CD, and returns the KBN table.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn

    Public Class T092_RES_INV_KBN
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' lang is tested with Equals, so a Nothing lang raises a NullReferenceException. lang "2"
        ''' passes the same Japanese labels as "1", and "3" adds nothing.
        ''' </summary>
        Public Function SetSTS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim kbnDs As New KbnDataSet

            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If

            If lang.Equals("1") Then

                kbnDs = kbnUtil.setKbn("1", "未確定", kbnDs)
                kbnDs = kbnUtil.setKbn("2", "確定", kbnDs)
                kbnDs = kbnUtil.setKbn("3", "請求済", kbnDs)

                ' With RT_CD "NTABTM" the list skips from "3" to "5". Every other RT_CD, including
                ' an empty one, keeps "4".
                Select Case RT_CD
                    Case "NTABTM"
                    Case Else
                        kbnDs = kbnUtil.setKbn("4", "入金済", kbnDs)
                End Select

                kbnDs = kbnUtil.setKbn("5", "取消", kbnDs)

            ElseIf lang.Equals("2") Then

                kbnDs = kbnUtil.setKbn("1", "未確定", kbnDs)
                kbnDs = kbnUtil.setKbn("2", "確定", kbnDs)
                kbnDs = kbnUtil.setKbn("3", "請求済", kbnDs)

                Select Case RT_CD
                    Case "NTABTM"
                    Case Else
                        kbnDs = kbnUtil.setKbn("4", "入金済", kbnDs)
                End Select

                ' Code "5" is added last in every language branch that adds codes.
                kbnDs = kbnUtil.setKbn("5", "取消", kbnDs)

            ElseIf lang.Equals("3") Then

            End If

            Return kbnDs.KBN

        End Function

    End Class
End Namespace
