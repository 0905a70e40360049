' Builds the code/label lists for several employee settings. Each method creates a fresh
' KbnDataSet, passes code/label pairs to SetKbnUtil.setKbn one at a time and returns the dataset's
' KBN table. lang picks the label text: "1" gives Japanese and "2" gives English; in most methods
' any other value adds no coded entries. setAUTHORITY_KBN also narrows its list by the
' AUTHORITY_KBN it is given. The methods share only the kbnUtil helper and keep no state between
' calls, so they can be called in any order.
Imports TorviRix.src.util
Imports Newtonsoft.Json
Imports System.Web

Namespace kbn
    Public Class M012_RT_EMP_KBN
        ''' <summary>
        ''' One helper per instance, used by every method of the class to add each code/label pair
        ''' to the dataset being built.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil

        ''' <summary>
        ''' 
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setAUTHORITY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal AUTHORITY_KBN As String, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The result depends on AUTHORITY_KBN. With "" or "1" the codes are 1, 2 and 3, plus a
            ' blank entry first when allflg is True. With "2" the codes are 2 and 3, and allflg
            ' adds nothing. Any other value gives only code 3. For example, AUTHORITY_KBN "2" with
            ' lang "2" passes ("2", "DEPT") and then the fixed ("3", "自担当のみ").
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                ' The blank entry is offered only to callers whose own level is "" or "1". For
                ' other levels allflg is ignored.
                Select Case AUTHORITY_KBN
                    Case "", "1"
                        kbnDs = kbnUtil.setKbn("", "", kbnDs)
                    Case Else
                End Select
            End If

            ' Code "1" is added only for "" or "1", and only when lang is "1" or "2". Any other
            ' lang skips it.
            Select Case AUTHORITY_KBN
                Case "", "1"
                    Select Case lang
                        Case "1"
                            kbnDs = kbnUtil.setKbn("1", "全社", kbnDs)
                        Case "2"
                            kbnDs = kbnUtil.setKbn("1", "ALL", kbnDs)
                    End Select
                Case Else
            End Select

            ' Code "2" is offered to levels "", "1" and "2", so level "2" can still see its own
            ' tier.
            Select Case AUTHORITY_KBN
                Case "", "1", "2"
                    Select Case lang
                        Case "1"
                            kbnDs = kbnUtil.setKbn("2", "部門", kbnDs)
                        Case "2"
                            kbnDs = kbnUtil.setKbn("2", "DEPT", kbnDs)
                    End Select
                Case Else
            End Select

            '担当は固定
            kbnDs = kbnUtil.setKbn("3", "自担当のみ", kbnDs)

            ' The code "3" label above is always the Japanese text, whatever lang is.
            Return kbnDs.KBN

        End Function

        ''' <summary>
        ''' モノ稟議
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setGOODS_APPROVAL_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If

            ' lang "3", or any value not listed, adds no coded entries. The result then holds at
            ' most the blank entry.
            Select Case lang
                Case "1"
                    kbnDs = kbnUtil.setKbn("0", "不可", kbnDs)
                    kbnDs = kbnUtil.setKbn("1", "可", kbnDs)
                Case "2"
                    kbnDs = kbnUtil.setKbn("0", "None", kbnDs)
                    kbnDs = kbnUtil.setKbn("1", "Yes", kbnDs)
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

        ''' <summary>
        ''' パスワード失効時
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function setPASSWORD_LOSE_FLG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If

            ' Codes are "0" and "1", in that order. Only the label text changes with lang.
            Select Case lang
                Case "1"
                    kbnDs = kbnUtil.setKbn("0", "失効していない", kbnDs)
                    kbnDs = kbnUtil.setKbn("1", "失効している", kbnDs)
                Case "2"
                    kbnDs = kbnUtil.setKbn("0", "NOT LOSE", kbnDs)
                    kbnDs = kbnUtil.setKbn("1", "LOSE", kbnDs)
                Case "3"
            End Select

            Return kbnDs.KBN

        End Function

        ''' <summary>
        ''' 仕入の編集許可
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang">言語</param>
        ''' <returns></returns>
        Public Function SetSLIP_AUTHORITY(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim kbnDs As New KbnDataSet

            '全てオプション
            If allflg Then
                kbnDs = kbnUtil.setKbn("", "", kbnDs)
            End If

            ' Only lang "1" adds the single code "1". For "2" and "3" the list is empty unless
            ' allflg added the blank entry.
            Select Case lang
                Case "1"
                    kbnDs = kbnUtil.setKbn("1", "支払済の変更可 (入金・支払)", kbnDs)
                Case "2"
                Case "3"
            End Select
            Return kbnDs.KBN

        End Function

    End Class
End Namespace
