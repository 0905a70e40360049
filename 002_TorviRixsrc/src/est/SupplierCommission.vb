' Looks up a supplier commission for a booking line, and separately computes a rate-adjusted unit
' price, using master tables held in DataTables. Both GetPrice overloads pass their criteria to
' GetRATE_PRICE_KBN. That method filters M208_SUP_COMM rows by price band, dates and goods kind,
' scores the remaining rows by how many non-blank master conditions they match, and writes back
' the best row's rate kind, rate value and tax rate through ByRef arguments. GetPrice turns these
' into a percentage or fixed commission and returns it negated. GetPriceB2B works on its own rate
' table, falling back through three broader lookups, and rounds with the shared _set helper.
Imports TorviRix.src.util

Namespace est

    ''' <summary>
    ''' 仕入手数料関連処理を行うクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class SupplierCommission

#Region "Variable"
        ''' <summary>丸め処理クラス変数</summary>
        Dim _set As New SetValue
#End Region

        ''' <summary>
        ''' 仕入手数料額を取得します。<br/>
        ''' </summary>
        ''' <param name="dsM208_SUP_COMM">仕入手数料マスタDataSet</param>
        ''' <param name="RT_CD">Airタイプコード</param>
        ''' <param name="DATE_">基準となる日付</param>
        ''' <param name="PRICE_">計上額</param>
        ''' <param name="GOODS_KBN">便種別</param>
        ''' <param name="CARRIER_CD">キャリアコード</param>
        ''' <param name="DEP_PLACE">発地コード</param>
        ''' <param name="ARR_PLACE">着地コード</param>
        ''' <param name="SEAT_CLASS">座席区分</param>
        ''' <param name="FARE_TYPE">運賃タイプ</param>
        ''' <param name="BOOKING_CLASS">予約クラス</param>
        ''' <param name="OPTION_KBN">オプション区分</param>
        ''' <returns>仕入手数料額</returns>
        ''' <remarks></remarks>
        Public Function GetPrice( _
                                    ByVal dsM208_SUP_COMM As DataSet _
                                    , ByVal RT_CD As String _
                                    , ByVal DATE_ As String _
                                    , ByVal PRICE_ As Decimal _
                                    , ByVal GOODS_KBN As String _
                                    , ByVal CARRIER_CD As String _
                                    , ByVal DEP_PLACE As String _
                                    , ByVal ARR_PLACE As String _
                                    , ByVal SEAT_CLASS As String _
                                    , ByVal FARE_TYPE As String _
                                    , ByVal BOOKING_CLASS As String _
                                    , ByVal OPTION_KBN As String _
                                ) As Decimal

            ' The caller gets these start values back when GetRATE_PRICE_KBN finds no table or no
            ' matching row, because that method then leaves its ByRef outputs untouched, so the
            ' commission stays 0.
            Dim COMM As Decimal = 0
            Dim RATE_PRICE_KBN As String = ""
            Dim RATE_PRICE As Decimal = 0
            Dim TAX_RATE As Decimal = 0

            ' An empty supplier code tells GetRATE_PRICE_KBN to search across all suppliers
            ' instead of filtering on SUP_CD.
            GetRATE_PRICE_KBN(dsM208_SUP_COMM _
                              , "" _
                              , DATE_ _
                              , PRICE_ _
                              , GOODS_KBN _
                              , CARRIER_CD _
                              , DEP_PLACE _
                              , ARR_PLACE _
                              , SEAT_CLASS _
                              , FARE_TYPE _
                              , BOOKING_CLASS _
                              , OPTION_KBN _
                              , RATE_PRICE_KBN _
                              , RATE_PRICE _
                              , TAX_RATE)

            ' Kind "01" treats RATE_PRICE as a percentage of the booked amount and kind "02" as a
            ' fixed amount; any other kind, including the empty default, leaves the commission at
            ' 0.
            If RATE_PRICE_KBN = "01" Then
                ' Example: PRICE_ 20000 and RATE_PRICE 3 give 20000 * (3 / 100) = 600.
                COMM = PRICE_ * (RATE_PRICE / 100)
            ElseIf RATE_PRICE_KBN = "02" Then
                ' Example: kind "02" with RATE_PRICE 1500 gives 1500 whatever PRICE_ is.
                COMM = RATE_PRICE
            End If

            ' The commission is returned as a negative amount, so the percentage example above
            ' yields -600.
            Return -COMM
        End Function
        ''' <summary>
        ''' 仕入手数料額を取得します。<br/>
        ''' </summary>
        ''' <param name="dsM208_SUP_COMM">仕入手数料マスタDataSet</param>
        ''' <param name="RT_CD">Airタイプコード</param>
        ''' <param name="DATE_">基準となる日付</param>
        ''' <param name="PRICE_">計上額</param>
        ''' <param name="GOODS_KBN">便種別</param>
        ''' <param name="CARRIER_CD">キャリアコード</param>
        ''' <param name="DEP_PLACE">発地コード</param>
        ''' <param name="ARR_PLACE">着地コード</param>
        ''' <param name="SEAT_CLASS">座席区分</param>
        ''' <param name="FARE_TYPE">運賃タイプ</param>
        ''' <param name="BOOKING_CLASS">予約クラス</param>
        ''' <param name="OPTION_KBN">オプション区分</param>
        ''' <param name="SUP_CD">仕入先コード</param>
        ''' <returns>仕入手数料額</returns>
        ''' <remarks></remarks>
        Public Function GetPrice( _
                                    ByVal dsM208_SUP_COMM As DataSet _
                                    , ByVal RT_CD As String _
                                    , ByVal DATE_ As String _
                                    , ByVal PRICE_ As Decimal _
                                    , ByVal GOODS_KBN As String _
                                    , ByVal CARRIER_CD As String _
                                    , ByVal DEP_PLACE As String _
                                    , ByVal ARR_PLACE As String _
                                    , ByVal SEAT_CLASS As String _
                                    , ByVal FARE_TYPE As String _
                                    , ByVal BOOKING_CLASS As String _
                                    , ByVal OPTION_KBN As String _
                                    , ByVal SUP_CD As String _
                                ) As Decimal

            Dim COMM As Decimal = 0
            Dim RATE_PRICE_KBN As String = ""
            Dim RATE_PRICE As Decimal = 0
            Dim TAX_RATE As Decimal = 0

            ' Same flow as the overload without a supplier code, except the search is limited to
            ' rows whose SUP_CD equals the given code; SUP_CD must not be Nothing, since the
            ' callee calls Equals on it.
            GetRATE_PRICE_KBN(dsM208_SUP_COMM _
                              , SUP_CD _
                              , DATE_ _
                              , PRICE_ _
                              , GOODS_KBN _
                              , CARRIER_CD _
                              , DEP_PLACE _
                              , ARR_PLACE _
                              , SEAT_CLASS _
                              , FARE_TYPE _
                              , BOOKING_CLASS _
                              , OPTION_KBN _
                              , RATE_PRICE_KBN _
                              , RATE_PRICE _
                              , TAX_RATE)

            If RATE_PRICE_KBN = "01" Then
                COMM = PRICE_ * (RATE_PRICE / 100)
            ElseIf RATE_PRICE_KBN = "02" Then
                COMM = RATE_PRICE
            End If

            ' Negated as in the other overload; when no row matches, the result is 0.
            Return -COMM
        End Function
        ''' <summary>
        ''' Picks the single best-matching commission row for the criteria and reports its
        ''' RATE_PRICE_KBN, RATE_PRICE and TAX_RATE through the ByRef arguments. A row must first
        ''' pass the price, date and goods-kind filter. Then, depending on the goods kind, every
        ''' non-blank condition column on the row must match the input or the row is dropped, and
        ''' each matched condition adds one to its score. The highest score wins, and PRIORITY_RANK
        ''' breaks ties. When nothing qualifies, the outputs keep whatever values the caller passed
        ''' in.
        ''' </summary>
        Public Sub GetRATE_PRICE_KBN( _
                                    ByVal dsM208_SUP_COMM As DataSet _
                                    , ByVal SUP_CD As String _
                                    , ByVal DATE_ As String _
                                    , ByVal PRICE_ As Decimal _
                                    , ByVal GOODS_KBN As String _
                                    , ByVal CARRIER_CD As String _
                                    , ByVal DEP_PLACE As String _
                                    , ByVal ARR_PLACE As String _
                                    , ByVal SEAT_CLASS As String _
                                    , ByVal FARE_TYPE As String _
                                    , ByVal BOOKING_CLASS As String _
                                    , ByVal OPTION_KBN As String _
                                    , ByRef RATE_PRICE_KBN As String _
                                    , ByRef RATE_PRICE As Decimal _
                                    , ByRef TAX_RATE As Decimal _
                                )


            ' A missing DataSet, or a DataSet without the M208_SUP_COMM table, is not treated as
            ' an error; the method returns and the outputs stay as passed in.
            If dsM208_SUP_COMM Is Nothing _
                OrElse dsM208_SUP_COMM.Tables.Contains("M208_SUP_COMM") = False Then
                Exit Sub
            End If

            Dim rowsM208_SUP_COMM() As DataRow

            'M208_SUP_COMMのSUP_CD絞り込みの有無で分岐
            If SUP_CD.Equals("") Then
                ' Keeps rows whose FROM_PRICE to TO_PRICE band contains the amount, whose
                ' SAIKO_FROM to SAIKO_TO range contains DATE_ (placeholder {0}), and whose
                ' RES_FROM to RES_TO range contains the current date (placeholder {1}, Today). A
                ' blank GOODS_KBN on a row makes it apply to every goods kind. All bounds are
                ' inclusive, so a price equal to TO_PRICE still matches.
                rowsM208_SUP_COMM = dsM208_SUP_COMM.Tables("M208_SUP_COMM").Select(String.Format("FROM_PRICE <= " & PRICE_ & " AND " & PRICE_ & " <= TO_PRICE AND SAIKO_FROM <= #{0}# AND #{0}# <= SAIKO_TO AND RES_FROM <= #{1}# AND #{1}# <= RES_TO AND GOODS_KBN IN ('','" & GOODS_KBN & "')", DATE_, Today))
            Else
                ' Same filter with an added exact SUP_CD condition, used when a supplier code is
                ' given.
                rowsM208_SUP_COMM = dsM208_SUP_COMM.Tables("M208_SUP_COMM").Select(String.Format("SUP_CD = '" & SUP_CD & "' AND FROM_PRICE <= " & PRICE_ & " AND " & PRICE_ & " <= TO_PRICE AND SAIKO_FROM <= #{0}# AND #{0}# <= SAIKO_TO AND RES_FROM <= #{1}# AND #{1}# <= RES_TO AND GOODS_KBN IN ('','" & GOODS_KBN & "')", DATE_, Today))
            End If

            'No Hit時
            If rowsM208_SUP_COMM.Length = 0 Then Exit Sub

            ' Scratch table of candidate rows; COUNT holds the number of matched conditions, and
            ' typing it and PRIORITY_RANK as Integer makes the later sort numeric rather than
            ' textual.
            Dim dtM208_SUP_COMM As New DataTable
            dtM208_SUP_COMM.Columns.Add("SEQ", GetType(Integer))
            dtM208_SUP_COMM.Columns.Add("COUNT", GetType(Integer))
            dtM208_SUP_COMM.Columns.Add("PRIORITY_RANK", GetType(Integer))
            dtM208_SUP_COMM.Columns.Add("RATE_PRICE_KBN", GetType(String))
            dtM208_SUP_COMM.Columns.Add("RATE_PRICE", GetType(Decimal))
            dtM208_SUP_COMM.Columns.Add("TAX_RATE", GetType(Decimal))

            Dim rowSel() As DataRow
            ' The goods kind decides which master columns act as conditions and whether they match
            ' by substring or by equality; kinds other than 01, 02, 03 and 05 share the last
            ' branch.
            Select Case GOODS_KBN
                Case "01" 'AIR
                    For Each row As DataRow In rowsM208_SUP_COMM
                        Dim SEQ As String = row.Item("SEQ")
                        Dim PRIORITY_RANK As String = row.Item("PRIORITY_RANK")
                        Dim CARRIER_CD_Common As String = row.Item("CARRIER_CD")
                        Dim DEP_PLACE_CD As String = row.Item("DEP_PLACE_CD")
                        Dim ARR_PLACE_CD As String = row.Item("ARR_PLACE_CD")
                        Dim SEAT_CLASS_Air As String = row.Item("SEAT_CLASS")
                        Dim FARE_TYPE_Air As String = row.Item("FARE_TYPE")
                        Dim BOOKING_CLASS_Air As String = row.Item("BOOKING_CLASS")
                        Dim RATE_PRICE_KBN_Common As String = row.Item("RATE_PRICE_KBN")
                        Dim RATE_PRICE_Common As String = row.Item("RATE_PRICE")
                        Dim TAX_RATE_Common As Decimal = row.Item("TAX_RATE")

                        ' Each row starts as eligible with a score of 0. A blank master column is
                        ' a wildcard that neither excludes the row nor raises its score, while a
                        ' non-blank one must match or the row is dropped.
                        Dim blSearchRowCommon As Boolean = True
                        Dim count_Match_Common As Integer = 0

                        If Not CARRIER_CD_Common = "" Then
                            ' For air, carrier and place codes match when the master text contains
                            ' the input as a substring, so one master value can list several
                            ' codes; an empty input never matches a non-blank master value.
                            If CARRIER_CD <> "" AndAlso CARRIER_CD_Common.Contains(CARRIER_CD) Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not DEP_PLACE_CD = "" Then
                            If DEP_PLACE <> "" AndAlso DEP_PLACE_CD.Contains(DEP_PLACE) Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not ARR_PLACE_CD = "" Then
                            If ARR_PLACE <> "" AndAlso ARR_PLACE_CD.Contains(ARR_PLACE) Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        ' Seat class and fare type must equal the master value exactly.
                        If Not SEAT_CLASS_Air = "" Then
                            If SEAT_CLASS = SEAT_CLASS_Air Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not FARE_TYPE_Air = "" Then
                            If FARE_TYPE = FARE_TYPE_Air Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not BOOKING_CLASS_Air.Equals("") Then
                            ' Wraps every comma-separated entry in double quotes so the check
                            ' below matches whole entries only. Example: master Y,B,M becomes
                            ' "Y","B","M"; input B becomes "B" and matches, while input BM becomes
                            ' "BM" and does not.
                            BOOKING_CLASS_Air = """" & BOOKING_CLASS_Air.Replace(",", """,""") & """"
                            Dim BOOKING_CLASS_Quoted As String = """" & BOOKING_CLASS & """"
                            If BOOKING_CLASS_Air.Contains(BOOKING_CLASS_Quoted) Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If

                        ' Only rows that passed every non-blank condition become candidates,
                        ' carrying their score and rate values.
                        If blSearchRowCommon Then
                            dtM208_SUP_COMM.Rows.Add(SEQ, count_Match_Common, PRIORITY_RANK, RATE_PRICE_KBN_Common, RATE_PRICE_Common, TAX_RATE_Common)
                        End If
                    Next

                ' Hotels are matched only on arrival place, by exact equality.
                Case "02" 'HTL
                    For Each row As DataRow In rowsM208_SUP_COMM
                        Dim SEQ As String = row.Item("SEQ")
                        Dim PRIORITY_RANK As String = row.Item("PRIORITY_RANK")
                        Dim ARR_PLACE_CD As String = row.Item("ARR_PLACE_CD")
                        Dim RATE_PRICE_KBN_Common As String = row.Item("RATE_PRICE_KBN")
                        Dim RATE_PRICE_Common As String = row.Item("RATE_PRICE")
                        Dim TAX_RATE_Common As Decimal = row.Item("TAX_RATE")

                        Dim blSearchRowCommon As Boolean = True
                        Dim count_Match_HTL As Integer = 0

                        If Not ARR_PLACE_CD = "" Then
                            If ARR_PLACE = ARR_PLACE_CD Then
                                count_Match_HTL += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If

                        If blSearchRowCommon Then
                            dtM208_SUP_COMM.Rows.Add(SEQ, count_Match_HTL, PRIORITY_RANK, RATE_PRICE_KBN_Common, RATE_PRICE_Common, TAX_RATE_Common)
                        End If

                    Next
                ' Kind 03 checks carrier, departure, arrival and seat class, all by exact
                ' equality, unlike the substring checks used for air.
                Case "03" 'RCR
                    For Each row As DataRow In rowsM208_SUP_COMM
                        Dim SEQ As String = row.Item("SEQ")
                        Dim PRIORITY_RANK As String = row.Item("PRIORITY_RANK")
                        Dim CARRIER_CD_Common As String = row.Item("CARRIER_CD")
                        Dim DEP_PLACE_CD As String = row.Item("DEP_PLACE_CD")
                        Dim ARR_PLACE_CD As String = row.Item("ARR_PLACE_CD")
                        Dim SEAT_CLASS_RCR As String = row.Item("SEAT_CLASS")
                        Dim RATE_PRICE_KBN_Common As String = row.Item("RATE_PRICE_KBN")
                        Dim RATE_PRICE_Common As String = row.Item("RATE_PRICE")
                        Dim TAX_RATE_Common As Decimal = row.Item("TAX_RATE")

                        Dim blSearchRowCommon As Boolean = True
                        Dim count_Match_Common As Integer = 0

                        If Not CARRIER_CD_Common = "" Then
                            If CARRIER_CD = CARRIER_CD_Common Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not DEP_PLACE_CD = "" Then
                            If DEP_PLACE = DEP_PLACE_CD Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not ARR_PLACE_CD = "" Then
                            If ARR_PLACE = ARR_PLACE_CD Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not SEAT_CLASS_RCR = "" Then
                            If SEAT_CLASS = SEAT_CLASS_RCR Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If

                        If blSearchRowCommon Then
                            dtM208_SUP_COMM.Rows.Add(SEQ, count_Match_Common, PRIORITY_RANK, RATE_PRICE_KBN_Common, RATE_PRICE_Common, TAX_RATE_Common)
                        End If

                    Next
                ' Kind 05 requires arrival place and option kind to equal the master values when
                ' those values are set.
                Case "05" 'オプション
                    For Each row As DataRow In rowsM208_SUP_COMM
                        Dim SEQ As String = row.Item("SEQ")
                        Dim PRIORITY_RANK As String = row.Item("PRIORITY_RANK")
                        Dim ARR_PLACE_CD As String = row.Item("ARR_PLACE_CD")
                        Dim OPTION_KBN_Common As String = row.Item("OPTION_KBN")
                        Dim RATE_PRICE_KBN_Common As String = row.Item("RATE_PRICE_KBN")
                        Dim RATE_PRICE_Common As String = row.Item("RATE_PRICE")
                        Dim TAX_RATE_Common As Decimal = row.Item("TAX_RATE")

                        Dim blSearchRowCommon As Boolean = True
                        Dim count_Match_OPT As Integer = 0

                        If Not ARR_PLACE_CD = "" Then
                            If ARR_PLACE = ARR_PLACE_CD Then
                                count_Match_OPT += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If

                        If Not OPTION_KBN_Common = "" Then
                            If OPTION_KBN = OPTION_KBN_Common Then
                                count_Match_OPT += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If

                        If blSearchRowCommon Then
                            dtM208_SUP_COMM.Rows.Add(SEQ, count_Match_OPT, PRIORITY_RANK, RATE_PRICE_KBN_Common, RATE_PRICE_Common, TAX_RATE_Common)
                        End If

                    Next
                ' Every other goods kind matches departure place by substring, which needs a
                ' non-empty input, and arrival place by exact equality.
                Case Else
                    For Each row As DataRow In rowsM208_SUP_COMM
                        Dim SEQ As String = row.Item("SEQ")
                        Dim PRIORITY_RANK As String = row.Item("PRIORITY_RANK")
                        Dim DEP_PLACE_CD As String = row.Item("DEP_PLACE_CD")
                        Dim ARR_PLACE_CD As String = row.Item("ARR_PLACE_CD")
                        Dim RATE_PRICE_KBN_Common As String = row.Item("RATE_PRICE_KBN")
                        Dim RATE_PRICE_Common As String = row.Item("RATE_PRICE")
                        Dim TAX_RATE_Common As Decimal = row.Item("TAX_RATE")

                        Dim blSearchRowCommon As Boolean = True
                        Dim count_Match_Common As Integer = 0

                        If Not DEP_PLACE_CD = "" Then
                            If DEP_PLACE <> "" AndAlso DEP_PLACE_CD.Contains(DEP_PLACE) Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If
                        If Not ARR_PLACE_CD = "" Then
                            If ARR_PLACE = ARR_PLACE_CD Then
                                count_Match_Common += 1
                            Else
                                blSearchRowCommon = False
                            End If
                        End If

                        If blSearchRowCommon Then
                            dtM208_SUP_COMM.Rows.Add(SEQ, count_Match_Common, PRIORITY_RANK, RATE_PRICE_KBN_Common, RATE_PRICE_Common, TAX_RATE_Common)
                        End If

                    Next
            End Select

            ' The empty filter keeps all candidates, and sorting by score and then priority puts
            ' the most specific row first. Example: a row matching carrier only (COUNT 1,
            ' PRIORITY_RANK 9) loses to a row matching carrier and departure (COUNT 2,
            ' PRIORITY_RANK 1).
            rowSel = dtM208_SUP_COMM.Select("", "COUNT DESC,PRIORITY_RANK DESC")
            ' If no candidate survived the goods-kind checks, the outputs are left unchanged, just
            ' as when the first filter finds nothing.
            If rowSel.Length > 0 Then
                RATE_PRICE_KBN = rowSel(0)("RATE_PRICE_KBN")
                RATE_PRICE = rowSel(0)("RATE_PRICE")
                TAX_RATE = rowSel(0)("TAX_RATE")
            End If

        End Sub


        ''' <summary>
        ''' 単価(税抜額)を返却する
        ''' </summary>
        ''' <param name="dtM123_RT_SUP_SALE_RATE">掛け率マスタ</param>
        ''' <param name="CITY_CD">主管支店コード</param>
        ''' <param name="GOODS_CD">スケジュールコード</param>
        ''' <param name="_DATE">条件日付</param>
        ''' <param name="OriginalPrice">掛け率適用前単価</param>
        ''' <returns>適用条件を満たす掛け率を適用して算出した単価</returns>
        ''' <remarks></remarks>
        Public Function GetPriceB2B(ByVal dtM123_RT_SUP_SALE_RATE As DataTable, _
                                    ByVal CITY_CD As String, _
                                    ByVal GOODS_CD As String, _
                                    ByVal _DATE As DateTime, _
                                    ByVal OriginalPrice As Integer _
                                    , ByVal RoundUnit As Integer) As Integer
            ' The first lookup wants a row valid on _DATE within TERM_FROM to TERM_TO, whose
            ' FROM_PRICE to TO_PRICE band contains OriginalPrice, for exactly this GOODS_CD and
            ' for this city or for any city (blank CITY_CD). Every lookup sorts by SALE_RATE
            ' descending, so when several rows qualify the highest rate is used.
            Dim rowSel() As DataRow

            '掛け率取得行が存在するかチェック
            rowSel = dtM123_RT_SUP_SALE_RATE.Select(String.Format("TERM_FROM <= #{0}# AND #{0}# <= TERM_TO AND FROM_PRICE <= " & OriginalPrice & " AND " & OriginalPrice & " <= TO_PRICE AND CITY_CD IN ('', '" & CITY_CD & "') AND GOODS_CD = '" & GOODS_CD & "'", _DATE), "SALE_RATE DESC")

            ' Second lookup, run only when the first found nothing: a city-specific row that
            ' applies to all goods (blank GOODS_CD).
            If rowSel.Length = 0 Then
                '類似している項目がなかったので、削除する
                rowSel = dtM123_RT_SUP_SALE_RATE.Select(String.Format("TERM_FROM <= #{0}# AND #{0}# <= TERM_TO AND FROM_PRICE <= " & OriginalPrice & " AND " & OriginalPrice & " <= TO_PRICE AND CITY_CD = '" & CITY_CD & "' AND GOODS_CD = ''", _DATE), "SALE_RATE DESC")
            End If

            ' Last lookup: a row that is blank on both city and goods, the broadest default within
            ' the date and price band.
            If rowSel.Length = 0 Then
                '類似している項目がなかったので、削除する
                rowSel = dtM123_RT_SUP_SALE_RATE.Select(String.Format("TERM_FROM <= #{0}# AND #{0}# <= TERM_TO AND FROM_PRICE <= " & OriginalPrice & " AND " & OriginalPrice & " <= TO_PRICE AND CITY_CD  ='' AND GOODS_CD = ''", _DATE), "SALE_RATE DESC")
            End If

            '一致行が存在しなかった場合は-1を返却
            If rowSel.Length = 0 Then Return -1

            ' Row 0 has the highest SALE_RATE among the rows of whichever lookup succeeded; -1 has
            ' already been returned if all three failed.
            Dim SALE_RATE As Decimal = rowSel(0)("SALE_RATE")

            Dim DISCOUNT_RATE As Decimal = rowSel(0)("DISCOUNT_RATE")

            '単価(税抜額)算出処理
            Dim strOriginalPrice As Integer = CInt(_set.ToRoundUp(OriginalPrice * (SALE_RATE / 100), RoundUnit))

            ' The result is the original price plus the SALE_RATE percentage of it, rounded by
            ' _set.ToRoundUp to RoundUnit. Example: OriginalPrice 10000 and SALE_RATE 12 give 1200
            ' before rounding, so the method returns 10000 plus the rounded 1200.
            Return OriginalPrice + strOriginalPrice
        End Function
    End Class
End Namespace
