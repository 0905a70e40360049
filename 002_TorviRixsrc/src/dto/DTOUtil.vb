' Converts between ADO.NET DataTable rows and lists of typed DTO objects for four record kinds,
' and also compares two DataRow arrays for matching content. Each region pairs a reader with a
' writer. The reader walks dt.Rows and copies only the columns the table actually has into a new
' DTO, using the private cast helpers. The writer overload builds a fresh DataTable whose column
' names and types mirror that reader, turning Nothing into DBNull, so a list written out and read
' back fills the same fields. The comparison method checks cells through IsEqualValue and returns
' a Japanese status string, and every member is Shared with no stored state, so calls may come in
' any order.
Namespace dto
    Public Class DTOUtil

        ''' <summary>
        ''' Turns a cell value into Integer?, where DBNull and the empty string become Nothing and
        ''' anything else is parsed through its string form.
        ''' </summary>
        Private Shared Function castObjectToInteger(ByVal objValue As Object) As Integer?
            Dim value As Integer?
            ' objValue.Equals("") is true only for an empty String; a non-string value such as an
            ' Integer 0 is not equal to "" and goes on to parsing.
            If IsDBNull(objValue) OrElse objValue.Equals("") Then
                value = Nothing
            Else
                Dim tmpval As Integer
                ' The Boolean result of TryParse is not checked, and tmpval is left at 0 when
                ' parsing fails. So "42" gives 42, "abc" gives 0 rather than Nothing, and a
                ' Decimal 1.5 gives 0 because its text "1.5" is not a whole number.
                Integer.TryParse(objValue, tmpval)
                value = tmpval
            End If
            Return value
        End Function
        ''' <summary>
        ''' Same DBNull and empty-string handling as castObjectToInteger. Boolean.TryParse accepts
        ''' only the words True and False in any case, so a flag stored as "1" or as the Integer 1
        ''' comes back as False, not True and not Nothing.
        ''' </summary>
        Private Shared Function castObjectToBoolean(ByVal objValue As Object) As Boolean?
            Dim value As Boolean?
            If IsDBNull(objValue) OrElse objValue.Equals("") Then
                value = Nothing
            Else
                Dim tmpval As Boolean
                Boolean.TryParse(objValue, tmpval)
                value = tmpval
            End If
            Return value
        End Function

        ''' <summary>
        ''' Same pattern for decimals, parsed from the value's string form under the current
        ''' culture's number rules. A Decimal cell therefore round-trips through its own text,
        ''' DBNull or "" gives Nothing, and unparseable text gives 0.
        ''' </summary>
        Private Shared Function castObjectToDecimal(ByVal objValue As Object) As Decimal?
            Dim value As Decimal?
            If IsDBNull(objValue) OrElse objValue.Equals("") Then
                value = Nothing
            Else
                Dim tmpval As Decimal
                Decimal.TryParse(objValue, tmpval)
                value = tmpval
            End If
            Return value
        End Function
        ''' <summary>
        ''' Lets a DTO value be stored in a DataRow cell by mapping Nothing to DBNull.Value and
        ''' passing every other value through. A nullable such as Integer? with no value boxes to
        ''' Nothing when passed as Object, so an unset SEQ is written as DBNull, while a SEQ of 3 is
        ''' stored as the Integer 3.
        ''' </summary>
        Private Shared Function castNothigToDBNullValue(ByVal objValue As Object) As Object
            If objValue Is Nothing Then
                Return DBNull.Value
            Else
                Return objValue
            End If
        End Function


        ''' <summary>
        ''' Returns a status string instead of a Boolean: 一致 (match), 不一致 (mismatch) or データ0件 (zero
        ''' rows). The arrays match only when they have the same length and each row of datarow1
        ''' finds some row of datarow2 that agrees on every column of the first row's table that the
        ''' second table also has. Matching is not one-to-one, so datarow1 {A, A} against datarow2
        ''' {A, B} counts two hits and reports 一致.
        ''' </summary>
        Public Shared Function isEqualDataRowsResultMessage(datarow1 As DataRow(), datarow2 As DataRow()) As String
            Dim resultMessage As String = "DataRow():不一致"
            Dim result As Boolean = False
            ' The zero-row message is the final answer only when datarow2 is not empty. With both
            ' arrays empty, the lengths are equal and the hit count 0 equals datarow1.Count 0, so
            ' the message is overwritten with 一致.
            If datarow1.Count = 0 Then
                resultMessage = "DataRow():データ0件"
            End If

            ' Arrays of different lengths skip the search entirely and keep either 不一致 or, when
            ' datarow1 is empty, データ0件.
            If datarow1.Length = datarow2.Length Then
                Dim countLst As New List(Of DataRow)

                Dim largestRows As DataRow()
                Dim smalestRows As DataRow()
                If datarow1.Length > datarow2.Length Then
                    largestRows = datarow2
                    smalestRows = datarow1
                Else
                    largestRows = datarow1
                    smalestRows = datarow2
                End If

                ' 各データ行ごとに確認
                For Each row1 In largestRows
                    ' Each outer row is looked up in the inner array, and one agreeing candidate
                    ' is enough to count it.
                    For Each row2 In smalestRows
                        Dim isRowEqual As Boolean = True


                        ' Columns are taken from row1's table, so a column that exists only in
                        ' row2's table never takes part, and a column that row2's table lacks is
                        ' skipped by the Contains test.
                        For Each col As DataColumn In row1.Table.Columns
                            ' 列名が存在し、値が一致するかを確認
                            If row2.Table.Columns.Contains(col.ColumnName) Then
                                Dim val1 = row1(col.ColumnName)
                                Dim val2 = row2(col.ColumnName)

                                ' 値が一致しない場合は不一致
                                If Not IsEqualValue(val1, val2) Then
                                    isRowEqual = False
                                    ' One differing column rejects this candidate. Exit For leaves
                                    ' only the column loop, so the search continues with the next
                                    ' row2.
                                    Exit For
                                End If
                            End If

                        Next

                        ' A candidate with no differing column counts row1 once. Exit For then
                        ' leaves the row2 loop, so the same row1 cannot be added twice.
                        If isRowEqual Then
                            countLst.Add(row1)
                            Exit For
                        End If
                    Next
                Next
                ' Every outer row must have found a partner; for example, with three rows on each
                ' side and only two hits, the message stays 不一致.
                If countLst.Count = datarow1.Count Then
                    result = True
                End If
            End If

            If result Then
                resultMessage = "DataRow():一致"
            End If


            Return resultMessage
        End Function

        ''' <summary>
        ''' Decides cell equality by value1's runtime type. Two Nothing values are equal and a
        ''' single Nothing is not. DBNull is an ordinary object here, so two DBNull cells are equal
        ''' through the final Equals call, while DBNull against a real value is not.
        ''' </summary>
        Private Shared Function IsEqualValue(value1 As Object, value2 As Object) As Boolean
            If value1 Is Nothing AndAlso value2 Is Nothing Then
                Return True
            ElseIf value1 Is Nothing OrElse value2 Is Nothing Then
                Return False
            End If

            Dim type As Type = value1.GetType()

            If type Is GetType(String) Then
                ' Strings compare by ordinal with case ignored, after value2 is turned into text.
                ' So "abc" equals "ABC", and the String "5" equals an Integer 5. In the reverse
                ' order, with the Integer first, the numeric branch is used and the two are
                ' unequal.
                Return String.Equals(value1.ToString(), value2.ToString(), StringComparison.OrdinalIgnoreCase)
            ElseIf type Is GetType(DateTime) OrElse type Is GetType(Date) Then
                If Not TypeOf value2 Is Date Then Return False
                Dim date1 As Date = DirectCast(value1, Date)
                Dim date2 As Date = DirectCast(value2, Date)
                Return Date.Compare(date1.Date, date2.Date) = 0
            ElseIf type Is GetType(Integer) OrElse type Is GetType(Double) OrElse type Is GetType(Decimal) Then
                ' Equals on these numeric types is type-strict, so an Integer 5 and a Decimal 5
                ' are unequal. A Decimal 5.0 does equal a Decimal 5, because Decimal equality
                ' ignores trailing zeros.
                Return value1.Equals(value2)
            Else
                ' Any other type, Boolean and DBNull included, falls back to that type's own
                ' Equals.
                Return value1.Equals(value2)
            End If
        End Function


#Region "RATE"

        ''' <summary>
        ''' DataTable to List(DTO)
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <returns></returns>
        Public Shared Function getListFromDateTable_RATE(ByVal dt As DataTable) As List(Of DTO_RATE)
            ' Builds one DTO per row, in table order. Each field is copied only when the table has
            ' the column, so a query that returns a subset of columns leaves the other fields at
            ' the DTO's defaults instead of failing on a missing column.
            Dim dtoList As New List(Of DTO_RATE)
            For Each r As DataRow In dt.Rows
                Dim dto As New DTO_RATE
                ' TryCast yields Nothing for DBNull and for any cell that is not a String, so a
                ' code column that comes back as a number becomes Nothing rather than its text.
                If r.Table.Columns.Contains("RT_CD") Then : dto.RT_CD = TryCast(r("RT_CD"), String) : End If
                ' SEQ goes through castObjectToInteger: DBNull or "" gives Nothing, and text that
                ' is not a whole number gives 0.
                If r.Table.Columns.Contains("SEQ") Then : dto.SEQ = castObjectToInteger(r("SEQ")) : End If
                If r.Table.Columns.Contains("SALE_PAY_KBN") Then : dto.SALE_PAY_KBN = TryCast(r("SALE_PAY_KBN"), String) : End If
                ' Term, department-range and time fields are assigned as the raw cell value with
                ' no helper, so a DBNull cell is handed to the property as is, and any conversion
                ' depends on the property's declared type.
                If r.Table.Columns.Contains("FROM_TERM") Then : dto.FROM_TERM = r("FROM_TERM") : End If
                If r.Table.Columns.Contains("TO_TERM") Then : dto.TO_TERM = r("TO_TERM") : End If
                If r.Table.Columns.Contains("CURR_CD") Then : dto.CURR_CD = TryCast(r("CURR_CD"), String) : End If
                ' CURR_RATE uses castObjectToDecimal, so a DBNull rate becomes Nothing and blank
                ' text does too.
                If r.Table.Columns.Contains("CURR_RATE") Then : dto.CURR_RATE = castObjectToDecimal(r("CURR_RATE")) : End If
                If r.Table.Columns.Contains("CHANGE_TO_CURR_CD") Then : dto.CHANGE_TO_CURR_CD = TryCast(r("CHANGE_TO_CURR_CD"), String) : End If
                If r.Table.Columns.Contains("EDIT_TIME") Then : dto.EDIT_TIME = r("EDIT_TIME") : End If
                If r.Table.Columns.Contains("EDIT_RT_CD") Then : dto.EDIT_RT_CD = TryCast(r("EDIT_RT_CD"), String) : End If
                If r.Table.Columns.Contains("EDIT_EMP_CD") Then : dto.EDIT_EMP_CD = TryCast(r("EDIT_EMP_CD"), String) : End If
                If r.Table.Columns.Contains("DEP_FROM") Then : dto.DEP_FROM = r("DEP_FROM") : End If
                If r.Table.Columns.Contains("DEP_TO") Then : dto.DEP_TO = r("DEP_TO") : End If
                If r.Table.Columns.Contains("DEPARTMENT_CD") Then : dto.DEPARTMENT_CD = TryCast(r("DEPARTMENT_CD"), String) : End If
                dtoList.Add(dto)
            Next
            Return dtoList
        End Function


        ''' <summary>
        ''' List(DTO) to DataTable
        ''' </summary>
        ''' <param name="dtolist"></param>
        ''' <returns></returns>
        Public Shared Function getDataTableFromListDTO(ByVal dtolist As List(Of DTO_RATE)) As DataTable
            ' VB picks among the four overloads of this name by the list's element type. An empty
            ' list returns a DataTable with no columns at all, rather than a zero-row table with
            ' this schema, so the result then has no RT_CD or other column to look up.
            Dim dt As New DataTable
            If dtolist.Count = 0 Then
                Return dt
            End If
            Dim sampleDto As DTO_RATE = dtolist(0)
            ' These column names are the ones getListFromDateTable_RATE checks, so reading this
            ' table back refills every field. The term, time and DEP_ columns are typed Object and
            ' accept whatever value the DTO holds.
            dt.Columns.Add("RT_CD", GetType(String))
            dt.Columns.Add("SEQ", GetType(Integer))
            dt.Columns.Add("SALE_PAY_KBN", GetType(String))
            dt.Columns.Add("FROM_TERM", GetType(Object))
            dt.Columns.Add("TO_TERM", GetType(Object))
            dt.Columns.Add("CURR_CD", GetType(String))
            dt.Columns.Add("CURR_RATE", GetType(Decimal))
            dt.Columns.Add("CHANGE_TO_CURR_CD", GetType(String))
            dt.Columns.Add("EDIT_TIME", GetType(Object))
            dt.Columns.Add("EDIT_RT_CD", GetType(String))
            dt.Columns.Add("EDIT_EMP_CD", GetType(String))
            dt.Columns.Add("DEP_FROM", GetType(Object))
            dt.Columns.Add("DEP_TO", GetType(Object))
            dt.Columns.Add("DEPARTMENT_CD", GetType(String))

            For Each dto As DTO_RATE In dtolist
                ' NewRow gives a row with this table's schema that is not yet part of dt; it joins
                ' the table only at Rows.Add below.
                Dim r As DataRow = dt.NewRow
                r("RT_CD") = castNothigToDBNullValue(dto.RT_CD)
                ' An unset SEQ is stored as DBNull, and reading the table back turns that DBNull
                ' into Nothing again through castObjectToInteger.
                r("SEQ") = castNothigToDBNullValue(dto.SEQ)
                r("SALE_PAY_KBN") = castNothigToDBNullValue(dto.SALE_PAY_KBN)
                r("FROM_TERM") = castNothigToDBNullValue(dto.FROM_TERM)
                r("TO_TERM") = castNothigToDBNullValue(dto.TO_TERM)
                r("CURR_CD") = castNothigToDBNullValue(dto.CURR_CD)
                r("CURR_RATE") = castNothigToDBNullValue(dto.CURR_RATE)
                r("CHANGE_TO_CURR_CD") = castNothigToDBNullValue(dto.CHANGE_TO_CURR_CD)
                r("EDIT_TIME") = castNothigToDBNullValue(dto.EDIT_TIME)
                r("EDIT_RT_CD") = castNothigToDBNullValue(dto.EDIT_RT_CD)
                r("EDIT_EMP_CD") = castNothigToDBNullValue(dto.EDIT_EMP_CD)
                r("DEP_FROM") = castNothigToDBNullValue(dto.DEP_FROM)
                r("DEP_TO") = castNothigToDBNullValue(dto.DEP_TO)
                r("DEPARTMENT_CD") = castNothigToDBNullValue(dto.DEPARTMENT_CD)
                ' Rows are added in list order, so each row's index equals its DTO's index in
                ' dtolist.
                dt.Rows.Add(r)
            Next
            Return dt
        End Function
#End Region


#Region "PACKAGE_OIL"

        ''' <summary>
        ''' DataTable to List(DTO)
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <returns></returns>
        Public Shared Function getListFromDateTable_PACKAGE_OIL(ByVal dt As DataTable) As List(Of DTO_PACKAGE_OIL)
            ' Same per-row, column-if-present copy as the RATE reader, here for DTO_PACKAGE_OIL.
            Dim dtoList As New List(Of DTO_PACKAGE_OIL)
            For Each r As DataRow In dt.Rows
                Dim dto As New DTO_PACKAGE_OIL
                If r.Table.Columns.Contains("RT_CD") Then : dto.RT_CD = TryCast(r("RT_CD"), String) : End If
                If r.Table.Columns.Contains("SEASONALITY") Then : dto.SEASONALITY = TryCast(r("SEASONALITY"), String) : End If
                If r.Table.Columns.Contains("SEASONALITY_KBN") Then : dto.SEASONALITY_KBN = TryCast(r("SEASONALITY_KBN"), String) : End If
                If r.Table.Columns.Contains("GOODS_CD") Then : dto.GOODS_CD = TryCast(r("GOODS_CD"), String) : End If
                If r.Table.Columns.Contains("DEP_TERM_FROM") Then : dto.DEP_TERM_FROM = r("DEP_TERM_FROM") : End If
                If r.Table.Columns.Contains("DEP_TERM_END") Then : dto.DEP_TERM_END = r("DEP_TERM_END") : End If
                ' Both flag columns use castObjectToBoolean. A Boolean cell True stays True and
                ' DBNull becomes Nothing, while a numeric flag 1 becomes False.
                If r.Table.Columns.Contains("IN_OUT_FLG") Then : dto.IN_OUT_FLG = castObjectToBoolean(r("IN_OUT_FLG")) : End If
                If r.Table.Columns.Contains("TARIFF_COMMIT_FLG") Then : dto.TARIFF_COMMIT_FLG = castObjectToBoolean(r("TARIFF_COMMIT_FLG")) : End If
                ' The six tariff bounds are read as Integer?. A DBNull bound stays Nothing, while
                ' text that is not a whole number, such as "12.5", becomes 0.
                If r.Table.Columns.Contains("ADT_TARIFF_MIN") Then : dto.ADT_TARIFF_MIN = castObjectToInteger(r("ADT_TARIFF_MIN")) : End If
                If r.Table.Columns.Contains("ADT_TARIFF_MAX") Then : dto.ADT_TARIFF_MAX = castObjectToInteger(r("ADT_TARIFF_MAX")) : End If
                If r.Table.Columns.Contains("CHD_TARIFF_MIN") Then : dto.CHD_TARIFF_MIN = castObjectToInteger(r("CHD_TARIFF_MIN")) : End If
                If r.Table.Columns.Contains("CHD_TARIFF_MAX") Then : dto.CHD_TARIFF_MAX = castObjectToInteger(r("CHD_TARIFF_MAX")) : End If
                If r.Table.Columns.Contains("INF_TARIFF_MIN") Then : dto.INF_TARIFF_MIN = castObjectToInteger(r("INF_TARIFF_MIN")) : End If
                If r.Table.Columns.Contains("INF_TARIFF_MAX") Then : dto.INF_TARIFF_MAX = castObjectToInteger(r("INF_TARIFF_MAX")) : End If
                ' STANDARD_BASE_DAY is copied raw, like the term and time fields.
                If r.Table.Columns.Contains("STANDARD_BASE_DAY") Then : dto.STANDARD_BASE_DAY = r("STANDARD_BASE_DAY") : End If
                If r.Table.Columns.Contains("REMARKS") Then : dto.REMARKS = TryCast(r("REMARKS"), String) : End If
                If r.Table.Columns.Contains("EDIT_TIME") Then : dto.EDIT_TIME = r("EDIT_TIME") : End If
                If r.Table.Columns.Contains("EDIT_RT_CD") Then : dto.EDIT_RT_CD = TryCast(r("EDIT_RT_CD"), String) : End If
                If r.Table.Columns.Contains("EDIT_EMP_CD") Then : dto.EDIT_EMP_CD = TryCast(r("EDIT_EMP_CD"), String) : End If
                dtoList.Add(dto)
            Next
            Return dtoList
        End Function


        ''' <summary>
        ''' List(DTO) to DataTable
        ''' </summary>
        ''' <param name="dtolist"></param>
        ''' <returns></returns>
        Public Shared Function getDataTableFromListDTO(ByVal dtolist As List(Of DTO_PACKAGE_OIL)) As DataTable
            ' As in the RATE writer, empty input yields a table without columns.
            Dim dt As New DataTable
            If dtolist.Count = 0 Then
                Return dt
            End If
            Dim sampleDto As DTO_PACKAGE_OIL = dtolist(0)
            dt.Columns.Add("RT_CD", GetType(String))
            dt.Columns.Add("SEASONALITY", GetType(String))
            dt.Columns.Add("SEASONALITY_KBN", GetType(String))
            dt.Columns.Add("GOODS_CD", GetType(String))
            dt.Columns.Add("DEP_TERM_FROM", GetType(Object))
            dt.Columns.Add("DEP_TERM_END", GetType(Object))
            ' Flags and tariff bounds get typed Boolean and Integer columns, so after the
            ' conversion below each of these cells holds such a value or DBNull.
            dt.Columns.Add("IN_OUT_FLG", GetType(Boolean))
            dt.Columns.Add("TARIFF_COMMIT_FLG", GetType(Boolean))
            dt.Columns.Add("ADT_TARIFF_MIN", GetType(Integer))
            dt.Columns.Add("ADT_TARIFF_MAX", GetType(Integer))
            dt.Columns.Add("CHD_TARIFF_MIN", GetType(Integer))
            dt.Columns.Add("CHD_TARIFF_MAX", GetType(Integer))
            dt.Columns.Add("INF_TARIFF_MIN", GetType(Integer))
            dt.Columns.Add("INF_TARIFF_MAX", GetType(Integer))
            dt.Columns.Add("STANDARD_BASE_DAY", GetType(Object))
            dt.Columns.Add("REMARKS", GetType(String))
            dt.Columns.Add("EDIT_TIME", GetType(Object))
            dt.Columns.Add("EDIT_RT_CD", GetType(String))
            dt.Columns.Add("EDIT_EMP_CD", GetType(String))

            For Each dto As DTO_PACKAGE_OIL In dtolist
                Dim r As DataRow = dt.NewRow
                r("RT_CD") = castNothigToDBNullValue(dto.RT_CD)
                r("SEASONALITY") = castNothigToDBNullValue(dto.SEASONALITY)
                r("SEASONALITY_KBN") = castNothigToDBNullValue(dto.SEASONALITY_KBN)
                r("GOODS_CD") = castNothigToDBNullValue(dto.GOODS_CD)
                r("DEP_TERM_FROM") = castNothigToDBNullValue(dto.DEP_TERM_FROM)
                r("DEP_TERM_END") = castNothigToDBNullValue(dto.DEP_TERM_END)
                ' A flag left as Nothing is written as DBNull, not False, so unset and false stay
                ' distinct when the table is read back through castObjectToBoolean.
                r("IN_OUT_FLG") = castNothigToDBNullValue(dto.IN_OUT_FLG)
                r("TARIFF_COMMIT_FLG") = castNothigToDBNullValue(dto.TARIFF_COMMIT_FLG)
                r("ADT_TARIFF_MIN") = castNothigToDBNullValue(dto.ADT_TARIFF_MIN)
                r("ADT_TARIFF_MAX") = castNothigToDBNullValue(dto.ADT_TARIFF_MAX)
                r("CHD_TARIFF_MIN") = castNothigToDBNullValue(dto.CHD_TARIFF_MIN)
                r("CHD_TARIFF_MAX") = castNothigToDBNullValue(dto.CHD_TARIFF_MAX)
                r("INF_TARIFF_MIN") = castNothigToDBNullValue(dto.INF_TARIFF_MIN)
                r("INF_TARIFF_MAX") = castNothigToDBNullValue(dto.INF_TARIFF_MAX)
                r("STANDARD_BASE_DAY") = castNothigToDBNullValue(dto.STANDARD_BASE_DAY)
                r("REMARKS") = castNothigToDBNullValue(dto.REMARKS)
                r("EDIT_TIME") = castNothigToDBNullValue(dto.EDIT_TIME)
                r("EDIT_RT_CD") = castNothigToDBNullValue(dto.EDIT_RT_CD)
                r("EDIT_EMP_CD") = castNothigToDBNullValue(dto.EDIT_EMP_CD)
                dt.Rows.Add(r)
            Next
            Return dt
        End Function
#End Region


#Region "PACKAGE_TICKET"

        ''' <summary>
        ''' DataTable to List(DTO)
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <returns></returns>
        Public Shared Function getListFromDateTable_PACKAGE_TICKET(ByVal dt As DataTable) As List(Of DTO_PACKAGE_TICKET)
            ' Reader for DTO_PACKAGE_TICKET, with the same column-if-present rule; besides the
            ' codes it copies the GOODS_NM and CARRIER_NM strings.
            Dim dtoList As New List(Of DTO_PACKAGE_TICKET)
            For Each r As DataRow In dt.Rows
                Dim dto As New DTO_PACKAGE_TICKET
                If r.Table.Columns.Contains("RT_CD") Then : dto.RT_CD = TryCast(r("RT_CD"), String) : End If
                If r.Table.Columns.Contains("SEASONALITY") Then : dto.SEASONALITY = TryCast(r("SEASONALITY"), String) : End If
                If r.Table.Columns.Contains("SEASONALITY_KBN") Then : dto.SEASONALITY_KBN = TryCast(r("SEASONALITY_KBN"), String) : End If
                If r.Table.Columns.Contains("GOODS_CD") Then : dto.GOODS_CD = TryCast(r("GOODS_CD"), String) : End If
                ' SEQ, PACKAGE_DAYS and ADD_PRICE are integers. For example, an ADD_PRICE of
                ' "1500" becomes 1500 and a blank one becomes Nothing.
                If r.Table.Columns.Contains("SEQ") Then : dto.SEQ = castObjectToInteger(r("SEQ")) : End If
                If r.Table.Columns.Contains("PACKAGE_DAYS") Then : dto.PACKAGE_DAYS = castObjectToInteger(r("PACKAGE_DAYS")) : End If
                If r.Table.Columns.Contains("TICKET_SEASONALITY") Then : dto.TICKET_SEASONALITY = TryCast(r("TICKET_SEASONALITY"), String) : End If
                If r.Table.Columns.Contains("TICKET_SEASONALITY_KBN") Then : dto.TICKET_SEASONALITY_KBN = TryCast(r("TICKET_SEASONALITY_KBN"), String) : End If
                If r.Table.Columns.Contains("TICKET_GOODS_CD") Then : dto.TICKET_GOODS_CD = TryCast(r("TICKET_GOODS_CD"), String) : End If
                ' SALE_FROM and SALE_TO are copied raw, without conversion.
                If r.Table.Columns.Contains("SALE_FROM") Then : dto.SALE_FROM = r("SALE_FROM") : End If
                If r.Table.Columns.Contains("SALE_TO") Then : dto.SALE_TO = r("SALE_TO") : End If
                If r.Table.Columns.Contains("ADD_PRICE") Then : dto.ADD_PRICE = castObjectToInteger(r("ADD_PRICE")) : End If
                If r.Table.Columns.Contains("STOCK_KBN") Then : dto.STOCK_KBN = TryCast(r("STOCK_KBN"), String) : End If
                If r.Table.Columns.Contains("COMMON_SUP_CD") Then : dto.COMMON_SUP_CD = TryCast(r("COMMON_SUP_CD"), String) : End If
                If r.Table.Columns.Contains("SUP_CD") Then : dto.SUP_CD = TryCast(r("SUP_CD"), String) : End If
                If r.Table.Columns.Contains("EDIT_TIME") Then : dto.EDIT_TIME = r("EDIT_TIME") : End If
                If r.Table.Columns.Contains("EDIT_RT_CD") Then : dto.EDIT_RT_CD = TryCast(r("EDIT_RT_CD"), String) : End If
                If r.Table.Columns.Contains("EDIT_EMP_CD") Then : dto.EDIT_EMP_CD = TryCast(r("EDIT_EMP_CD"), String) : End If
                If r.Table.Columns.Contains("GOING_RETURN_KBN") Then : dto.GOING_RETURN_KBN = TryCast(r("GOING_RETURN_KBN"), String) : End If
                If r.Table.Columns.Contains("GOODS_NM") Then : dto.GOODS_NM = TryCast(r("GOODS_NM"), String) : End If
                If r.Table.Columns.Contains("CARRIER_NM") Then : dto.CARRIER_NM = TryCast(r("CARRIER_NM"), String) : End If
                dtoList.Add(dto)
            Next
            Return dtoList
        End Function


        ''' <summary>
        ''' List(DTO) to DataTable
        ''' </summary>
        ''' <param name="dtolist"></param>
        ''' <returns></returns>
        Public Shared Function getDataTableFromListDTO(ByVal dtolist As List(Of DTO_PACKAGE_TICKET)) As DataTable
            ' Writes the 21 ticket columns under the same names the reader checks; empty input
            ' gives a table without columns.
            Dim dt As New DataTable
            If dtolist.Count = 0 Then
                Return dt
            End If
            Dim sampleDto As DTO_PACKAGE_TICKET = dtolist(0)
            dt.Columns.Add("RT_CD", GetType(String))
            dt.Columns.Add("SEASONALITY", GetType(String))
            dt.Columns.Add("SEASONALITY_KBN", GetType(String))
            dt.Columns.Add("GOODS_CD", GetType(String))
            dt.Columns.Add("SEQ", GetType(Integer))
            dt.Columns.Add("PACKAGE_DAYS", GetType(Integer))
            dt.Columns.Add("TICKET_SEASONALITY", GetType(String))
            dt.Columns.Add("TICKET_SEASONALITY_KBN", GetType(String))
            dt.Columns.Add("TICKET_GOODS_CD", GetType(String))
            dt.Columns.Add("SALE_FROM", GetType(Object))
            dt.Columns.Add("SALE_TO", GetType(Object))
            dt.Columns.Add("ADD_PRICE", GetType(Integer))
            dt.Columns.Add("STOCK_KBN", GetType(String))
            dt.Columns.Add("COMMON_SUP_CD", GetType(String))
            dt.Columns.Add("SUP_CD", GetType(String))
            dt.Columns.Add("EDIT_TIME", GetType(Object))
            dt.Columns.Add("EDIT_RT_CD", GetType(String))
            dt.Columns.Add("EDIT_EMP_CD", GetType(String))
            dt.Columns.Add("GOING_RETURN_KBN", GetType(String))
            dt.Columns.Add("GOODS_NM", GetType(String))
            dt.Columns.Add("CARRIER_NM", GetType(String))

            For Each dto As DTO_PACKAGE_TICKET In dtolist
                Dim r As DataRow = dt.NewRow
                r("RT_CD") = castNothigToDBNullValue(dto.RT_CD)
                r("SEASONALITY") = castNothigToDBNullValue(dto.SEASONALITY)
                r("SEASONALITY_KBN") = castNothigToDBNullValue(dto.SEASONALITY_KBN)
                r("GOODS_CD") = castNothigToDBNullValue(dto.GOODS_CD)
                r("SEQ") = castNothigToDBNullValue(dto.SEQ)
                r("PACKAGE_DAYS") = castNothigToDBNullValue(dto.PACKAGE_DAYS)
                r("TICKET_SEASONALITY") = castNothigToDBNullValue(dto.TICKET_SEASONALITY)
                r("TICKET_SEASONALITY_KBN") = castNothigToDBNullValue(dto.TICKET_SEASONALITY_KBN)
                r("TICKET_GOODS_CD") = castNothigToDBNullValue(dto.TICKET_GOODS_CD)
                r("SALE_FROM") = castNothigToDBNullValue(dto.SALE_FROM)
                r("SALE_TO") = castNothigToDBNullValue(dto.SALE_TO)
                ' ADD_PRICE lands in an Integer column, and a Nothing price becomes DBNull.
                r("ADD_PRICE") = castNothigToDBNullValue(dto.ADD_PRICE)
                r("STOCK_KBN") = castNothigToDBNullValue(dto.STOCK_KBN)
                r("COMMON_SUP_CD") = castNothigToDBNullValue(dto.COMMON_SUP_CD)
                r("SUP_CD") = castNothigToDBNullValue(dto.SUP_CD)
                r("EDIT_TIME") = castNothigToDBNullValue(dto.EDIT_TIME)
                r("EDIT_RT_CD") = castNothigToDBNullValue(dto.EDIT_RT_CD)
                r("EDIT_EMP_CD") = castNothigToDBNullValue(dto.EDIT_EMP_CD)
                r("GOING_RETURN_KBN") = castNothigToDBNullValue(dto.GOING_RETURN_KBN)
                r("GOODS_NM") = castNothigToDBNullValue(dto.GOODS_NM)
                r("CARRIER_NM") = castNothigToDBNullValue(dto.CARRIER_NM)
                dt.Rows.Add(r)
            Next
            Return dt
        End Function
#End Region


#Region "PACKAGE_PRICE_NM"

        ''' <summary>
        ''' DataTable to List(DTO)
        ''' </summary>
        ''' <param name="dt"></param>
        ''' <returns></returns>
        Public Shared Function getListFromDateTable_PACKAGE_PRICE_NM(ByVal dt As DataTable) As List(Of DTO_PACKAGE_PRICE_NM)
            ' Reader for DTO_PACKAGE_PRICE_NM, again copying only the columns the table has.
            Dim dtoList As New List(Of DTO_PACKAGE_PRICE_NM)
            For Each r As DataRow In dt.Rows
                Dim dto As New DTO_PACKAGE_PRICE_NM
                If r.Table.Columns.Contains("RT_CD") Then : dto.RT_CD = TryCast(r("RT_CD"), String) : End If
                If r.Table.Columns.Contains("SEASONALITY") Then : dto.SEASONALITY = TryCast(r("SEASONALITY"), String) : End If
                If r.Table.Columns.Contains("SEASONALITY_KBN") Then : dto.SEASONALITY_KBN = TryCast(r("SEASONALITY_KBN"), String) : End If
                If r.Table.Columns.Contains("GOODS_CD") Then : dto.GOODS_CD = TryCast(r("GOODS_CD"), String) : End If
                If r.Table.Columns.Contains("PRICE_NM") Then : dto.PRICE_NM = TryCast(r("PRICE_NM"), String) : End If
                ' BASE_FLG goes through castObjectToBoolean, so only a Boolean cell or True/False
                ' text gives a real flag, while DBNull or "" gives Nothing.
                If r.Table.Columns.Contains("BASE_FLG") Then : dto.BASE_FLG = castObjectToBoolean(r("BASE_FLG")) : End If
                ' The four count fields are Integer?. For example, a MIN_NUM of "2" gives 2 and a
                ' DBNull MAX_NUM gives Nothing.
                If r.Table.Columns.Contains("APPLY_NUM") Then : dto.APPLY_NUM = castObjectToInteger(r("APPLY_NUM")) : End If
                If r.Table.Columns.Contains("ADT_MIN_NUM") Then : dto.ADT_MIN_NUM = castObjectToInteger(r("ADT_MIN_NUM")) : End If
                If r.Table.Columns.Contains("MIN_NUM") Then : dto.MIN_NUM = castObjectToInteger(r("MIN_NUM")) : End If
                If r.Table.Columns.Contains("MAX_NUM") Then : dto.MAX_NUM = castObjectToInteger(r("MAX_NUM")) : End If
                If r.Table.Columns.Contains("EDIT_TIME") Then : dto.EDIT_TIME = r("EDIT_TIME") : End If
                If r.Table.Columns.Contains("EDIT_RT_CD") Then : dto.EDIT_RT_CD = TryCast(r("EDIT_RT_CD"), String) : End If
                If r.Table.Columns.Contains("EDIT_EMP_CD") Then : dto.EDIT_EMP_CD = TryCast(r("EDIT_EMP_CD"), String) : End If
                If r.Table.Columns.Contains("ROOM_TYPE_KBN") Then : dto.ROOM_TYPE_KBN = TryCast(r("ROOM_TYPE_KBN"), String) : End If
                dtoList.Add(dto)
            Next
            Return dtoList
        End Function


        ''' <summary>
        ''' List(DTO) to DataTable
        ''' </summary>
        ''' <param name="dtolist"></param>
        ''' <returns></returns>
        Public Shared Function getDataTableFromListDTO(ByVal dtolist As List(Of DTO_PACKAGE_PRICE_NM)) As DataTable
            ' Writer for DTO_PACKAGE_PRICE_NM with 14 columns that match the reader's names.
            Dim dt As New DataTable
            If dtolist.Count = 0 Then
                Return dt
            End If
            Dim sampleDto As DTO_PACKAGE_PRICE_NM = dtolist(0)
            dt.Columns.Add("RT_CD", GetType(String))
            dt.Columns.Add("SEASONALITY", GetType(String))
            dt.Columns.Add("SEASONALITY_KBN", GetType(String))
            dt.Columns.Add("GOODS_CD", GetType(String))
            dt.Columns.Add("PRICE_NM", GetType(String))
            dt.Columns.Add("BASE_FLG", GetType(Boolean))
            dt.Columns.Add("APPLY_NUM", GetType(Integer))
            dt.Columns.Add("ADT_MIN_NUM", GetType(Integer))
            dt.Columns.Add("MIN_NUM", GetType(Integer))
            dt.Columns.Add("MAX_NUM", GetType(Integer))
            dt.Columns.Add("EDIT_TIME", GetType(Object))
            dt.Columns.Add("EDIT_RT_CD", GetType(String))
            dt.Columns.Add("EDIT_EMP_CD", GetType(String))
            dt.Columns.Add("ROOM_TYPE_KBN", GetType(String))

            For Each dto As DTO_PACKAGE_PRICE_NM In dtolist
                Dim r As DataRow = dt.NewRow
                r("RT_CD") = castNothigToDBNullValue(dto.RT_CD)
                r("SEASONALITY") = castNothigToDBNullValue(dto.SEASONALITY)
                r("SEASONALITY_KBN") = castNothigToDBNullValue(dto.SEASONALITY_KBN)
                r("GOODS_CD") = castNothigToDBNullValue(dto.GOODS_CD)
                r("PRICE_NM") = castNothigToDBNullValue(dto.PRICE_NM)
                r("BASE_FLG") = castNothigToDBNullValue(dto.BASE_FLG)
                r("APPLY_NUM") = castNothigToDBNullValue(dto.APPLY_NUM)
                r("ADT_MIN_NUM") = castNothigToDBNullValue(dto.ADT_MIN_NUM)
                r("MIN_NUM") = castNothigToDBNullValue(dto.MIN_NUM)
                r("MAX_NUM") = castNothigToDBNullValue(dto.MAX_NUM)
                r("EDIT_TIME") = castNothigToDBNullValue(dto.EDIT_TIME)
                r("EDIT_RT_CD") = castNothigToDBNullValue(dto.EDIT_RT_CD)
                r("EDIT_EMP_CD") = castNothigToDBNullValue(dto.EDIT_EMP_CD)
                r("ROOM_TYPE_KBN") = castNothigToDBNullValue(dto.ROOM_TYPE_KBN)
                ' Each row is added only after all 14 of its cells are set.
                dt.Rows.Add(r)
            Next
            Return dt
        End Function
#End Region

    End Class
End Namespace
