Imports ElreZo.controls.src.usaeldatagridview

''' <summary>ToDo rows from their rules, and 003's columns added to a grid.</summary>
Public Class ToDoAndGridTests
    Inherits TestBase

    Private ReadOnly todo As New ToDoUtil

    ''' <summary>
    ''' An empty task table in which every column is String except the Boolean SHORI_FLG.
    ''' </summary>
    Private Shared Function NewTasks() As DataTable
        Return Table("RES_SHORI_STS", "SEQ,SHORI_KBN,SHORI_FLG:B,EXEC_PLAN_TIME,EXEC_PLAN_EMP_CD,EXEC_TIME,EXEC_EMP_CD,REMARKS,SHORI_CLASS," &
                     "EXEC_PLAN_DEPARTMENT_CD,EXEC_DEPARTMENT_CD,INPUT_DATE,INPUT_DEPARTMENT_CD,INPUT_EMP_CD")
    End Function

    ''' <summary>A task row as "kind|done|planned|planned staff|done on|done by|remarks|planned department|done department".</summary>
    Private Shared Function Summary(r As DataRow) As String
        Return String.Join("|", r("SHORI_KBN"), r("SHORI_FLG"), r("EXEC_PLAN_TIME"), r("EXEC_PLAN_EMP_CD"), r("EXEC_TIME"), r("EXEC_EMP_CD"),
                           r("REMARKS"), r("EXEC_PLAN_DEPARTMENT_CD"), r("EXEC_DEPARTMENT_CD"))
    End Function

    ''' <summary>
    ''' Condition 1 counts forward from the first date: 2024/07/01 plus 1 month and 5 days gives
    ''' 08/06. Condition 2 counts back from the second date: 08/10 minus 10 days gives 07/31.
    ''' Condition 4 with the 1900/01/01 date leaves the plan empty. Kind "1" takes the rule's code,
    ''' kind "2" takes the caller's D1 or E1, and kind "3" leaves the field empty. A DBNull remark
    ''' becomes empty.
    ''' </summary>
    <Fact>
    Public Sub EachConditionAddsAnOpenTaskPlannedFromItsDate()
        Dim tasks = NewTasks()
        Dim rules = Table("M172", "DAY_SETTING_CONDITION,DAY_CONDITION_MONTH,DAY_CONDITION_DAY,EXEC_PLAN_DEPARTMENT_KBN,EXEC_PLAN_DEPARTMENT_CD," &
                          "EXEC_PLAN_EMP_KBN,EXEC_PLAN_EMP_CD,SHORI_KBN,REMARKS",
                          {"1", "1", "5", "1", "DX", "2", "", "K1", "r1"}, {"2", "", "10", "2", "", "1", "EX", "K2", DBNull.Value},
                          {"4", "0", "1", "3", "DX", "3", "EX", "K3", "r3"})

        todo.CreateRES_SHORI_STS(tasks, rules, "2024/07/01", "2024/08/10", "1900/01/01", "", "D1", "E1", "")

        Assert.Equal({"K1|False|2024/08/06|E1|||r1|DX|", "K2|False|2024/07/31|EX||||D1|", "K3|False|||||r3||"},
                     tasks.AsEnumerable().Select(AddressOf Summary))
        ' Each created row records today, the caller's department and employee, and SHORI_CLASS
        ' "1".
        Assert.Equal({Today.ToString("yyyy/MM/dd"), "D1", "E1", "1"}, {tasks.Rows(0)("INPUT_DATE"), tasks.Rows(0)("INPUT_DEPARTMENT_CD"), tasks.Rows(0)("INPUT_EMP_CD"), tasks.Rows(0)("SHORI_CLASS")})
    End Sub

    ''' <summary>
    ''' Four rules, C, A, B and D, which differ in site codes, allowed statuses, creation type and
    ''' the system-relation flag.
    ''' </summary>
    Private Shared Function Definitions() As DataTable
        Dim cols = "DATE_SETTING_CONDITIONS,DATE_CONDITIONS_MONTH,DATE_CONDITIONS_DATE,EXEC_PLAN_DEPARTMENT_KBN,EXEC_PLAN_DEPARTMENT_CD,EXEC_PLAN_EMP_KBN," &
            "EXEC_PLAN_EMP_CD,EXEC_DEPARTMENT_KBN,EXEC_DEPARTMENT_CD,EXEC_EMP_KBN,EXEC_EMP_CD,MNG_KBN,SYS_RELATION_FLG:B,MESSAGE_FLG:B,MESSAGE_TITLE," &
            "MESSAGE_CONTENTS,OF_KBN,SITE_CD,RES_STATUS_KBN,CREATE_TYPE,MNG_KBN_NM"
        Return Table("M316", cols,
                     {"13", "0", "2", "1", "DP", "1", "EP", "2", "", "1", "EZ", "C", False, False, "", "", "", "", "OK,RQ", "0", "return"},
                     {"3", "0", "3", "", "", "", "", "2", "", "2", "", "A", False, False, "", "", "", "01,02", "", "1", "departure"},
                     {"1", "0", "1", "", "", "", "", "", "", "", "", "B", False, False, "", "", "", "03", "", "1", "site 03"},
                     {"7", "0", "0", "", "", "", "", "", "", "", "", "D", True, False, "", "", "", "", "", "1", "sent"})
    End Function

    ''' <summary>
    ''' Site "01" excludes rule B, which is for site "03", and status "OK" is within C's "OK,RQ".
    ''' Tasks come out ordered by planned date: A on 08/13, then C on 08/18, then D on today's date.
    ''' </summary>
    <Theory>
    <InlineData("", "A,C,D")>
    <InlineData("1", "A,C")>
    <InlineData("2", "")>
    <InlineData("3", "D")>
    Public Sub RequestTypeSiteAndStatusPickTheRulesAndTasksSortByPlannedDate(requestType As String, kinds As String)
        Dim tasks = NewTasks()

        todo.CreateRES_SHORI_STS_NEW(tasks, Definitions(), "2000/07/01", "2000/08/10", "", "", "D1", "E1", "", "", "2000/08/20", "", requestType, "01", "OK", "changed")

        Assert.Equal(kinds, String.Join(",", tasks.AsEnumerable().Select(Function(r) r("SHORI_KBN"))))
    End Sub

    ''' <summary>
    ''' A is created done, with the current date, E1 and D1, and with its MNG_KBN_NM as the remark.
    ''' A is planned 3 days after the 08/10 departure, and C 2 days before 08/20. D's date is built
    ''' with CStr(Today), not with the yyyy/MM/dd format.
    ''' </summary>
    <Fact>
    Public Sub TasksMadeDoneAtCreationKeepTheirExecutor()
        Dim tasks = NewTasks()

        todo.CreateRES_SHORI_STS_NEW(tasks, Definitions(), "2000/07/01", "2000/08/10", "", "", "D1", "E1", "", "", "2000/08/20", "", "", "01", "OK")

        Assert.Equal({"A|True|2000/08/13||" & Now.ToString("yyyy/MM/dd") & "|E1|departure||D1", "C|False|2000/08/18|EP|||return|DP|",
                      "D|False|" & CStr(Today) & "||||||"},
                     tasks.AsEnumerable().Select(AddressOf Summary))
    End Sub

    ''' <summary>
    ''' Row 0 of the definitions is reused with only its condition, months and days replaced. The
    ''' expected dates are: condition 10 from "2000/01/31" gives 03/01, condition 2 gives departure
    ''' 08/10 minus 1 month and 5 days, and condition 14 gives 08/20 plus 3. Conditions 9 and 11
    ''' give an empty date.
    ''' </summary>
    <Theory>
    <InlineData("10", 1, 1, "2000/03/01")>
    <InlineData("2", 1, 5, "2000/07/05")>
    <InlineData("14", 0, 3, "2000/08/23")>
    <InlineData("9", 0, 1, "")>
    <InlineData("11", 1, 1, "")>
    Public Sub PlannedDateCountsFromTheBookingDateOfTheCondition(condition As String, months As Integer, days As Integer, expected As String)
        Dim rule = Definitions().Rows(0)
        rule("DATE_SETTING_CONDITIONS") = condition
        rule("DATE_CONDITIONS_MONTH") = months
        rule("DATE_CONDITIONS_DATE") = days
        Dim booking = Table("T009", "RES_TIME,DEP_TIME,RET_TIME,ORDER_DATE,DEPOSIT_INVOICE_TICKET_DATE,WEDDING_ORDER_DATE,TICKET_SEND_DATE",
                            {"2000/07/01", "2000/08/10", "2000/08/20", "", "", "", "1900/01/01"}).Rows(0)

        Assert.Equal(expected, todo.SetEXEC_PLAN_TIME(rule, booking, "2000/01/31"))
    End Sub

    ''' <summary>
    ''' Matching is case-sensitive: "asx" and the empty code are both refused.
    ''' </summary>
    <Theory>
    <InlineData("ASX", True)>
    <InlineData("asx", False)>
    <InlineData("", False)>
    Public Sub OnlyListedSitesUseTheNewTaskRules(rtCd As String, expected As Boolean)
        Assert.Equal(expected, todo.isM316_USER(rtCd))
    End Sub

    ''' <summary>
    ''' "utext" makes a Zalmenex text column bound through DataPropertyName. Passing True sets the
    ''' MiddleRight alignment.
    ''' </summary>
    <Fact>
    Public Sub ColumnHelperAddsAnElreZoTextColumnBoundByName()
        Dim grid As New DataGridView

        Call New DataGridViewColumnUtil().addColumn(grid, "utext", "NAME", "氏名", 80, True)

        Dim col = grid.Columns("NAME")
        Assert.IsType(Of ZalmenexDataGridViewTextBoxColumn)(col)
        Assert.Equal({"NAME", "氏名", "80", "MiddleRight"}, {col.DataPropertyName, col.HeaderText, CStr(col.Width), col.DefaultCellStyle.Alignment.ToString()})
    End Sub

    ''' <summary>
    ''' A size of 0 leaves the DataGridView column default width of 100, and passing False leaves
    ''' the alignment NotSet.
    ''' </summary>
    <Theory>
    <InlineData("money", GetType(ZalmenexDataGridViewMoneyTextBoxColumn))>
    <InlineData("text", GetType(DataGridViewTextBoxColumn))>
    <InlineData("combo", GetType(DataGridViewComboBoxColumn))>
    <InlineData("check", GetType(DataGridViewCheckBoxColumn))>
    Public Sub TypeNamePicksTheColumnKindAndZeroSizeKeepsTheDefaultWidth(kind As String, expected As Type)
        Dim grid As New DataGridView

        Call New DataGridViewColumnUtil().addColumn(grid, kind, "C", "C", 0, False)

        Assert.IsType(expected, grid.Columns("C"))
        Assert.Equal(100, grid.Columns("C").Width)
        Assert.Equal(DataGridViewContentAlignment.NotSet, grid.Columns("C").DefaultCellStyle.Alignment)
    End Sub

    ''' <summary>
    ''' The name "date" is not one of the column kinds accepted above, and adding it throws
    ''' InvalidOperationException.
    ''' </summary>
    <Fact>
    Public Sub UnknownTypeNameIsRefusedByTheGrid()
        Dim grid As New DataGridView

        Assert.Throws(Of InvalidOperationException)(Sub() Call New DataGridViewColumnUtil().addColumn(grid, "date", "C", "C", 0, False))
    End Sub

End Class
