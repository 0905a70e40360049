' Translates airline carrier codes and fare-basis codes into other forms used by the program.
' ConvIataCarrierCd and ConvRealCarrierCd map three-letter carrier codes to two-letter ones and
' back, and GetAccCdShareHolderFee calls the first to normalise its carrier before picking a code.
' GetFareBasisName and GetFareBasisNameNew each work out a seat class from the fare code's suffix
' and pass it back through a ByRef argument. They also return a Japanese fare label and a
' changeability flag; the first keys the label on carrier and seat class, the second mostly on the
' fare code alone. GetTicketLimitDays turns a fare type string into a day count. The class keeps
' no fields, so its methods can be called in any order.
Imports Newtonsoft.Json.Linq
Imports System.Text.RegularExpressions

Namespace util
''' <summary>
''' Has no fields. Every method reads only its arguments, plus ByRef outputs written back to the
''' caller.
''' </summary>
Public Class RealTicketUtil

    '航空会社IATAコードを日本語コードに変換する処理
    Public Function ConvIataCarrierCd(CARRIER_CD As String) As String
        Select Case CARRIER_CD
            Case "ADO"
                Return "HD"
            Case "AMX"
                Return "MZ"
            Case "ANA"
                Return "NH"
            Case "FDA"
                Return "JH"
            Case "HAC"
                Return "HC"
            Case "IBX"
                Return "FW"
            Case "JAC"
                Return "JN"
            ' J-AIR is folded into JL, so a later ConvRealCarrierCd("JL") gives JAL, not J-AIR.
            Case "JAL", "J-AIR"
                Return "JL"
            Case "JTA"
                Return "NU"
            Case "ORC"
                Return "OC"
            Case "RAC"
                Return "RC"
            Case "SFJ"
                Return "7G" '2019/11/05修正
            Case "SKY"
                Return "BC" '2019/11/05修正
            ' SNJ is folded into 6J as well; reversing 6J gives SNA unless the caller passes
            ' isICAO True.
            Case "SNA", "SNJ"
                Return "6J" '2020/01/02修正　※ICAOコードは含まないものとする(将来対応)
            Case "PMM"
                Return "MM" '2019/10/01修正
            Case "JGK"
                Return "GK" '2019/10/01修正
            Case "AJW"
                Return "JW" '2019/10/01修正
            Case "SIJ"
                Return "IJ" '2019/10/01修正
            Case "ADJ"
                Return "DJ" '2019/10/01修正
        End Select
        ' Reached for every unlisted code. An empty string or Nothing matches no case above and is
        ' returned as given.
        Return CARRIER_CD
    End Function

    '航空会社IATAコードを日本語コードに変換する処理
    Public Function ConvRealCarrierCd(CARRIER_CD As String, Optional isICAO As Boolean = False) As String
        Select Case CARRIER_CD
            Case "HD"
                Return "ADO"
            Case "MZ"
                Return "AMX"
            Case "NH"
                Return "ANA"
            Case "JH"
                Return "FDA"
            Case "HC"
                Return "HAC"
            Case "FW"
                Return "IBX"
            Case "JN"
                Return "JAC"
            Case "JL"
                Return "JAL"
            Case "NU"
                Return "JTA"
            Case "OC"
                Return "ORC"
            Case "RC"
                Return "RAC"
            Case "MQ", "7G"
                Return "SFJ"
            Case "BC"
                Return "SKY"
            Case "6J"
                If isICAO Then
                    Return "SNJ"
                Else
                    Return "SNA"
                End If
            Case "MM"
                Return "PMM" '2019/10/01修正
            Case "GK"
                Return "JGK" '2019/10/01修正
            Case "JW"
                Return "AJW" '2019/10/01修正
            Case "IJ"
                Return "SIJ" '2019/10/01修正
            Case "DJ"
                Return "ADJ" '2019/10/01修正
        End Select
        Return CARRIER_CD
    End Function

    ''' <summary>
    ''' Returns a carrier-specific Japanese label for a fare-basis code and passes the seat class
    ''' back through SEAT_CLASS_CD. The seat class is found first from the code's suffix; then the
    ''' carrier, in two- or three-letter form, and the seat class together select a table.
    ''' isChangeable is written only when a label matches. Example: ("tokuwari7C_j", seat, "JAL")
    ''' sets seat to J and returns 特便割引7, with isChangeable False.
    ''' </summary>
    Public Function GetFareBasisName(FARE_BASIS_CD As String, ByRef SEAT_CLASS_CD As String, CARRIER_CD As String, Optional ByRef isChangeable As Boolean = False) As String

        ' An empty code returns "" before SEAT_CLASS_CD is assigned, so the caller's seat class is
        ' left as it was. A Nothing code throws NullReferenceException here.
        If FARE_BASIS_CD.Equals("") Then Return ""

        ' Default result. If no table below matches, the caller gets the fare code itself back and
        ' isChangeable keeps its incoming value.
        GetFareBasisName = FARE_BASIS_CD

        '運賃クラス文字抽出
        Select Case True
            ' The first suffix that matches sets the class, and a code with no known suffix, such
            ' as tokuwari28, is Y. The _p suffix depends on the carrier: PMM/MM keep Y, so the
            ' Peach table further down, which looks only at Y, still sees tokuwari3_p.
            Case FARE_BASIS_CD.EndsWith("_p")
                Select Case CARRIER_CD
                    ' CARRIER_CD is compared exactly as passed, which is why both the two-letter
                    ' and three-letter forms are listed.
                    Case "PMM", "MM"
                        SEAT_CLASS_CD = "Y"
                    Case Else
                        SEAT_CLASS_CD = "P"
                End Select
            Case FARE_BASIS_CD.EndsWith("_f")
                SEAT_CLASS_CD = "F"
            Case FARE_BASIS_CD.EndsWith("_j")
                SEAT_CLASS_CD = "J"
            Case Else
                SEAT_CLASS_CD = "Y"
        End Select

        ' Each carrier branch accepts both code forms. Carriers with no branch here, such as HC,
        ' JN, NU and RC, which ConvIataCarrierCd can produce, get the raw code as their label.
        ' Inside a branch, a seat class that has no table (J for ANA, for instance) also leaves
        ' the raw code.
        Select Case CARRIER_CD
            Case "NH", "ANA"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃・フレックス"
                            isChangeable = True
                        Case "tokuwari1"
                            GetFareBasisName = "特割・バリュー1"
                            isChangeable = False
                        Case "tokuwari3"
                            GetFareBasisName = "特割・バリュー3"
                            isChangeable = False
                        Case "tokuwari7"
                            GetFareBasisName = "特割・バリュー7"
                            isChangeable = False
                        Case "tokuwari21"
                            GetFareBasisName = "旅割・スーパーバリュー21"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "旅割・スーパーバリュー28"
                            isChangeable = False
                        Case "tokuwari45"
                            GetFareBasisName = "特割・スーパーバリュー45"
                            isChangeable = False
                        Case "tokuwari55"
                            GetFareBasisName = "旅割・スーパーバリュー55"
                            isChangeable = False
                        Case "tokuwari75"
                            GetFareBasisName = "旅割・スーパーバリュー75"
                            isChangeable = False
                        Case "tokubetuana"
                            GetFareBasisName = "株主優待割引"
                            isChangeable = True
                    End Select
                ElseIf SEAT_CLASS_CD.Equals("P") Then
                    ' ANA premium table, reached only for codes ending in _p because only that
                    ' suffix sets P for this carrier.
                    Select Case FARE_BASIS_CD
                        Case "normal_p"
                            GetFareBasisName = "プレミアム運賃"
                            isChangeable = True
                        ' The plain and B variants of the 3-day premium fare share one label.
                        Case "tokuwari3_p", "tokuwari3B_p"
                            GetFareBasisName = "プレミアム特割・バリュープレミアム3"
                            isChangeable = False
                        Case "tokuwari28_p"
                            GetFareBasisName = "プレミアム旅割28・スーパーバリュープレミアム28"
                            isChangeable = False
                        Case "tokubetuana_p"
                            GetFareBasisName = "プレミアム株主優待割引"
                            isChangeable = True
                    End Select
                End If
            Case "JL", "JAL"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        ' JAL's lettered variants B to D, and also E for the 7- and 21-day fares,
                        ' collapse to the label of the base code.
                        Case "tokuwari1", "tokuwari1B", "tokuwari1C", "tokuwari1D"
                            GetFareBasisName = "特便割引1"
                            isChangeable = False
                        Case "tokuwari3", "tokuwari3B", "tokuwari3C", "tokuwari3D"
                            GetFareBasisName = "特便割引3"
                            isChangeable = False
                        Case "tokuwari7", "tokuwari7B", "tokuwari7C", "tokuwari7D", "tokuwari7E"
                            GetFareBasisName = "特便割引7"
                            isChangeable = False
                        Case "tokuwari21", "tokuwari21B", "tokuwari21C", "tokuwari21D", "tokuwari21E"
                            GetFareBasisName = "特便割引21"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "先得割引タイプA"
                            isChangeable = False
                        Case "tokuwari45"
                            GetFareBasisName = "先得割引タイプB"
                            isChangeable = False
                        Case "tokuwari55"
                            GetFareBasisName = "スーパー先得"
                            isChangeable = False
                        Case "tokuwari75"
                            GetFareBasisName = "ウルトラ先得"
                            isChangeable = False
                        Case "tokubetujal"
                            GetFareBasisName = "株主割引"
                            isChangeable = True
                    End Select
                ElseIf SEAT_CLASS_CD.Equals("J") Then
                    ' The J and F tables repeat the Y labels with the matching suffix. F has no
                    ' entries past 21 days, so tokuwari28_f falls through and returns the raw
                    ' code.
                    Select Case FARE_BASIS_CD
                        Case "normal_j"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        Case "tokuwari1_j", "tokuwari1B_j", "tokuwari1C_j", "tokuwari1D_j"
                            GetFareBasisName = "特便割引1"
                            isChangeable = False
                        Case "tokuwari3_j", "tokuwari3B_j", "tokuwari3C_j", "tokuwari3D_j"
                            GetFareBasisName = "特便割引3"
                            isChangeable = False
                        Case "tokuwari7_j", "tokuwari7B_j", "tokuwari7C_j", "tokuwari7D_j", "tokuwari7E_j"
                            GetFareBasisName = "特便割引7"
                            isChangeable = False
                        Case "tokuwari21_j", "tokuwari21B_j", "tokuwari21C_j", "tokuwari21D_j", "tokuwari21E_j"
                            GetFareBasisName = "特便割引21"
                            isChangeable = False
                        Case "tokuwari28_j"
                            GetFareBasisName = "先得割引タイプA"
                            isChangeable = False
                        Case "tokuwari45_j"
                            GetFareBasisName = "先得割引タイプB"
                            isChangeable = False
                        Case "tokuwari55_j"
                            GetFareBasisName = "スーパー先得"
                            isChangeable = False
                        Case "tokuwari75_j"
                            GetFareBasisName = "ウルトラ先得"
                            isChangeable = False
                        Case "tokubetujal_j"
                            GetFareBasisName = "株主割引"
                            isChangeable = True
                    End Select
                ElseIf SEAT_CLASS_CD.Equals("F") Then
                    Select Case FARE_BASIS_CD
                        Case "normal_f"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        Case "tokuwari1_f", "tokuwari1B_f", "tokuwari1C_f", "tokuwari1D_f"
                            GetFareBasisName = "特便割引1"
                            isChangeable = False
                        Case "tokuwari3_f", "tokuwari3B_f", "tokuwari3C_f", "tokuwari3D_f"
                            GetFareBasisName = "特便割引3"
                            isChangeable = False
                        Case "tokuwari7_f", "tokuwari7B_f", "tokuwari7C_f", "tokuwari7D_f", "tokuwari7E_f"
                            GetFareBasisName = "特便割引7"
                            isChangeable = False
                        Case "tokuwari21_f", "tokuwari21B_f", "tokuwari21C_f", "tokuwari21D_f", "tokuwari21E_f"
                            GetFareBasisName = "特便割引21"
                            isChangeable = False
                        Case "tokubetujal_f"
                            GetFareBasisName = "株主割引"
                            isChangeable = True
                    End Select
                End If
            ' SKY's Y table lists only three codes. Note that freeflex is changeable but flex is
            ' not.
            Case "SKY", "BC"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        Case "flex"
                            GetFareBasisName = "いま得"
                            isChangeable = False
                        Case "freeflex"
                            GetFareBasisName = "たす得"
                            isChangeable = True
                    End Select
                End If
            ' SNA uses its own labels for the same tokuwari codes. tokuwari14 and tokuwari35
            ' appear only for this carrier in this function.
            Case "SNA", "6J"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        Case "tokuwari1"
                            GetFareBasisName = "特売り1日前"
                            isChangeable = False
                        Case "tokuwari3"
                            GetFareBasisName = "特売り3日前"
                            isChangeable = False
                        Case "tokuwari7"
                            GetFareBasisName = "特売り7日前"
                            isChangeable = False
                        Case "tokuwari14"
                            GetFareBasisName = "バーゲン14"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "バーゲン28"
                            isChangeable = False
                        Case "tokuwari35"
                            GetFareBasisName = "バーゲン35"
                            isChangeable = False
                        Case "tokuwari60"
                            GetFareBasisName = "バーゲン60"
                            isChangeable = False
                        Case "tokuwari75"
                            GetFareBasisName = "バーゲン75"
                            isChangeable = False
                        Case "tokubetusna"
                            GetFareBasisName = "株主割引"
                            isChangeable = True
                    End Select
                End If
            Case "JH", "FDA"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        Case "tokuwari1"
                            GetFareBasisName = "ドリーム割"
                            isChangeable = False
                        ' All fifteen lettered codes, A through O, give the same FDA label. Plain
                        ' tokuwari7 is not listed for FDA and returns the raw code.
                        Case "tokuwari7A", "tokuwari7B", "tokuwari7C", "tokuwari7D", "tokuwari7E", "tokuwari7F", "tokuwari7G", "tokuwari7H", "tokuwari7I", "tokuwari7J", "tokuwari7K", "tokuwari7L", "tokuwari7M", "tokuwari7N", "tokuwari7O"
                            GetFareBasisName = "ひょいとe割"
                            isChangeable = False
                        Case "tokuwari45"
                            GetFareBasisName = "45割"
                            isChangeable = False
                    End Select
                End If
            Case "7G", "SFJ"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        ' Here plain tokuwari1 is treated the same as tokuwari1A.
                        Case "tokuwari1", "tokuwari1A"
                            GetFareBasisName = "STAR1A"
                            isChangeable = False
                        Case "tokuwari1B"
                            GetFareBasisName = "STAR1B"
                            isChangeable = False
                        Case "tokuwari3"
                            GetFareBasisName = "STAR3"
                            isChangeable = False
                        Case "tokuwari7"
                            GetFareBasisName = "STAR7"
                            isChangeable = False
                        Case "tokuwari21"
                            GetFareBasisName = "そら旅21"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "そら旅28"
                            isChangeable = False
                        Case "tokuwari45"
                            GetFareBasisName = "そら旅45"
                            isChangeable = False
                        Case "tokuwari60"
                            GetFareBasisName = "そら旅60"
                            isChangeable = False
                        Case "tokuwari75"
                            GetFareBasisName = "そら旅75"
                            isChangeable = False
                        Case "tokuwari80"
                            GetFareBasisName = "そら旅80"
                            isChangeable = False
                        Case "tokubetusfj"
                            GetFareBasisName = "株主割引"
                            isChangeable = True
                    End Select
                End If
            Case "HD", "ADO"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        Case "tokuwari1"
                            GetFareBasisName = "DOバリュー1"
                            isChangeable = False
                        ' As with SFJ above, the unlettered code is grouped with variant A.
                        Case "tokuwari3", "tokuwari3A"
                            GetFareBasisName = "DOバリュー3A"
                            isChangeable = False
                        Case "tokuwari3B"
                            GetFareBasisName = "DOバリュー3B"
                            isChangeable = False
                        Case "tokuwari3C"
                            GetFareBasisName = "DOバリュー3C"
                            isChangeable = False
                        Case "tokuwari21"
                            GetFareBasisName = "AIRDOスペシャル21"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "AIRDOスペシャル28"
                            isChangeable = False
                        Case "tokuwari45"
                            GetFareBasisName = "AIRDOスペシャル45"
                            isChangeable = False
                        Case "tokuwari55"
                            GetFareBasisName = "AIRDOスペシャル55"
                            isChangeable = False
                        Case "tokuwari75"
                            GetFareBasisName = "AIRDOスペシャル75"
                            isChangeable = False
                        Case "tokubetuado"
                            GetFareBasisName = "株主割引"
                            isChangeable = True
                    End Select
                End If
            ' GK has a single mapped code. Every other fare for this carrier returns the raw code.
            Case "GK", "JGK"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "kingaku2"
                            GetFareBasisName = "Starter"
                            isChangeable = False
                    End Select
                End If
            Case "MM", "PMM"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        ' Both Peach entries sit under Y because the suffix step forced _p to Y
                        ' for this carrier. tokuwari3_p is the only Peach fare marked changeable.
                        Case "tokuwari3"
                            GetFareBasisName = "シンプルピーチ"
                            isChangeable = False
                        Case "tokuwari3_p"
                            GetFareBasisName = "バリューピーチ"
                            isChangeable = True
                    End Select
                End If
            Case "IJ", "SIJ"
                ' For IJ/SIJ the Y, P and F classes share one table, so the fare code alone picks
                ' the label.
                If SEAT_CLASS_CD.Equals("Y") OrElse SEAT_CLASS_CD.Equals("P") OrElse SEAT_CLASS_CD.Equals("F") Then
                    Select Case FARE_BASIS_CD
                        Case "tokuwari3"
                            GetFareBasisName = "スプリング"
                            isChangeable = False
                        Case "tokuwari3_p"
                            GetFareBasisName = "スプリングプラス"
                            isChangeable = False
                        Case "normal_f"
                            GetFareBasisName = "ラッキースプリング"
                            isChangeable = "03"
                    End Select
                End If
            ' IBX and ORC label the normal fare 片道運賃 rather than 普通運賃.
            Case "FW", "IBX"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "片道運賃"
                            isChangeable = True
                        Case "tokuwari1"
                            GetFareBasisName = "IBEX WEB1"
                            isChangeable = False
                        Case "tokuwari3"
                            GetFareBasisName = "IBEX WEB3"
                            isChangeable = False
                        Case "tokuwari7"
                            GetFareBasisName = "IBEX7"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "IBEX28"
                            isChangeable = False
                        Case "tokuwari45"
                            GetFareBasisName = "IBEX45"
                            isChangeable = False
                    End Select
                End If
            ' AMX maps normal and three tokuwari codes. Other codes keep the raw value.
            Case "MZ", "AMX"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "普通運賃"
                            isChangeable = True
                        Case "tokuwari1"
                            GetFareBasisName = "早勝1"
                            isChangeable = False
                        Case "tokuwari7"
                            GetFareBasisName = "早勝7"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "早勝28"
                            isChangeable = False
                    End Select
                End If
            Case "OC", "ORC"
                If SEAT_CLASS_CD.Equals("Y") Then
                    Select Case FARE_BASIS_CD
                        Case "normal"
                            GetFareBasisName = "片道運賃"
                            isChangeable = True
                        Case "tokuwari1"
                            GetFareBasisName = "ORCマリン1"
                            isChangeable = False
                        Case "tokuwari28"
                            GetFareBasisName = "ORCブルー28"
                            isChangeable = False
                        Case "tokuwari60"
                            GetFareBasisName = "ORCブルー60"
                            isChangeable = False
                    End Select
                End If
        End Select

    End Function

    ''' <summary>
    ''' Uses the same seat-class step and ByRef outputs as GetFareBasisName, but picks the label
    ''' from the fare code alone. The carrier is checked in only three places: tokuwari3,
    ''' tokuwari3_p and the lettered tokuwari7 codes. Labels are generic and spell out the booking
    ''' deadline and changeability, e.g. tokuwari45_j gives 45日前迄 特割45 (変更不可). SEAT_CLASS_CD is set
    ''' for the caller but never read by the lookup.
    ''' </summary>
    Public Function GetFareBasisNameNew(FARE_BASIS_CD As String, ByRef SEAT_CLASS_CD As String, CARRIER_CD As String, Optional ByRef isChangeable As Boolean = False) As String

        ' Same early exit as GetFareBasisName: an empty code returns "" and leaves both ByRef
        ' arguments untouched.
        If FARE_BASIS_CD.Equals("") Then Return ""

        ' Fallback result for any code the Select below does not list.
        GetFareBasisNameNew = FARE_BASIS_CD

        '運賃クラス文字抽出
        Select Case True
            ' Same suffix rules as GetFareBasisName, so both functions report the same seat class
            ' for a given code and carrier.
            Case FARE_BASIS_CD.EndsWith("_p")
                Select Case CARRIER_CD
                    Case "PMM", "MM"
                        SEAT_CLASS_CD = "Y"
                    Case Else
                        SEAT_CLASS_CD = "P"
                End Select
            Case FARE_BASIS_CD.EndsWith("_f")
                SEAT_CLASS_CD = "F"
            Case FARE_BASIS_CD.EndsWith("_j")
                SEAT_CLASS_CD = "J"
            Case Else
                SEAT_CLASS_CD = "Y"
        End Select

        Select Case FARE_BASIS_CD

            ' normal with any suffix gets one changeable label; the suffix does not change the
            ' text.
            Case "normal", "normal_j", "normal_f", "normal_p"
                GetFareBasisNameNew = "当日予約 通常運賃 (変更可能)"
                isChangeable = True

            Case "tokuwari1", "tokuwari1_j", "tokuwari1_f", "tokuwari1_p", "tokuwari1B", "tokuwari1B_j", "tokuwari1B_f", "tokuwari1B_p",
                    "tokuwari1C", "tokuwari1C_j", "tokuwari1C_f", "tokuwari1C_p", "tokuwari1D", "tokuwari1D_j", "tokuwari1E"
                GetFareBasisNameNew = "前日迄 特割1 (変更不可)"
                isChangeable = False

            ' Only Peach (PMM/MM) gets its own name for tokuwari3. Both paths set isChangeable
            ' False.
            Case "tokuwari3"
                Select Case CARRIER_CD
                    Case "PMM", "MM"
                        GetFareBasisNameNew = "シンプルピーチ"
                    Case Else
                        GetFareBasisNameNew = "3日前迄 特割3 (変更不可)"
                End Select
                isChangeable = False

            ' Example: tokuwari3_p under MM gives バリューピーチ and True; under ANA it gives the generic
            ' 特割3 label and False. The seat class is Y for MM and P for ANA.
            Case "tokuwari3_p"
                Select Case CARRIER_CD
                    Case "PMM", "MM"
                        GetFareBasisNameNew = "バリューピーチ"
                        isChangeable = True
                    Case Else
                        GetFareBasisNameNew = "3日前迄 特割3 (変更不可)"
                        isChangeable = False
                End Select

            ' These 3-day codes ignore the carrier, so Peach's name applies only to the unlettered
            ' codes handled above.
            Case "tokuwari3_j", "tokuwari3_f", "tokuwari3B", "tokuwari3B_j", "tokuwari3B_f", "tokuwari3B_p", "tokuwari3C", "tokuwari3C_j",
                    "tokuwari3C_f", "tokuwari3C_p", "tokuwari3D", "tokuwari3D_j", "tokuwari3D_f", "tokuwari3E"
                GetFareBasisNameNew = "3日前迄 特割3 (変更不可)"
                isChangeable = False

            Case "tokuwari7", "tokuwari7_j", "tokuwari7_f", "tokuwari7_p"
                GetFareBasisNameNew = "7日前迄 特割7 (変更不可)"
                isChangeable = False

            ' FDA keeps its own label for the lettered 7-day codes. tokuwari7D_j is the only
            ' suffixed code in this list, so a code such as tokuwari7B_j falls through to Case
            ' Else.
            Case "tokuwari7A", "tokuwari7B", "tokuwari7C", "tokuwari7D", "tokuwari7D_j", "tokuwari7E", "tokuwari7F", "tokuwari7G", "tokuwari7H", "tokuwari7I",
                    "tokuwari7J", "tokuwari7K", "tokuwari7L", "tokuwari7M", "tokuwari7N", "tokuwari7O"
                Select Case CARRIER_CD
                    Case "JH", "FDA"
                        GetFareBasisNameNew = "ひょいとe割"
                    Case Else
                        GetFareBasisNameNew = "7日前迄 特割7 (変更不可)"
                End Select
                isChangeable = False

            Case "tokuwari14"
                GetFareBasisNameNew = "14日前迄 特割14 (変更不可)"
                isChangeable = False

            ' Not every letter and suffix mix is listed. For example, tokuwari21C or tokuwari21_p
            ' return the raw code.
            Case "tokuwari21", "tokuwari21_j", "tokuwari21_f", "tokuwari21B", "tokuwari21E", "tokuwari21E_j", "tokuwari21E_f"
                GetFareBasisNameNew = "21日前迄 特割21 (変更不可)"
                isChangeable = False

            Case "tokuwari28", "tokuwari28_j", "tokuwari28_p", "tokuwari28B", "tokuwari28B_j", "tokuwari28E"
                GetFareBasisNameNew = "28日前迄 特割28 (変更不可)"
                isChangeable = False

            Case "tokuwari35"
                GetFareBasisNameNew = "35日前迄 特割35 (変更不可)"
                isChangeable = False

            Case "tokuwari45", "tokuwari45_j"
                GetFareBasisNameNew = "45日前迄 特割45 (変更不可)"
                isChangeable = False

            Case "tokuwari55", "tokuwari55_j"
                GetFareBasisNameNew = "55日前迄 特割55 (変更不可)"
                isChangeable = False

            Case "tokuwari60"
                GetFareBasisNameNew = "60日前迄 特割60 (変更不可)"
                isChangeable = False

            Case "tokuwari75", "tokuwari75_j"
                GetFareBasisNameNew = "75日前迄 特割75 (変更不可)"
                isChangeable = False

            Case "tokuwari80"
                GetFareBasisNameNew = "80日前迄 特割80 (変更不可)"
                isChangeable = False

            ' The bracket tag comes from the fare code, not from CARRIER_CD, so tokubetujal passed
            ' with an ANA carrier still shows [JAL].
            Case "tokubetujal", "tokubetujal_j", "tokubetujal_f"
                GetFareBasisNameNew = "当日迄 株主優待割引運賃 (変更可)  [JAL]"
                isChangeable = True

            Case "tokubetuana", "tokubetuana_p"
                GetFareBasisNameNew = "当日迄 株主優待割引運賃 (変更可)  [ANA]"
                isChangeable = True

            Case "tokubetusfj"
                GetFareBasisNameNew = "当日迄 株主優待割引運賃 (変更可)  [SFJ]"
                isChangeable = True

            Case "tokubetusna"
                GetFareBasisNameNew = "当日迄 株主優待割引運賃 (変更可)  [SNA]"
                isChangeable = True

            Case "tokubetuado"
                GetFareBasisNameNew = "当日迄 株主優待割引運賃 (変更可)  [ADO]"
                isChangeable = True

            ' oufuku, skymate1, seniormate and special are labelled only in this function.
            ' GetFareBasisName returns them unchanged.
            Case "oufuku", "oufuku_j", "oufuku_f"
                GetFareBasisNameNew = "当日迄 往復割引 (変更可)"
                isChangeable = True

            Case "skymate1"
                GetFareBasisNameNew = "前日迄 U21直前割 (変更不可) [12～21歳]"
                isChangeable = False

            Case "seniormate"
                GetFareBasisNameNew = "前日迄 シニアメイト1 (変更不可) [60歳以上]"
                isChangeable = False

            Case "special"
                GetFareBasisNameNew = "期間限定SKYセール (変更不可) [期間内のみ]"
                isChangeable = False

            ' flex is mapped here for every carrier; GetFareBasisName labels it only under SKY/BC.
            ' freeflex is not listed and comes back raw.
            Case "flex"
                GetFareBasisNameNew = "3日前迄 いま得 (変更不可)"
                isChangeable = False

            ' kingaku2 gets the same label whatever the carrier, unlike GetFareBasisName, which
            ' maps it only for GK/JGK.
            Case "kingaku2"
                GetFareBasisNameNew = "Starter"                                   '2020-12-08 RR暫定対応（GKさんの場合）
                isChangeable = False

            ' Nothing to do. The result already holds the raw fare code, and isChangeable keeps
            ' the caller's value.
            Case Else

        End Select

    End Function

    ''' <summary>
    ''' Picks a code string from the carrier, the direction in GOING_RETURN_KBN ("01" or "02") and,
    ''' for some carriers, the segment order. Any unlisted carrier or direction gives "".
    ''' </summary>
    Public Function GetAccCdShareHolderFee(CARRIER_CD As String, GOING_RETURN_KBN As String, SEGMENT_SEQ As String) As String


        ' Empty string is the answer for every combination the cases below do not cover.
        GetAccCdShareHolderFee = ""

        ' Codes longer than two characters go through ConvIataCarrierCd, so ANA and NH, or JAL and
        ' JL, reach the same case. Unknown long codes stay as they are and match nothing. A
        ' Nothing carrier throws here on .Length.
        If 2 < CARRIER_CD.Length Then CARRIER_CD = ConvIataCarrierCd(CARRIER_CD)

        Select Case CARRIER_CD
            Case "NH"   'ANA
                ' SEGMENT_SEQ is parsed with CDbl only in the NH and JL groups, so a non-numeric
                ' value throws InvalidCastException here but is ignored for other carriers.
                ' Segment 1 splits by direction; any other segment gets N009 whatever the
                ' direction. Example: NH, "02", "1" gives N008; NH, "02", "2" gives N009; NH,
                ' "03", "1" gives "".
                If CDbl(SEGMENT_SEQ) = 1 Then
                    Select Case GOING_RETURN_KBN
                        Case "01"
                            GetAccCdShareHolderFee = "N007"
                        Case "02"
                            GetAccCdShareHolderFee = "N008"
                    End Select
                Else
                    GetAccCdShareHolderFee = "N009"
                End If
            ' Same three-way rule as NH, using L010, L011 and L012. JC is never produced by
            ' ConvIataCarrierCd, so it matches only when passed in as a two-letter code.
            Case "JL", "JN", "NU", "JC", "RC", "OC"   'JAL, JAC, JTA, JAC（JAZ), RAC, ORC
                If CDbl(SEGMENT_SEQ) = 1 Then
                    Select Case GOING_RETURN_KBN
                        Case "01"
                            GetAccCdShareHolderFee = "L010"
                        Case "02"
                            GetAccCdShareHolderFee = "L011"
                    End Select
                Else
                    GetAccCdShareHolderFee = "L012"
                End If
            ' HD, 6J and 7G ignore SEGMENT_SEQ, so it is never parsed for them; only the direction
            ' matters.
            Case "HD"   'AIRDO
                Select Case GOING_RETURN_KBN
                    Case "01"
                        GetAccCdShareHolderFee = "D29"
                    Case "02"
                        GetAccCdShareHolderFee = "D30"
                End Select
            Case "6J"   'ASG (SJ, MQ)
                Select Case GOING_RETURN_KBN
                    Case "01"
                        GetAccCdShareHolderFee = "E22"
                    Case "02"
                        GetAccCdShareHolderFee = "E23"
                End Select
            ' MQ and SJ share SFJ's codes. ConvIataCarrierCd turns SFJ into 7G, so a three-letter
            ' SFJ lands here too.
            Case "7G", "MQ", "SJ"   'SFJ
                Select Case GOING_RETURN_KBN
                    Case "01"
                        GetAccCdShareHolderFee = "SS03"
                    Case "02"
                        GetAccCdShareHolderFee = "SS04"
                End Select
        End Select


    End Function


    ''' <summary>
    ''' Works out a day count from a fare type string. Any digits it contains, joined together,
    ''' become the number. Otherwise FLEX or FREEFLEX in any letter case give 3, and everything else
    ''' gives 1. Examples: tokuwari28 gives 28, tokuwari3B_p gives 3, normal gives 1, flex gives 3.
    ''' </summary>
    Public Function GetTicketLimitDays(TICKET_TYPE As String) As Integer

        ' Default for text with neither digits nor a flex name, including the empty string.
        GetTicketLimitDays = 1

        ' This pattern matches a digit anywhere in the text. Any digit sends the
        ' value down the numeric path.
        Dim r As New Regex("[0-9]")
        ' A Nothing TICKET_TYPE makes Regex.Match throw ArgumentNullException.
        Dim mc As Match = r.Match(TICKET_TYPE)
        If mc.Success Then
            ' Every non-digit is stripped and the remaining digits are joined, so a1b2 becomes 12.
            ' CInt throws OverflowException if the digits exceed Integer range.
            GetTicketLimitDays = CInt(Regex.Replace(TICKET_TYPE, "[^0-9]", ""))
        Else
            ' ToUpper makes this check case-insensitive, unlike the exact string matches in the
            ' fare-name functions above.
            Select Case TICKET_TYPE.ToUpper
                Case "FLEX", "FREEFLEX"
                    GetTicketLimitDays = 3
            End Select
        End If

    End Function


End Class
End Namespace
