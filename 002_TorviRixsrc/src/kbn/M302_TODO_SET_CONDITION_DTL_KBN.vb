Imports TorviRix.src.util

Namespace kbn
Public Class M302_TODO_SET_CONDITION_DTL_KBN

    Dim kbnUtil As New SetKbnUtil

    Public Function setDAY_SETTING_CONDITION(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Pairs go to setKbn in the order 1, 4, 5, 2, 3, 6 rather than by code; M316's
                ' setDAY_SETTING_CONDITIONS begins with this same sequence and adds more codes.
                dt = kbnUtil.setKbn("1", "予約後", dt)
                dt = kbnUtil.setKbn("4", "受注後", dt)
                dt = kbnUtil.setKbn("5", "申込金請求書発行後", dt)
                dt = kbnUtil.setKbn("2", "出発前", dt)
                dt = kbnUtil.setKbn("3", "出発後", dt)
                dt = kbnUtil.setKbn("6", "挙式受注後", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "予約後", dt)
                dt = kbnUtil.setKbn("4", "受注後", dt)
                dt = kbnUtil.setKbn("5", "申込金請求書発行後", dt)
                dt = kbnUtil.setKbn("2", "出発前", dt)
                dt = kbnUtil.setKbn("3", "出発後", dt)
                dt = kbnUtil.setKbn("6", "挙式受注後", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function
    Public Function setEXEC_PLAN_DEPARTMENT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Code 1 selects a fixed value and 2 the department of the person in charge;
                ' setEXEC_PLAN_EMP_KBN follows the same pattern, with 2 meaning the person in
                ' charge.
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者の部門", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者の部門", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function
    Public Function setEXEC_PLAN_EMP_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
