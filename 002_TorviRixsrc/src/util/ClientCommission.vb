' Works out a commission for a sale and returns it as a negative decimal, using commission rate
' tables held in DataSets. Each GetPrice overload asks GetRATE_PRICE_KBN for the best matching
' rate row in a table named M162_CLIENT_COMM. When that call returns False, it repeats the lookup
' on a renamed copy of M215_RT_COMMISSION. The four ByRef values that come back set the amount: a
' percentage of the price or a fixed amount, plus an added sum, with the sign flipped.
' GetRATE_PRICE_KBN narrows the rows by price, dates and goods kind, then by goods-specific
' fields, and keeps the row with the most matched fields.
Namespace util
Public Class ClientCommission
    ''' <summary>
    ''' Used only to read the SUP_CD value of each candidate row in GetRATE_PRICE_KBN.
    ''' </summary>
    Dim _set As New SetValue

    ''' <summary>
    ''' A new DataSet holding a copy of the M215_RT_COMMISSION table under the name
    ''' M162_CLIENT_COMM, so the caller's DataSet keeps its table names.
    ''' </summary>
    Private Shared Function CopyRtCommissionAsClientComm(ByVal ds As DataSet) As DataSet
        Dim dtRT As DataTable = ds.Tables("M215_RT_COMMISSION").Copy()
        dtRT.TableName = "M162_CLIENT_COMM"
        Dim dsRT As New DataSet
        dsRT.Tables.Add(dtRT)
        Return dsRT
    End Function

    ''' <summary>
    ''' Overload without a supplier code: it passes an empty string to both lookups, so
    ''' GetRATE_PRICE_KBN drops every rate row that names a supplier.
    ''' </summary>
    Public Function GetPrice(ByVal dsM162_CLIENT_COMM As DataSet, ByVal RT_CD As String, ByVal DATE_ As String, ByVal PRICE_ As Decimal, ByVal GOODS_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal SEAT_CLASS As String, ByVal FARE_TYPE As String, ByVal BOOKING_CLASS As String, ByVal OPTION_KBN As String, Optional ByVal dsM215_RT_COMMISSION As DataSet = Nothing) As Decimal
        Dim ret As Decimal = 0
        ' These start empty or zero and are filled only by a lookup that finds a row, so with no
        ' match the Select Case below falls to Case Else and the result is 0.
        Dim RATE_PRICE_KBN As String = ""
        Dim RATE_PRICE As Decimal = 0
        Dim TAX_RATE As Decimal = 0
        Dim RATE_PRICE_SUB As Integer = 0

        Dim bRet As Boolean = GetRATE_PRICE_KBN(dsM162_CLIENT_COMM, DATE_, PRICE_, GOODS_KBN, CARRIER_CD, DEP_PLACE, ARR_PLACE, SEAT_CLASS, FARE_TYPE, BOOKING_CLASS, OPTION_KBN, "", RATE_PRICE_KBN, RATE_PRICE, TAX_RATE, RATE_PRICE_SUB)
        ' False means the client table was absent or no row passed the price, date and goods
        ' filter. A True return where no row survives the field matching does not reach this
        ' fallback.
        If bRet = False Then
            'èêãqñ@Ç©ÇÁéÊìæÇ≈Ç´Ç»Ç©Ç¡ÇΩèÍçá
            If dsM215_RT_COMMISSION IsNot Nothing _
            AndAlso dsM215_RT_COMMISSION.Tables.Contains("M215_RT_COMMISSION") = True Then
                ' GetRATE_PRICE_KBN reads only a table named M162_CLIENT_COMM, hence the renamed copy.
                'Ç©Ç»ÇÁÇ∏M162_CLIENT_COMMÇ‡ìKópÇ∑ÇÈÅB
                GetRATE_PRICE_KBN(CopyRtCommissionAsClientComm(dsM215_RT_COMMISSION), DATE_, PRICE_, GOODS_KBN, CARRIER_CD, DEP_PLACE, ARR_PLACE, SEAT_CLASS, FARE_TYPE, BOOKING_CLASS, OPTION_KBN, "", RATE_PRICE_KBN, RATE_PRICE, TAX_RATE, RATE_PRICE_SUB)
            End If
        End If

        ' Kind 01 is a percentage: price 10000 with RATE_PRICE 5 gives 500. Kind 02 is a fixed
        ' amount: RATE_PRICE 300 gives 300. Any other kind, including the empty start value,
        ' leaves 0.
        Select Case RATE_PRICE_KBN
            Case "01"
                '%
                ret = PRICE_ * (RATE_PRICE / 100)
            Case "02"
                'âøäi
                ret = RATE_PRICE
            Case Else
                'nop
        End Select
        ' The added sum applies only to a nonzero amount, so an unknown kind or a zero rate
        ' returns 0 rather than the bare added sum.
        If ret <> 0 Then
            ret = ret + RATE_PRICE_SUB
        End If

        ' With RATE_PRICE_SUB 100, the 500 from a 5% rate on 10000 becomes 600, and the method
        ' returns -600.
        Return ret * -1
    End Function

#Region "GetPriceÅiÉTÉvÉâÉCÉÑÅ[ãyÇ—ìXé–Ç‘íËéË êîó ê›íË"
    ''' <summary>
    ''' Same steps as the first overload, except that SUP_CD is passed to both lookups, so rows
    ''' carrying a supplier code match only that supplier.
    ''' </summary>
    Public Function GetPrice(ByVal dsM162_CLIENT_COMM As DataSet, ByVal RT_CD As String, ByVal DATE_ As String, ByVal PRICE_ As Decimal, ByVal GOODS_KBN As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String, ByVal SEAT_CLASS As String, ByVal FARE_TYPE As String, ByVal BOOKING_CLASS As String, ByVal OPTION_KBN As String, ByVal SUP_CD As String, Optional ByVal dsM215_RT_COMMISSION As DataSet = Nothing) As Decimal
        Dim ret As Decimal = 0
        Dim RATE_PRICE_KBN As String = ""
        Dim RATE_PRICE As Decimal = 0
        Dim TAX_RATE As Decimal = 0
        Dim RATE_PRICE_SUB As Integer = 0

        Dim bRet As Boolean = GetRATE_PRICE_KBN(dsM162_CLIENT_COMM, DATE_, PRICE_, GOODS_KBN, CARRIER_CD, DEP_PLACE, ARR_PLACE, SEAT_CLASS, FARE_TYPE, BOOKING_CLASS, OPTION_KBN, SUP_CD, RATE_PRICE_KBN, RATE_PRICE, TAX_RATE, RATE_PRICE_SUB)
        If bRet = False Then
            'èêãqñ@Ç©ÇÁéÊìæÇ≈Ç´Ç»Ç©Ç¡ÇΩèÍçá
            If dsM215_RT_COMMISSION IsNot Nothing _
            AndAlso dsM215_RT_COMMISSION.Tables.Contains("M215_RT_COMMISSION") = True Then
                'Ç©Ç»ÇÁÇ∏M162_CLIENT_COMMÇ‡ìKópÇ∑ÇÈÅB
                GetRATE_PRICE_KBN(CopyRtCommissionAsClientComm(dsM215_RT_COMMISSION), DATE_, PRICE_, GOODS_KBN, CARRIER_CD, DEP_PLACE, ARR_PLACE, SEAT_CLASS, FARE_TYPE, BOOKING_CLASS, OPTION_KBN, SUP_CD, RATE_PRICE_KBN, RATE_PRICE, TAX_RATE, RATE_PRICE_SUB)
            End If
        End If

        Select Case RATE_PRICE_KBN
            Case "01"
                '%
                ret = PRICE_ * (RATE_PRICE / 100)
            Case "02"
                'âøäi
                ret = RATE_PRICE
            Case Else
                'nop
        End Select
        If ret <> 0 Then
            ret = ret + RATE_PRICE_SUB
        End If
        Return ret * -1
    End Function
#End Region

#Region "GetPriceÅiÉTÉvÉâÉCÉÑÅ[É}ÉXÉ^Åj"
    ''' <summary>
    ''' Takes both rate tables in one DataSet: M162_CLIENT_COMM is tried first and
    ''' M215_RT_COMMISSION is the fallback, with the same amount rule as the other overloads.
    ''' </summary>
    Public Function GetPrice(ByVal dsCommission As DataSet, _
                             ByVal RT_CD As String, _
                             ByVal DATE_ As String, _
                             ByVal PRICE_ As Decimal, _
                             ByVal GOODS_KBN As String, _
                             ByVal CARRIER_CD As String, _
                             ByVal DEP_PLACE As String, _
                             ByVal ARR_PLACE As String, _
                             ByVal SEAT_CLASS As String, _
                             ByVal FARE_TYPE As String, _
                             ByVal BOOKING_CLASS As String, _
                             ByVal OPTION_KBN As String, _
                             ByVal SUP_CD As String) As Decimal
        Dim ret As Decimal = 0
        Dim RATE_PRICE_KBN As String = ""
        Dim RATE_PRICE As Decimal = 0
        Dim TAX_RATE As Decimal = 0
        Dim RATE_PRICE_SUB As Integer = 0

        'èêãqñ@Ç©ÇÁéÊìæÇ≈Ç´ÇÈèÍçá
        Dim M162_CLIENT_COMM As New DataSet
        ' Merge copies the client table into a new DataSet that holds nothing else. The table
        ' keeps the name M162_CLIENT_COMM, which GetRATE_PRICE_KBN looks up.
        M162_CLIENT_COMM.Merge(dsCommission.Tables("M162_CLIENT_COMM"))
        Dim bRet As Boolean = GetRATE_PRICE_KBN(M162_CLIENT_COMM, DATE_, PRICE_, GOODS_KBN, CARRIER_CD, DEP_PLACE, ARR_PLACE, SEAT_CLASS, FARE_TYPE, BOOKING_CLASS, OPTION_KBN, SUP_CD, RATE_PRICE_KBN, RATE_PRICE, TAX_RATE, RATE_PRICE_SUB)
        If bRet = False Then
            'èêãqñ@Ç©ÇÁéÊìæÇ≈Ç´Ç»Ç©Ç¡ÇΩèÍçá
            If dsCommission.Tables.Contains("M215_RT_COMMISSION") = True Then
                'Ç©Ç»ÇÁÇ∏M162_CLIENT_COMMÇ‡ìKópÇ∑ÇÈÅB
                GetRATE_PRICE_KBN(CopyRtCommissionAsClientComm(dsCommission), DATE_, PRICE_, GOODS_KBN, CARRIER_CD, DEP_PLACE, ARR_PLACE, SEAT_CLASS, FARE_TYPE, BOOKING_CLASS, OPTION_KBN, SUP_CD, RATE_PRICE_KBN, RATE_PRICE, TAX_RATE, RATE_PRICE_SUB)
            End If
        End If

        Select Case RATE_PRICE_KBN
            Case "01"
                '%
                ret = PRICE_ * (RATE_PRICE / 100)
            Case "02"
                'âøäi
                ret = RATE_PRICE
            Case Else
                'nop
        End Select
        If ret <> 0 Then
            ret = ret + RATE_PRICE_SUB
        End If

        Return ret * -1
    End Function
#End Region

#Region "âøäiãÊï™ÅAägîÑã‡ÅAägî≈ó¶éÊìæ"
    ''' <summary>
    ''' Picks the rate row for a sale and writes its kind, rate, tax rate and added sum into the
    ''' four ByRef arguments. It returns False only when the DataSet or table is missing or the
    ''' first filter finds no row. Otherwise it returns True, and if no row survives the field
    ''' matching, the ByRef arguments keep the values they were passed.
    ''' </summary>
    Public Function GetRATE_PRICE_KBN(ByVal dsM162_CLIENT_COMM As DataSet, _
                                    ByVal DATE_ As String, _
                                ByVal PRICE_ As Decimal, _
                                ByVal GOODS_KBN As String, _
                                ByVal CARRIER_CD As String, _
                                ByVal DEP_PLACE As String, _
                                ByVal ARR_PLACE As String, _
                                ByVal SEAT_CLASS As String, _
                                ByVal FARE_TYPE As String, _
                                ByVal BOOKING_CLASS As String, _
                                ByVal OPTION_KBN As String, _
                                ByVal SUP_CD As String, _
                                ByRef RATE_PRICE_KBN As String, _
                                ByRef RATE_PRICE As Decimal, _
                                ByRef TAX_RATE As Decimal, _
                                ByRef RATE_PRICE_SUB As Integer) As Boolean

        ' OrElse stops before Tables is read on a Nothing DataSet.
        If dsM162_CLIENT_COMM Is Nothing OrElse dsM162_CLIENT_COMM.Tables.Contains("M162_CLIENT_COMM") = False Then
            Return False
        End If

        ' Keeps rows whose FROM_PRICE..TO_PRICE range includes the price, whose
        ' SAIKO_FROM..SAIKO_TO range includes DATE_, and whose RES_FROM..RES_TO range includes
        ' today, all bounds inclusive. Rows with an empty GOODS_KBN apply to every goods kind.
        ' DATE_ goes inside # marks, so it must be a date the DataTable expression parser can
        ' read. Example: price 10000 passes a row with TO_PRICE 10000 but not one with FROM_PRICE
        ' 10001.
        Dim drm162 As DataRow() = dsM162_CLIENT_COMM.Tables("M162_CLIENT_COMM").Select(String.Format("FROM_PRICE <= " & PRICE_ & " AND " & PRICE_ & " <= TO_PRICE AND SAIKO_FROM <= #{0}# AND #{0}# <= SAIKO_TO AND RES_FROM <= #{1}# AND #{1}# <= RES_TO AND GOODS_KBN IN ('','" & GOODS_KBN & "')", DATE_, Today))
        If drm162.Length <= 0 Then
            Return False
        End If

        ' Holds the rows that pass the field matching, together with their match count. The typed
        ' Integer columns make the sort below numeric.
        Dim dtRATE As New DataTable
        dtRATE.Columns.Add("SEQ", GetType(Integer))
        dtRATE.Columns.Add("COUNT", GetType(Integer))
        dtRATE.Columns.Add("PRIORITY_RANK", GetType(Integer))
        dtRATE.Columns.Add("RATE_PRICE_KBN", GetType(String))
        dtRATE.Columns.Add("RATE_PRICE", GetType(Decimal))
        dtRATE.Columns.Add("TAX_RATE", GetType(Decimal))
        dtRATE.Columns.Add("RATE_PRICE_SUB", GetType(Integer))

        ' Each goods kind checks its own set of fields. In every branch an empty row field acts as
        ' a wildcard, while a filled one must match the input or the row is dropped. Each match
        ' adds 1 to nCount.
        Select Case GOODS_KBN
            Case "01"
                For Each dr As DataRow In drm162
                    Dim ROW_NO As String = dr("SEQ")                ''çsî‘çÜ
                    Dim PRIORITY_RANK As String = dr("PRIORITY_RANK")     ''óDêÊèáà 2017/05/23 ADD
                    Dim shoka_matching As String = dr("CARRIER_CD")        ''è–âﬂ
                    Dim d_place_matching As String = dr("DEP_PLACE_CD")      ''èoî≠ínîªíË
                    Dim a_place_matching As String = dr("ARR_PLACE_CD")      ''ìûíÖínîªíË
                    Dim seatclass_matching As String = dr("SEAT_CLASS") '' ÇéÊìæ
                    Dim matching_type As String = dr("FARE_TYPE")   ''óøã‡í≤íSÇéÊìæ
                    Dim class_matching As String = dr("BOOKING_CLASS")   ''ÉNÉâÉXÇéÊìæ
                    Dim price_kbn As String = dr("RATE_PRICE_KBN")   ''âøäiãÊï™ÇéÊìæ
                    Dim price As String = dr("RATE_PRICE")        ''âøäiÇéÊìæ
                    Dim pricesup As String = _set.SetRowValue(dr, "SUP_CD")
                    Dim tax_price As Decimal = dr("TAX_RATE")   ''ägî≠ÇéÊìæ
                    Dim price_sub As Integer = dr("RATE_PRICE_SUB")   ''ägî≠ÇéÊìæ

                    Dim bAdd As Boolean = True
                    Dim nCount As Integer = 0

                    '00
                    If shoka_matching <> "" Then
                        ' Carrier, departure and arrival are substring tests for this goods type,
                        ' so a row value listing several codes matches any one of them. An empty
                        ' input matches no filled row value.
                        If CARRIER_CD <> "" AndAlso shoka_matching.Contains(CARRIER_CD) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '01
                    If d_place_matching <> "" Then
                        If DEP_PLACE <> "" AndAlso d_place_matching.Contains(DEP_PLACE) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '02
                    If a_place_matching <> "" Then
                        If ARR_PLACE <> "" AndAlso a_place_matching.Contains(ARR_PLACE) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '03
                    If seatclass_matching <> "" Then
                        ' Seat class and fare type are exact comparisons, not the substring tests
                        ' used for carrier and places.
                        If SEAT_CLASS = seatclass_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '04
                    If matching_type <> "" Then
                        If FARE_TYPE = matching_type Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '05
                    If class_matching.Equals("") = False And BOOKING_CLASS.Equals("") = False Then
                        ' This check is skipped when either side is empty, so an empty input keeps
                        ' a row that lists classes. The comma list becomes quoted tokens: row Y,B
                        ' turns into "Y","B", and input B turns into "B", which is found. Input B
                        ' against row BB fails, because "BB" does not contain "B" with both
                        ' quotes.
                        class_matching = """" & class_matching.Replace(",", """,""") & """"
                        Dim booking_matching As String = """" & BOOKING_CLASS & """"
                        If class_matching.Contains(booking_matching) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '06
                    If pricesup.Equals("") = False Then
                        ' Exact comparison with SUP_CD. The first GetPrice overload passes an
                        ' empty string here, so any row with a supplier code is dropped for it.
                        If SUP_CD.Equals(pricesup) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    If bAdd = True Then
                        ' The row is stored with its count of matched filled fields, so a row
                        ' naming more matching fields ranks higher in the sort.
                        dtRATE.Rows.Add(ROW_NO, nCount, PRIORITY_RANK, price_kbn, price, tax_price, price_sub)
                    End If
                Next dr
            ' Goods kind 02 matches only arrival, by exact equality rather than substring, and
            ' supplier. The row's other criteria fields are not checked.
            Case "02"
                For Each dr As DataRow In drm162
                    Dim ROW_NO As String = dr("SEQ")                      ''çsî‘çÜ
                    Dim PRIORITY_RANK As String = dr("PRIORITY_RANK")     ''óDêÊèáà
                    Dim a_place_matching As String = dr("ARR_PLACE_CD")      ''ìûíÖínîªíË
                    Dim price_kbn As String = dr("RATE_PRICE_KBN")   ''âøäiãÊï™ÇéÊìæ
                    Dim price As String = dr("RATE_PRICE")        ''âøäiÇéÊìæ
                    Dim pricesup As String = _set.SetRowValue(dr, "SUP_CD")
                    Dim tax_price As Decimal = dr("TAX_RATE")   ''ägî≠ÇéÊìæ
                    Dim price_sub As Integer = dr("RATE_PRICE_SUB")   ''ägî≠ÇéÊìæ

                    Dim bAdd As Boolean = True
                    Dim nCount As Integer = 0

                    '00 <= DELETE
                    '01 <= DELETE

                    '02
                    If a_place_matching <> "" Then
                        If ARR_PLACE = a_place_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '03 <= DELETE
                    '04 <= DELETE
                    '05 <= DELETE

                    '06
                    If pricesup.Equals("") = False Then
                        If SUP_CD.Equals(pricesup) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    If bAdd = True Then
                        dtRATE.Rows.Add(ROW_NO, nCount, PRIORITY_RANK, price_kbn, price, tax_price, price_sub)
                    End If
                Next dr
            ' Goods kind 03 checks carrier, departure, arrival and seat class by exact equality,
            ' unlike the substring tests of kind 01, plus supplier.
            Case "03"
                For Each dr As DataRow In drm162
                    Dim ROW_NO As String = dr("SEQ")               ''çsî‘çÜ
                    Dim PRIORITY_RANK As String = dr("PRIORITY_RANK")     ''óDêÊèáà 2017/05/23 ADD
                    Dim shoka_matching As String = dr("CARRIER_CD")        ''è–âﬂ
                    Dim d_place_matching As String = dr("DEP_PLACE_CD")      ''èoî≠ínîªíË
                    Dim a_place_matching As String = dr("ARR_PLACE_CD")      ''ìûíÖínîªíË
                    Dim seatclass_matching As String = dr("SEAT_CLASS") '' ÇéÊìæ
                    Dim price_kbn As String = dr("RATE_PRICE_KBN")   ''âøäiãÊï™ÇéÊìæ
                    Dim price As String = dr("RATE_PRICE")        ''âøäiÇéÊìæ
                    Dim pricesup As String = _set.SetRowValue(dr, "SUP_CD")
                    Dim tax_price As Decimal = dr("TAX_RATE")   ''ägî≠ÇéÊìæ
                    Dim price_sub As Integer = dr("RATE_PRICE_SUB")   ''ägî≠ÇéÊìæ

                    Dim bAdd As Boolean = True
                    Dim nCount As Integer = 0

                    '00
                    If shoka_matching <> "" Then
                        If CARRIER_CD = shoka_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '01
                    If d_place_matching <> "" Then
                        If DEP_PLACE = d_place_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '02
                    If a_place_matching <> "" Then
                        If ARR_PLACE = a_place_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '03
                    If seatclass_matching <> "" Then
                        If SEAT_CLASS = seatclass_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '04 <= DELETE
                    '05 <= DELETE

                    '06
                    If pricesup.Equals("") = False Then
                        If SUP_CD.Equals(pricesup) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    If bAdd = True Then
                        dtRATE.Rows.Add(ROW_NO, nCount, PRIORITY_RANK, price_kbn, price, tax_price, price_sub)
                    End If
                Next dr
            ' Goods kind 05 matches arrival and OPTION_KBN exactly, plus supplier.
            Case "05"
                For Each dr As DataRow In drm162
                    Dim ROW_NO As String = dr("SEQ")               ''çsî‘çÜ
                    Dim PRIORITY_RANK As String = dr("PRIORITY_RANK")     ''óDêÊèáà 2017/05/23 ADD
                    Dim a_place_matching As String = dr("ARR_PLACE_CD")      ''ìûíÖínîªíË
                    Dim option_matching As String = dr("OPTION_KBN")
                    Dim price_kbn As String = dr("RATE_PRICE_KBN")   ''âøäiãÊï™ÇéÊìæ
                    Dim price As String = dr("RATE_PRICE")        ''âøäiÇéÊìæ
                    Dim pricesup As String = _set.SetRowValue(dr, "SUP_CD")
                    Dim tax_price As Decimal = dr("TAX_RATE")   ''ägî≠ÇéÊìæ
                    Dim price_sub As Integer = dr("RATE_PRICE_SUB")   ''ägî≠ÇéÊìæ

                    Dim bAdd As Boolean = True
                    Dim nCount As Integer = 0

                    '00 <= DELETE
                    '01 <= DELETE

                    '02
                    If a_place_matching <> "" Then
                        If ARR_PLACE = a_place_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '03
                    If option_matching <> "" Then
                        If OPTION_KBN = option_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '04 <= DELETE
                    '05 <= DELETE

                    '06
                    If pricesup.Equals("") = False Then
                        If SUP_CD.Equals(pricesup) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    If bAdd = True Then
                        dtRATE.Rows.Add(ROW_NO, nCount, PRIORITY_RANK, price_kbn, price, tax_price, price_sub)
                    End If
                Next dr
            ' Any other goods kind, including an empty one, is checked on arrival and supplier
            ' only.
            Case Else
                For Each dr As DataRow In drm162
                    Dim ROW_NO As String = dr("SEQ")                          ''çsî‘çÜ
                    Dim PRIORITY_RANK As String = dr("PRIORITY_RANK")     ''óDêÊèáà 2017/05/23 ADD
                    Dim d_place_matching As String = dr("DEP_PLACE_CD")      ''èoî≠ínîªíË
                    Dim a_place_matching As String = dr("ARR_PLACE_CD")      ''ìûíÖínîªíË
                    Dim price_kbn As String = dr("RATE_PRICE_KBN")   ''âøäiãÊï™ÇéÊìæ
                    Dim price As String = dr("RATE_PRICE")        ''âøäiÇéÊìæ
                    Dim pricesup As String = _set.SetRowValue(dr, "SUP_CD")
                    Dim tax_price As Decimal = dr("TAX_RATE")        ''ägî≠ÇéÊìæ
                    Dim price_sub As Integer = dr("RATE_PRICE_SUB")   ''ägî≠ÇéÊìæ

                    Dim bAdd As Boolean = True
                    Dim nCount As Integer = 0

                    '00 <= DELETE
                    '01 <= DELETE

                    '02
                    If a_place_matching <> "" Then
                        If ARR_PLACE = a_place_matching Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    '03 <= DELETE
                    '04 <= DELETE
                    '05 <= DELETE

                    '06
                    If pricesup.Equals("") = False Then
                        If SUP_CD.Equals(pricesup) Then
                            nCount = nCount + 1
                        Else
                            bAdd = False
                        End If
                    End If

                    If bAdd = True Then
                        dtRATE.Rows.Add(ROW_NO, nCount, PRIORITY_RANK, price_kbn, price, tax_price, price_sub)
                    End If
                Next dr
        End Select

        '×{óÒ
        Dim drRATE As DataRow() = dtRATE.Select("", "COUNT DESC,PRIORITY_RANK DESC")
        ' Candidates are sorted by match count, then PRIORITY_RANK, both descending. A row
        ' matching carrier and arrival (count 2) beats one matching arrival only (count 1),
        ' whatever their ranks. On equal counts the higher rank wins.
        If 0 < drRATE.Length Then
            RATE_PRICE_KBN = drRATE(0)("RATE_PRICE_KBN")
            RATE_PRICE = drRATE(0)("RATE_PRICE")
            TAX_RATE = drRATE(0)("TAX_RATE")
            RATE_PRICE_SUB = drRATE(0)("RATE_PRICE_SUB")
        End If

        Return True

    End Function
#End Region

End Class
End Namespace
