Imports TorviRix.src.util

Namespace kbn
Public Class M316_TODO_SHORI_KBN_KBN
    ''' <summary>
    ''' Created with the instance and used by all seven methods; each method declares its own
    ''' dataset, so none is kept between calls.
    ''' </summary>
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' 発生条件
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function setDAY_SETTING_CONDITIONS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        ' The empty-string pair is sent before any coded pair; when allflg is False only the
        ' lang-driven pairs are sent.
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("1", "予約後", dt)
                dt = kbnUtil.setKbn("4", "受注後", dt)
                dt = kbnUtil.setKbn("5", "申込金請求書発行後", dt)
                dt = kbnUtil.setKbn("9", "出案送信後", dt)
                dt = kbnUtil.setKbn("2", "出発前", dt)
                dt = kbnUtil.setKbn("3", "出発後", dt)
                dt = kbnUtil.setKbn("13", "帰国前", dt)
                dt = kbnUtil.setKbn("14", "帰国後", dt)
                dt = kbnUtil.setKbn("12", "CXL発生日", dt)
                dt = kbnUtil.setKbn("6", "挙式受注後", dt)
                dt = kbnUtil.setKbn("7", "顧客の変更", dt)
                dt = kbnUtil.setKbn("8", "付帯サービス", dt)
                dt = kbnUtil.setKbn("10", "ToDo完了後", dt)
            Case "2"
                ' Lang "2" repeats the lang "1" list exactly, Japanese labels included, so an edit
                ' to one branch must be copied to the other to keep them equal.
                dt = kbnUtil.setKbn("1", "予約後", dt)
                dt = kbnUtil.setKbn("4", "受注後", dt)
                dt = kbnUtil.setKbn("5", "申込金請求書発行後", dt)
                dt = kbnUtil.setKbn("9", "出案送信後", dt)
                dt = kbnUtil.setKbn("2", "出発前", dt)
                dt = kbnUtil.setKbn("3", "出発後", dt)
                dt = kbnUtil.setKbn("13", "帰国前", dt)
                dt = kbnUtil.setKbn("14", "帰国後", dt)
                dt = kbnUtil.setKbn("12", "CXL発生日", dt)
                dt = kbnUtil.setKbn("6", "挙式受注後", dt)
                dt = kbnUtil.setKbn("7", "顧客の変更", dt)
                dt = kbnUtil.setKbn("8", "付帯サービス", dt)
                dt = kbnUtil.setKbn("10", "ToDo完了後", dt)
            ' Lang "3" adds no trigger codes, so the result then holds at most what the allflg
            ' call produced.
            Case "3"

        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' 実行予定部門区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function setEXEC_PLAN_DEPARTMENT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Code 1 picks a fixed value and 2 the department of the person in charge;
                ' setEXEC_DEPARTMENT_KBN sends the same pairs but keeps its own copy.
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者の部門", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者の部門", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' 実行予定担当者区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function setEXEC_PLAN_EMP_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Code 1 picks a fixed value and 2 the person in charge, the same pairs
                ' setEXEC_EMP_KBN sends.
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' 実行部門
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function setEXEC_DEPARTMENT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Same two pairs as setEXEC_PLAN_DEPARTMENT_KBN, for the executing department
                ' rather than the planned one.
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者の部門", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者の部門", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' 実行者
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function setEXEC_EMP_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Same two pairs as setEXEC_PLAN_EMP_KBN, here for the executing person.
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "固定値", dt)
                dt = kbnUtil.setKbn("2", "担当者", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' OF区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function setOF_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Code 1 is in-house, 2 supplier and 3 customer; unlike the methods above, lang
                ' "3" also receives these three pairs, so only a lang other than "1", "2" or "3"
                ' yields no coded pairs.
                dt = kbnUtil.setKbn("1", "社内", dt)
                dt = kbnUtil.setKbn("2", "仕入先", dt)
                dt = kbnUtil.setKbn("3", "顧客", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "社内", dt)
                dt = kbnUtil.setKbn("2", "仕入先", dt)
                dt = kbnUtil.setKbn("3", "顧客", dt)

            Case "3"
                dt = kbnUtil.setKbn("1", "社内", dt)
                dt = kbnUtil.setKbn("2", "仕入先", dt)
                dt = kbnUtil.setKbn("3", "顧客", dt)

        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' 生成タイプ
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function setCREATE_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Code 1 means immediate and 2 means on a scheduled date; all three lang branches
                ' send the same pairs, so lang only matters when it is none of "1", "2" or "3".
                dt = kbnUtil.setKbn("1", "即時", dt)
                dt = kbnUtil.setKbn("2", "予定日", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "即時", dt)
                dt = kbnUtil.setKbn("2", "予定日", dt)
            Case "3"
                dt = kbnUtil.setKbn("1", "即時", dt)
                dt = kbnUtil.setKbn("2", "予定日", dt)
        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
