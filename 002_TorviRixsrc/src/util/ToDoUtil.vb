' Builds to-do rows for one reservation by turning each row of a condition master table into one
' new row appended to the caller's status table. Each new row's planned date is a base date (one
' of the reservation dates passed in, or today) shifted by the condition's month and day offsets.
' Its planned and actual department and employee come from the condition row or from the caller,
' according to a "1"/"2" selector. CreateRES_SHORI_STS computes dates inline, while
' CreateRES_SHORI_STS_NEW first filters condition rows and then hands date work to
' SetEXEC_PLAN_TIME. The row-based overload of SetEXEC_PLAN_TIME unpacks a reservation row and
' forwards to the string-based one.
Namespace util
    Public Class ToDoUtil
        ''' <summary>
        ''' Single SetValue instance reused by every method below to read condition and reservation
        ''' column values.
        ''' </summary>
        Private _set As New SetValue
        ''' <summary>
        ''' Returns True only for the four codes listed. The comparison is exact and case-sensitive,
        ''' so any other value, including an empty string, gives False.
        ''' </summary>
        Public Function isM316_USER(RT_CD As String) As Boolean
            Select Case RT_CD
                Case "A0505", "ASX", "NSSOL", "RT01"
                    Return True
            End Select
            Return False
        End Function

        ''' <summary>
        ''' Appends one row to dtRES_SHORI_STS for each row of dtM172_TODO_SET_CONDITION, in table
        ''' order and with no filtering; rows already in the table are kept. Every date argument
        ''' that a condition selects must be text that CDate can parse. WEDDING_ORDER_DATE is used
        ''' as given.
        ''' </summary>
        Public Sub CreateRES_SHORI_STS(ByRef dtRES_SHORI_STS As DataTable,
                                      dtM172_TODO_SET_CONDITION As DataTable,
                                      ByVal RES_TIME As String, DEP_TIME As String, ORDER_DATE As String, DEPOSIT_INVOICE_TICKET_DATE As String, DEPARTMENT_CD As String, EMP_CD As String, WEDDING_ORDER_DATE As String)
            ' The literal 1900/01/01 marks "no date". Turning it into an empty string makes the
            ' matching case skip the calculation and leave the planned time empty. Only this exact
            ' text matches, so the same date written in another format reaches CDate.
            If RES_TIME.Equals("1900/01/01") Then RES_TIME = ""
            If DEP_TIME.Equals("1900/01/01") Then DEP_TIME = ""
            If ORDER_DATE.Equals("1900/01/01") Then ORDER_DATE = ""
            If DEPOSIT_INVOICE_TICKET_DATE.Equals("1900/01/01") Then DEPOSIT_INVOICE_TICKET_DATE = ""

            For Each row In dtM172_TODO_SET_CONDITION.Rows
                ' CStr throws on DBNull, so every condition row must carry a
                ' DAY_SETTING_CONDITION; the offsets and selector fields are read through _set
                ' instead.
                Dim DAY_SETTING_CONDITION As String = CStr(row("DAY_SETTING_CONDITION"))
                Dim DAY_CONDITION_MONTH As Integer = Me._set.setNumeric(row("DAY_CONDITION_MONTH"))
                Dim DAY_CONDITION_DAY As Integer = _set.setNumeric(row("DAY_CONDITION_DAY"))
                Dim EXEC_PLAN_DEPARTMENT_KBN As String = _set.setDBNullValue(row("EXEC_PLAN_DEPARTMENT_KBN"))
                Dim EXEC_PLAN_DEPARTMENT_CD As String = _set.setDBNullValue(row("EXEC_PLAN_DEPARTMENT_CD"))
                Dim EXEC_PLAN_EMP_KBN As String = _set.setDBNullValue(row("EXEC_PLAN_EMP_KBN"))
                Dim EXEC_PLAN_EMP_CD As String = _set.setDBNullValue(row("EXEC_PLAN_EMP_CD"))

                ' Stays empty when the condition code matches no case or when the chosen base date
                ' is empty.
                Dim S_EXEC_PLAN_TIME As String = ""
                ' Code 2 counts backwards from DEP_TIME, while codes 1 and 3 to 6 add the offsets
                ' to their base date. Months are applied before days, and AddMonths clamps to the
                ' month's end. For example, under code 2 with month 1 and day 2, a base on the
                ' 31st whose previous month has 30 days goes back to the 30th, then to the 28th.
                Select Case DAY_SETTING_CONDITION
                    Case "1"
                        If Not RES_TIME.Equals("") Then
                            Dim EXEC_PLAN_TIME As Date = CDate(RES_TIME)
                            EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DAY_CONDITION_MONTH)
                            ' CStr formats the Date with the current culture's short date pattern
                            ' and omits a midnight time, so the stored text depends on the
                            ' machine's regional settings.
                            S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DAY_CONDITION_DAY))
                        End If
                    Case "2"
                        If Not DEP_TIME.Equals("") Then
                            Dim EXEC_PLAN_TIME As Date = CDate(DEP_TIME)
                            ' Negating both offsets lets positive master values mean a time before
                            ' departure.
                            EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DAY_CONDITION_MONTH * -1)
                            S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DAY_CONDITION_DAY * -1))
                        End If
                    Case "3"
                        If Not DEP_TIME.Equals("") Then
                            Dim EXEC_PLAN_TIME As Date = CDate(DEP_TIME)
                            EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DAY_CONDITION_MONTH)
                            S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DAY_CONDITION_DAY))
                        End If
                    Case "4"
                        If Not ORDER_DATE.Equals("") Then
                            Dim EXEC_PLAN_TIME As Date = CDate(ORDER_DATE)
                            EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DAY_CONDITION_MONTH)
                            S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DAY_CONDITION_DAY))
                        End If
                    Case "5"
                        If Not DEPOSIT_INVOICE_TICKET_DATE.Equals("") Then
                            Dim EXEC_PLAN_TIME As Date = CDate(DEPOSIT_INVOICE_TICKET_DATE)
                            EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DAY_CONDITION_MONTH)
                            S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DAY_CONDITION_DAY))
                        End If
                    Case "6"
                        If Not WEDDING_ORDER_DATE.Equals("") Then
                            Dim EXEC_PLAN_TIME As Date = CDate(WEDDING_ORDER_DATE)
                            EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DAY_CONDITION_MONTH)
                            S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DAY_CONDITION_DAY))
                        End If
                End Select
                ' Department selector: "1" takes the fixed code from the condition row, "2" takes
                ' the caller's DEPARTMENT_CD, and anything else, including empty, leaves it empty.
                Dim S_EXEC_PLAN_DEPARTMENT_CD As String = ""
                Select Case EXEC_PLAN_DEPARTMENT_KBN
                    Case "1"
                        S_EXEC_PLAN_DEPARTMENT_CD = EXEC_PLAN_DEPARTMENT_CD
                    Case "2"
                        S_EXEC_PLAN_DEPARTMENT_CD = DEPARTMENT_CD
                End Select
                Dim S_EXEC_PLAN_EMP_CD As String = ""
                ' Same selector for the planned employee, choosing between the condition row's
                ' code and the caller's EMP_CD.
                Select Case EXEC_PLAN_EMP_KBN
                    Case "1"
                        S_EXEC_PLAN_EMP_CD = EXEC_PLAN_EMP_CD
                    Case "2"
                        S_EXEC_PLAN_EMP_CD = EMP_CD
                End Select
                ' New rows start unprocessed: SEQ 0, SHORI_FLG False and empty execution fields.
                ' The input fields record today's date and the caller's department and employee.
                Dim dtRow As DataRow = dtRES_SHORI_STS.NewRow
                dtRow("SEQ") = 0
                ' SHORI_KBN and REMARKS are copied from this table's own SHORI_KBN and REMARKS
                ' columns, whereas the newer method fills them from MNG_KBN and MNG_KBN_NM.
                dtRow("SHORI_KBN") = _set.setDBNullValue(row("SHORI_KBN"))
                dtRow("SHORI_FLG") = False
                dtRow("EXEC_PLAN_TIME") = S_EXEC_PLAN_TIME
                dtRow("EXEC_PLAN_EMP_CD") = S_EXEC_PLAN_EMP_CD
                dtRow("EXEC_TIME") = ""
                dtRow("EXEC_EMP_CD") = ""
                dtRow("REMARKS") = _set.setDBNullValue(row("REMARKS"))
                dtRow("SHORI_CLASS") = "1"
                dtRow("EXEC_PLAN_DEPARTMENT_CD") = S_EXEC_PLAN_DEPARTMENT_CD
                dtRow("EXEC_DEPARTMENT_CD") = ""
                dtRow("INPUT_DATE") = Today.ToString("yyyy/MM/dd")
                dtRow("INPUT_DEPARTMENT_CD") = DEPARTMENT_CD
                dtRow("INPUT_EMP_CD") = EMP_CD
                dtRES_SHORI_STS.Rows.Add(dtRow)
            Next
        End Sub

        ''' <summary>
        ''' Works like CreateRES_SHORI_STS, but driven by dtM316_TODO_SHORI_KBN. It adds per-row
        ''' filters by site, reservation status and REQUEST_TYPE, can mark rows complete on
        ''' creation, and re-sorts the whole table at the end. Clearing the 1900/01/01 marker in the
        ''' dates is left to SetEXEC_PLAN_TIME.
        ''' </summary>
        Public Sub CreateRES_SHORI_STS_NEW(ByRef dtRES_SHORI_STS As DataTable,
                                      dtM316_TODO_SHORI_KBN As DataTable,
                                      ByVal RES_TIME As String, DEP_TIME As String, ORDER_DATE As String, DEPOSIT_INVOICE_TICKET_DATE As String, DEPARTMENT_CD As String, EMP_CD As String, WEDDING_ORDER_DATE As String, TICKET_SEND_DATE As String, RET_TIME As String, TIME_CLIENT As String, REQUEST_TYPE As String, REQUEST_SITE_CD As String, REQUEST_RES_STATUS_KBN As String, Optional CLIENT_CHANGES As String = "")
            For Each row In dtM316_TODO_SHORI_KBN.Rows
                ' These direct CStr and CBool reads throw on DBNull. DATE_SETTING_CONDITIONS,
                ' MNG_KBN, the message fields, OF_KBN, SITE_CD, RES_STATUS_KBN, CREATE_TYPE and
                ' both flags must therefore be filled in every condition row.
                Dim DATE_SETTING_CONDITIONS As String = CStr(row("DATE_SETTING_CONDITIONS"))
                Dim DATE_CONDITIONS_MONTH As Integer = Me._set.setNumeric(row("DATE_CONDITIONS_MONTH"))
                Dim DATE_CONDITIONS_DATE As Integer = _set.setNumeric(row("DATE_CONDITIONS_DATE"))
                Dim EXEC_PLAN_DEPARTMENT_KBN As String = _set.setDBNullValue(row("EXEC_PLAN_DEPARTMENT_KBN"))
                Dim EXEC_PLAN_DEPARTMENT_CD As String = _set.setDBNullValue(row("EXEC_PLAN_DEPARTMENT_CD"))
                Dim EXEC_PLAN_EMP_KBN As String = _set.setDBNullValue(row("EXEC_PLAN_EMP_KBN"))
                Dim EXEC_PLAN_EMP_CD As String = _set.setDBNullValue(row("EXEC_PLAN_EMP_CD"))
                Dim EXEC_DEPARTMENT_KBN As String = _set.setDBNullValue(row("EXEC_DEPARTMENT_KBN"))
                Dim EXEC_DEPARTMENT_CD As String = _set.setDBNullValue(row("EXEC_DEPARTMENT_CD"))
                Dim EXEC_EMP_KBN As String = _set.setDBNullValue(row("EXEC_EMP_KBN"))
                Dim EXEC_EMP_CD As String = _set.setDBNullValue(row("EXEC_EMP_CD"))
                Dim MNG_KBN As String = CStr(row("MNG_KBN"))
                Dim SYS_RELATION_FLG As Boolean = CBool(row("SYS_RELATION_FLG"))
                Dim MESSAGE_FLG As Boolean = CBool(row("MESSAGE_FLG"))
                Dim MESSAGE_TITLE As String = CStr(row("MESSAGE_TITLE"))
                Dim MESSAGE_CONTENTS As String = CStr(row("MESSAGE_CONTENTS"))
                Dim OF_KBN As String = CStr(row("OF_KBN"))
                Dim SITE_CD As String = CStr(row("SITE_CD"))
                Dim RES_STATUS_KBN As String = CStr(row("RES_STATUS_KBN"))
                Dim CREATE_TYPE As String = CStr(row("CREATE_TYPE"))
                Dim PARENT_MNG_KBN As String = _set.SetRowValue(row, "PARENT_MNG_KBN")

                ' An empty SITE_CD lets the row apply to every site; otherwise this is a substring
                ' test. A SITE_CD of "0102" admits request codes "01", "10" and "02", and an empty
                ' REQUEST_SITE_CD always passes because Contains("") is True.
                If Not SITE_CD.Equals("") Then
                    If SITE_CD.Contains(REQUEST_SITE_CD) = False Then
                        Continue For
                    End If
                End If
                ' Same substring filter, applied to the reservation status.
                If Not RES_STATUS_KBN.Equals("") Then
                    If RES_STATUS_KBN.Contains(REQUEST_RES_STATUS_KBN) = False Then
                        Continue For
                    End If
                End If
                If PARENT_MNG_KBN.Equals("") Then PARENT_MNG_KBN = MNG_KBN


                ' REQUEST_TYPE decides which condition codes this call may generate. "1" takes all
                ' except 7, 11 and 12; "2" takes only 11 and 12; "3" takes only 7. Any other
                ' value, including empty, applies no restriction.
                Select Case REQUEST_TYPE
                    Case "1"
                        Select Case DATE_SETTING_CONDITIONS
                            Case "7", "11", "12" '送客変更後で変更する
                                Continue For
                        End Select
                    Case "2"
                        Select Case DATE_SETTING_CONDITIONS
                            Case "11", "12" '納品変更以降で変更する
                            Case Else
                                Continue For
                        End Select
                    Case "3"
                        Select Case DATE_SETTING_CONDITIONS
                            Case "7" 'チケット発送で変更
                            Case Else
                                Continue For
                        End Select
                End Select
                ' Today's date in yyyy/MM/dd is passed as PARENT_EXEC_TIME, so in this path
                ' condition code 10 rows are dated from today.
                Dim EXEC_START_DATE As String = Today.ToString("yyyy/MM/dd")
                Dim S_EXEC_PLAN_TIME As String = SetEXEC_PLAN_TIME(row, RES_TIME, DEP_TIME, RET_TIME, ORDER_DATE, DEPOSIT_INVOICE_TICKET_DATE, WEDDING_ORDER_DATE, TICKET_SEND_DATE, EXEC_START_DATE)

                Dim S_EXEC_PLAN_DEPARTMENT_CD As String = ""
                Select Case EXEC_PLAN_DEPARTMENT_KBN
                    Case "1"
                        S_EXEC_PLAN_DEPARTMENT_CD = EXEC_PLAN_DEPARTMENT_CD
                    Case "2"
                        S_EXEC_PLAN_DEPARTMENT_CD = DEPARTMENT_CD
                End Select

                Dim S_EXEC_PLAN_EMP_CD As String = ""
                Select Case EXEC_PLAN_EMP_KBN
                    Case "1"
                        S_EXEC_PLAN_EMP_CD = EXEC_PLAN_EMP_CD
                    Case "2"
                        S_EXEC_PLAN_EMP_CD = EMP_CD
                End Select
                ' The actual executor department and employee use the same "1"/"2" selector as the
                ' planned ones, but they are kept only when the row is completed at creation
                ' below.
                Dim S_EXEC_DEPARTMENT_CD As String = ""
                Select Case EXEC_DEPARTMENT_KBN
                    Case "1"
                        S_EXEC_DEPARTMENT_CD = EXEC_DEPARTMENT_CD
                    Case "2"
                        S_EXEC_DEPARTMENT_CD = DEPARTMENT_CD
                End Select
                Dim S_EXEC_EMP_CD As String = ""
                Select Case EXEC_EMP_KBN
                    Case "1"
                        S_EXEC_EMP_CD = EXEC_EMP_CD
                    Case "2"
                        S_EXEC_EMP_CD = EMP_CD
                End Select
                Dim EXEC_DATE As String = ""
                Dim S_EXEC_START_DATE As Boolean = False
                ' A row counts as done on creation only when CREATE_TYPE is "1" and
                ' SYS_RELATION_FLG is False; SHORI_FLG then becomes True and EXEC_TIME gets
                ' today's date. VB's And evaluates both sides, which is harmless here because both
                ' are plain values.
                If CREATE_TYPE.Equals("1") And SYS_RELATION_FLG = False Then
                    EXEC_DATE = Now.ToString("yyyy/MM/dd")
                    S_EXEC_START_DATE = True
                End If
                ' Rows created open carry no executor department or employee, even when the
                ' selectors resolved one.
                If S_EXEC_START_DATE = False Then
                    S_EXEC_DEPARTMENT_CD = ""
                    S_EXEC_EMP_CD = ""
                End If

                Dim MNG_KBN_NM As String = _set.setDBNullValue(row("MNG_KBN_NM"))
                ' For condition code 7 the remark text is CLIENT_CHANGES instead of MNG_KBN_NM; it
                ' is empty when the caller omits the argument.
                If DATE_SETTING_CONDITIONS.Equals("7") Then MNG_KBN_NM = CLIENT_CHANGES
                Dim dtRow As DataRow = dtRES_SHORI_STS.NewRow
                dtRow("SEQ") = 0
                dtRow("SHORI_KBN") = _set.setDBNullValue(row("MNG_KBN"))
                dtRow("SHORI_FLG") = S_EXEC_START_DATE
                dtRow("EXEC_PLAN_TIME") = S_EXEC_PLAN_TIME
                dtRow("EXEC_PLAN_EMP_CD") = S_EXEC_PLAN_EMP_CD
                dtRow("EXEC_TIME") = EXEC_DATE
                dtRow("EXEC_EMP_CD") = S_EXEC_EMP_CD
                dtRow("REMARKS") = MNG_KBN_NM
                dtRow("SHORI_CLASS") = "1"
                dtRow("EXEC_PLAN_DEPARTMENT_CD") = S_EXEC_PLAN_DEPARTMENT_CD
                dtRow("EXEC_DEPARTMENT_CD") = S_EXEC_DEPARTMENT_CD
                dtRow("INPUT_DATE") = Today.ToString("yyyy/MM/dd")
                dtRow("INPUT_DEPARTMENT_CD") = DEPARTMENT_CD
                dtRow("INPUT_EMP_CD") = EMP_CD
                dtRES_SHORI_STS.Rows.Add(dtRow)
            Next
            ' After appending, the whole table, including rows the caller already had, is
            ' re-ordered by EXEC_PLAN_TIME. A sorted copy is taken, the table is cleared and the
            ' copy merged back, so the caller keeps the same table object. The order follows the
            ' column's data type: if it holds text, culture-formatted dates compare as strings and
            ' empty planned times sort first.
            Dim tempView As New DataView(dtRES_SHORI_STS)
            tempView.Sort = "EXEC_PLAN_TIME ASC"
            Dim dt2 = tempView.ToTable
            ' Clearing first means Merge re-adds each row once, in sorted order, instead of adding
            ' the copy alongside the existing rows.
            dtRES_SHORI_STS.Clear()
            dtRES_SHORI_STS.Merge(dt2)
        End Sub

        ''' <summary>
        ''' Reads the seven base dates from a reservation row and forwards them, with
        ''' PARENT_EXEC_TIME, to the string overload. Each of those columns is read with CStr, so
        ''' none may be DBNull.
        ''' </summary>
        Public Function SetEXEC_PLAN_TIME(rM316 As DataRow, rT009_RES_DATA As DataRow, PARENT_EXEC_TIME As String) As String
            Dim S_EXEC_PLAN_TIME As String = ""
            Dim RES_TIME As String = CStr(rT009_RES_DATA("RES_TIME"))
            Dim DEP_TIME As String = CStr(rT009_RES_DATA("DEP_TIME"))
            Dim RET_TIME As String = CStr(rT009_RES_DATA("RET_TIME"))
            Dim ORDER_DATE As String = CStr(rT009_RES_DATA("ORDER_DATE"))
            Dim DEPOSIT_INVOICE_TICKET_DATE As String = CStr(rT009_RES_DATA("DEPOSIT_INVOICE_TICKET_DATE"))
            Dim WEDDING_ORDER_DATE As String = CStr(rT009_RES_DATA("WEDDING_ORDER_DATE"))
            Dim TICKET_SEND_DATE As String = CStr(rT009_RES_DATA("TICKET_SEND_DATE"))
            S_EXEC_PLAN_TIME = SetEXEC_PLAN_TIME(rM316, RES_TIME, DEP_TIME, RET_TIME, ORDER_DATE, DEPOSIT_INVOICE_TICKET_DATE, WEDDING_ORDER_DATE, TICKET_SEND_DATE, PARENT_EXEC_TIME)
            Return S_EXEC_PLAN_TIME
        End Function

        ''' <summary>
        ''' Returns the planned execution date as text. The result is empty when the condition code
        ''' has no case, when the code is 11, or when the needed base date is empty or 1900/01/01.
        ''' Any non-empty base date that a code uses must be parseable by CDate under the current
        ''' culture; PARENT_EXEC_TIME is used as given.
        ''' </summary>
        Public Function SetEXEC_PLAN_TIME(rM316 As DataRow, ByVal RES_TIME As String, DEP_TIME As String, RET_TIME As String, ORDER_DATE As String, DEPOSIT_INVOICE_TICKET_DATE As String, WEDDING_ORDER_DATE As String, TICKET_SEND_DATE As String, PARENT_EXEC_TIME As String) As String
            Dim S_EXEC_PLAN_TIME As String = ""
            ' Clears the exact 1900/01/01 text in each base date so the matching case treats it as
            ' missing.
            If RES_TIME.Equals("1900/01/01") Then RES_TIME = ""
            If DEP_TIME.Equals("1900/01/01") Then DEP_TIME = ""
            If RET_TIME.Equals("1900/01/01") Then RET_TIME = ""
            If ORDER_DATE.Equals("1900/01/01") Then ORDER_DATE = ""
            If DEPOSIT_INVOICE_TICKET_DATE.Equals("1900/01/01") Then DEPOSIT_INVOICE_TICKET_DATE = ""
            If WEDDING_ORDER_DATE.Equals("1900/01/01") Then WEDDING_ORDER_DATE = ""
            If TICKET_SEND_DATE.Equals("1900/01/01") Then TICKET_SEND_DATE = ""

            ' Only the condition code and the two offsets feed the result. The remaining CStr and
            ' CBool reads still throw on DBNull, so rM316 must hold values in all of those
            ' columns.
            Dim DATE_SETTING_CONDITIONS As String = CStr(rM316("DATE_SETTING_CONDITIONS"))
            Dim DATE_CONDITIONS_MONTH As Integer = Me._set.setNumeric(rM316("DATE_CONDITIONS_MONTH"))
            Dim DATE_CONDITIONS_DATE As Integer = _set.setNumeric(rM316("DATE_CONDITIONS_DATE"))
            Dim EXEC_PLAN_DEPARTMENT_KBN As String = _set.setDBNullValue(rM316("EXEC_PLAN_DEPARTMENT_KBN"))
            Dim EXEC_PLAN_DEPARTMENT_CD As String = _set.setDBNullValue(rM316("EXEC_PLAN_DEPARTMENT_CD"))
            Dim EXEC_PLAN_EMP_KBN As String = _set.setDBNullValue(rM316("EXEC_PLAN_EMP_KBN"))
            Dim EXEC_PLAN_EMP_CD As String = _set.setDBNullValue(rM316("EXEC_PLAN_EMP_CD"))
            Dim EXEC_DEPARTMENT_KBN As String = _set.setDBNullValue(rM316("EXEC_DEPARTMENT_KBN"))
            Dim EXEC_DEPARTMENT_CD As String = _set.setDBNullValue(rM316("EXEC_DEPARTMENT_CD"))
            Dim EXEC_EMP_KBN As String = _set.setDBNullValue(rM316("EXEC_EMP_KBN"))
            Dim EXEC_EMP_CD As String = _set.setDBNullValue(rM316("EXEC_EMP_CD"))
            Dim MNG_KBN As String = CStr(rM316("MNG_KBN"))
            Dim SYS_RELATION_FLG As Boolean = CBool(rM316("SYS_RELATION_FLG"))
            Dim MESSAGE_FLG As Boolean = CBool(rM316("MESSAGE_FLG"))
            Dim MESSAGE_TITLE As String = CStr(rM316("MESSAGE_TITLE"))
            Dim MESSAGE_CONTENTS As String = CStr(rM316("MESSAGE_CONTENTS"))
            Dim OF_KBN As String = CStr(rM316("OF_KBN"))
            Dim SITE_CD As String = CStr(rM316("SITE_CD"))
            Dim RES_STATUS_KBN As String = CStr(rM316("RES_STATUS_KBN"))
            Dim CREATE_TYPE As String = CStr(rM316("CREATE_TYPE"))
            ' Codes 2 and 13 subtract the offsets from DEP_TIME or RET_TIME. Codes 7, 8 and 12 add
            ' them to today, code 10 adds them to PARENT_EXEC_TIME, and code 11 yields empty; the
            ' rest add them to their own base date. Example: month 0 and day 3 under code 13 gives
            ' three days before RET_TIME.
            Select Case DATE_SETTING_CONDITIONS
                Case "1"
                    If Not RES_TIME.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(RES_TIME)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
                Case "2"
                    If Not DEP_TIME.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(DEP_TIME)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH * -1)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE * -1))
                    End If
                Case "3"
                    If Not DEP_TIME.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(DEP_TIME)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
                Case "4"
                    If Not ORDER_DATE.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(ORDER_DATE)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
                Case "5"
                    If Not DEPOSIT_INVOICE_TICKET_DATE.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(DEPOSIT_INVOICE_TICKET_DATE)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
                Case "6"
                    If Not WEDDING_ORDER_DATE.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(WEDDING_ORDER_DATE)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
                ' Codes 7, 8 and 12 need no stored date, so they always yield a value; with both
                ' offsets at 0 the result is today.
                Case "7"
                    Dim EXEC_PLAN_TIME As Date = Today
                    EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                    S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                Case "8"
                    Dim EXEC_PLAN_TIME As Date = Today
                    EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                    S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                Case "9"
                    If Not TICKET_SEND_DATE.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(TICKET_SEND_DATE)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
                ' Code 10 dates a task from an execution date supplied by the caller;
                ' CreateRES_SHORI_STS_NEW passes today.
                Case "10"
                    If Not PARENT_EXEC_TIME.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(PARENT_EXEC_TIME)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
                ' Code 11 has an empty branch and returns an empty planned time. VB's Select Case
                ' does not fall through into code 12.
                Case "11"
                Case "12"
                    Dim EXEC_PLAN_TIME As Date = Today
                    EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                    S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                Case "13"
                    ' Mirrors code 2 for the return date: both offsets are subtracted, so positive
                    ' values mean a time before RET_TIME.
                    If Not RET_TIME.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(RET_TIME)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH * -1)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE * -1))
                    End If
                Case "14"
                    If Not RET_TIME.Equals("") Then
                        Dim EXEC_PLAN_TIME As Date = CDate(RET_TIME)
                        EXEC_PLAN_TIME = EXEC_PLAN_TIME.AddMonths(DATE_CONDITIONS_MONTH)
                        S_EXEC_PLAN_TIME = CStr(EXEC_PLAN_TIME.AddDays(DATE_CONDITIONS_DATE))
                    End If
            End Select

            Return S_EXEC_PLAN_TIME
        End Function
    End Class
End Namespace
