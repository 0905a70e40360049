' Builds the fixed code-and-label choice lists used across the program: prefectures, tour regions,
' reservation queue kinds, sale or pay, rate kinds, receipt methods, report forms and titles,
' reservation methods and statuses. Every method follows one pattern. It starts a new KbnDataSet,
' sends an empty code-and-label pair first when allflg is True, then sends the pairs chosen by
' lang to _kbn.setKbn. It keeps the dataset each call returns and finally returns that dataset's
' KBN table. Nothing is stored between calls apart from the class's _kbn member. RT_CD changes the
' result only in setPREFECTURE (under lang "2") and in SetREPORT_TITLE.
Namespace util
Partial Public Class SetKbn

    ''' <summary>
    ''' 都道府県
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setPREFECTURE(ByVal RT_CD As String, ByVal allflg As Boolean _
                                 , ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Each call starts from its own new dataset. Every later step passes ds to setKbn and
        ' continues with the dataset that call returns, so the table handed back is whatever the
        ' last setKbn call produced.
        Dim ds As New KbnDataSet()
        ' The empty pair is sent before any coded pair and does not depend on lang, so with allflg
        ' True it is sent even when lang is "3" or unrecognised.
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' lang is matched as an exact string. "1" gives the Japanese names and "2" the romanized
        ' ones. "3", Nothing or any other value send no prefecture pairs at all.
        Select Case lang
            Case "1" 'ユーザー画面は日本語固定
                ' Codes are zero-padded two-digit strings from 01 to 47, followed by 48 for
                ' residents overseas. The "2" branches reuse exactly these codes, so a code saved
                ' from either language names the same prefecture in the other.
                ds = _kbn.setKbn("01", "北海道", ds)
                ds = _kbn.setKbn("02", "青森県", ds)
                ds = _kbn.setKbn("03", "岩手県", ds)
                ds = _kbn.setKbn("04", "宮城県", ds)
                ds = _kbn.setKbn("05", "秋田県", ds)
                ds = _kbn.setKbn("06", "山形県", ds)
                ds = _kbn.setKbn("07", "福島県", ds)
                ds = _kbn.setKbn("08", "茨城県", ds)
                ds = _kbn.setKbn("09", "栃木県", ds)
                ds = _kbn.setKbn("10", "群馬県", ds)
                ds = _kbn.setKbn("11", "埼玉県", ds)
                ds = _kbn.setKbn("12", "千葉県", ds)
                ds = _kbn.setKbn("13", "東京都", ds)
                ds = _kbn.setKbn("14", "神奈川県", ds)
                ds = _kbn.setKbn("15", "新潟県", ds)
                ds = _kbn.setKbn("16", "富山県", ds)
                ds = _kbn.setKbn("17", "石川県", ds)
                ds = _kbn.setKbn("18", "福井県", ds)
                ds = _kbn.setKbn("19", "山梨県", ds)
                ds = _kbn.setKbn("20", "長野県", ds)
                ds = _kbn.setKbn("21", "岐阜県", ds)
                ds = _kbn.setKbn("22", "静岡県", ds)
                ds = _kbn.setKbn("23", "愛知県", ds)
                ds = _kbn.setKbn("24", "三重県", ds)
                ds = _kbn.setKbn("25", "滋賀県", ds)
                ds = _kbn.setKbn("26", "京都府", ds)
                ds = _kbn.setKbn("27", "大阪府", ds)
                ds = _kbn.setKbn("28", "兵庫県", ds)
                ds = _kbn.setKbn("29", "奈良県", ds)
                ds = _kbn.setKbn("30", "和歌山県", ds)
                ds = _kbn.setKbn("31", "鳥取県", ds)
                ds = _kbn.setKbn("32", "島根県", ds)
                ds = _kbn.setKbn("33", "岡山県", ds)
                ds = _kbn.setKbn("34", "広島県", ds)
                ds = _kbn.setKbn("35", "山口県", ds)
                ds = _kbn.setKbn("36", "徳島県", ds)
                ds = _kbn.setKbn("37", "香川県", ds)
                ds = _kbn.setKbn("38", "愛媛県", ds)
                ds = _kbn.setKbn("39", "高知県", ds)
                ds = _kbn.setKbn("40", "福岡県", ds)
                ds = _kbn.setKbn("41", "佐賀県", ds)
                ds = _kbn.setKbn("42", "長崎県", ds)
                ds = _kbn.setKbn("43", "熊本県", ds)
                ds = _kbn.setKbn("44", "大分県", ds)
                ds = _kbn.setKbn("45", "宮崎県", ds)
                ds = _kbn.setKbn("46", "鹿児島県", ds)
                ds = _kbn.setKbn("47", "沖縄県   ", ds)
                ds = _kbn.setKbn("48", "その他（海外在住）", ds)
            Case "2"
                ' Under lang "2" only the order depends on RT_CD. "A0027" gets the pairs sorted
                ' alphabetically by romanized name, and every other value, Nothing included, gets
                ' them in code order.
                Select Case RT_CD
                    Case "A0027" '郵便振替（PV）払込票用　フォーマット(ローマ字)【郵便振込】
                        ' These are the same 48 codes as in the other branches; only the call
                        ' sequence differs. AICHI (code 23) is sent first, and HOKKAIDO (code 01)
                        ' comes twelfth.
                        ds = _kbn.setKbn("23", "AICHI", ds)
                        ds = _kbn.setKbn("05", "AKITA", ds)
                        ds = _kbn.setKbn("02", "AOMORI", ds)
                        ds = _kbn.setKbn("12", "CHIBA", ds)
                        ds = _kbn.setKbn("38", "EHIME", ds)
                        ds = _kbn.setKbn("18", "FUKUI", ds)
                        ds = _kbn.setKbn("40", "FUKUOKA", ds)
                        ds = _kbn.setKbn("07", "FUKUSHIMA", ds)
                        ds = _kbn.setKbn("21", "GIFU", ds)
                        ds = _kbn.setKbn("10", "GUNMA", ds)
                        ds = _kbn.setKbn("34", "HIROSHIMA", ds)
                        ds = _kbn.setKbn("01", "HOKKAIDO", ds)
                        ds = _kbn.setKbn("28", "HYOGO", ds)
                        ds = _kbn.setKbn("08", "IBARAKI", ds)
                        ds = _kbn.setKbn("17", "ISHIKAWA", ds)
                        ds = _kbn.setKbn("03", "IWATE", ds)
                        ds = _kbn.setKbn("37", "KAGAWA", ds)
                        ds = _kbn.setKbn("46", "KAGOSHIMA", ds)
                        ds = _kbn.setKbn("14", "KANAGAWA", ds)
                        ds = _kbn.setKbn("39", "KOCHI", ds)
                        ds = _kbn.setKbn("43", "KUMAMOTO", ds)
                        ds = _kbn.setKbn("26", "KYOTO", ds)
                        ds = _kbn.setKbn("24", "MIE", ds)
                        ds = _kbn.setKbn("04", "MIYAGI", ds)
                        ds = _kbn.setKbn("45", "MIYAZAKI", ds)
                        ds = _kbn.setKbn("20", "NAGANO", ds)
                        ds = _kbn.setKbn("42", "NAGASAKI", ds)
                        ds = _kbn.setKbn("29", "NARA", ds)
                        ds = _kbn.setKbn("15", "NIIGATA", ds)
                        ds = _kbn.setKbn("44", "OITA", ds)
                        ds = _kbn.setKbn("33", "OKAYAMA", ds)
                        ds = _kbn.setKbn("47", "OKINAWA", ds)
                        ds = _kbn.setKbn("27", "OSAKA", ds)
                        ds = _kbn.setKbn("41", "SAGA", ds)
                        ds = _kbn.setKbn("11", "SAITAMA", ds)
                        ds = _kbn.setKbn("25", "SHIGA", ds)
                        ds = _kbn.setKbn("32", "SHIMANE", ds)
                        ds = _kbn.setKbn("22", "SHIZUOKA", ds)
                        ds = _kbn.setKbn("09", "TOCHIGI", ds)
                        ds = _kbn.setKbn("36", "TOKUSHIMA", ds)
                        ds = _kbn.setKbn("13", "TOKYO", ds)
                        ds = _kbn.setKbn("31", "TOTTORI", ds)
                        ds = _kbn.setKbn("16", "TOYAMA", ds)
                        ds = _kbn.setKbn("30", "WAKAYAMA", ds)
                        ds = _kbn.setKbn("06", "YAMAGATA", ds)
                        ds = _kbn.setKbn("35", "YAMAGUCHI", ds)
                        ds = _kbn.setKbn("19", "YAMANASHI", ds)
                        ' The overseas entry 48 is not sorted by its label; it is sent last, after
                        ' YAMANASHI, just as it is in the code-ordered lists.
                        ds = _kbn.setKbn("48", "OTHER (OVERSEAS)", ds)
                    Case Else
                        ' Same labels and codes as the A0027 list, but sent in ascending code
                        ' order from 01 to 48, matching the sequence of the Japanese list above.
                        ds = _kbn.setKbn("01", "HOKKAIDO", ds)
                        ds = _kbn.setKbn("02", "AOMORI", ds)
                        ds = _kbn.setKbn("03", "IWATE", ds)
                        ds = _kbn.setKbn("04", "MIYAGI", ds)
                        ds = _kbn.setKbn("05", "AKITA", ds)
                        ds = _kbn.setKbn("06", "YAMAGATA", ds)
                        ds = _kbn.setKbn("07", "FUKUSHIMA", ds)
                        ds = _kbn.setKbn("08", "IBARAKI", ds)
                        ds = _kbn.setKbn("09", "TOCHIGI", ds)
                        ds = _kbn.setKbn("10", "GUNMA", ds)
                        ds = _kbn.setKbn("11", "SAITAMA", ds)
                        ds = _kbn.setKbn("12", "CHIBA", ds)
                        ds = _kbn.setKbn("13", "TOKYO", ds)
                        ds = _kbn.setKbn("14", "KANAGAWA", ds)
                        ds = _kbn.setKbn("15", "NIIGATA", ds)
                        ds = _kbn.setKbn("16", "TOYAMA", ds)
                        ds = _kbn.setKbn("17", "ISHIKAWA", ds)
                        ds = _kbn.setKbn("18", "FUKUI", ds)
                        ds = _kbn.setKbn("19", "YAMANASHI", ds)
                        ds = _kbn.setKbn("20", "NAGANO", ds)
                        ds = _kbn.setKbn("21", "GIFU", ds)
                        ds = _kbn.setKbn("22", "SHIZUOKA", ds)
                        ds = _kbn.setKbn("23", "AICHI", ds)
                        ds = _kbn.setKbn("24", "MIE", ds)
                        ds = _kbn.setKbn("25", "SHIGA", ds)
                        ds = _kbn.setKbn("26", "KYOTO", ds)
                        ds = _kbn.setKbn("27", "OSAKA", ds)
                        ds = _kbn.setKbn("28", "HYOGO", ds)
                        ds = _kbn.setKbn("29", "NARA", ds)
                        ds = _kbn.setKbn("30", "WAKAYAMA", ds)
                        ds = _kbn.setKbn("31", "TOTTORI", ds)
                        ds = _kbn.setKbn("32", "SHIMANE", ds)
                        ds = _kbn.setKbn("33", "OKAYAMA", ds)
                        ds = _kbn.setKbn("34", "HIROSHIMA", ds)
                        ds = _kbn.setKbn("35", "YAMAGUCHI", ds)
                        ds = _kbn.setKbn("36", "TOKUSHIMA", ds)
                        ds = _kbn.setKbn("37", "KAGAWA", ds)
                        ds = _kbn.setKbn("38", "EHIME", ds)
                        ds = _kbn.setKbn("39", "KOCHI", ds)
                        ds = _kbn.setKbn("40", "FUKUOKA", ds)
                        ds = _kbn.setKbn("41", "SAGA", ds)
                        ds = _kbn.setKbn("42", "NAGASAKI", ds)
                        ds = _kbn.setKbn("43", "KUMAMOTO", ds)
                        ds = _kbn.setKbn("44", "OITA", ds)
                        ds = _kbn.setKbn("45", "MIYAZAKI", ds)
                        ds = _kbn.setKbn("46", "KAGOSHIMA", ds)
                        ds = _kbn.setKbn("47", "OKINAWA", ds)
                        ds = _kbn.setKbn("48", "OTHER (OVERSEAS)", ds)
                End Select
            ' The "3" branch is empty, so it behaves exactly like Case Else. No pair is sent
            ' beyond the blank one from allflg.
            Case "3"
            Case Else
        End Select
        ' If no setKbn call ran (allflg False and lang neither "1" nor "2"), this is the KBN table
        ' of the fresh dataset created at the start.
        Return ds.KBN

    End Function

    ''' <summary>
    ''' 都道府県
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function SetPREFECTURE_TOUR(ByVal RT_CD As String, ByVal allflg As Boolean _
                                , ByVal lang As String) As KbnDataSet.KBNDataTable
        ' Same pattern as setPREFECTURE, but with a finer region list. Hokkaido is split into four
        ' areas and Okinawa into the main island and outlying islands, giving 51 unpadded codes
        ' from "1" to "51".
        Dim ds As New KbnDataSet()
        ' As in every method here, the empty pair is sent ahead of all region pairs when allflg is
        ' True.
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' Both "1" and "2" send the identical Japanese list, so lang only decides between this
        ' list and no regions at all.
        Select Case lang
            Case "1"
                ' These codes do not line up with setPREFECTURE's. The three extra Hokkaido
                ' entries shift most codes up by 3: 青森 moves from "02" to "5", and "16" here is 東京
                ' while "13" is 群馬, whereas setPREFECTURE uses "13" for 東京都.
                ds = _kbn.setKbn("1", "北海道 (道北)", ds)
                ds = _kbn.setKbn("2", "北海道 (道東)", ds)
                ds = _kbn.setKbn("3", "北海道 (道央)", ds)
                ds = _kbn.setKbn("4", "北海道 (道南)", ds)
                ds = _kbn.setKbn("5", "青森", ds)
                ds = _kbn.setKbn("6", "岩手", ds)
                ds = _kbn.setKbn("7", "宮城", ds)
                ds = _kbn.setKbn("8", "秋田", ds)
                ds = _kbn.setKbn("9", "山形", ds)
                ds = _kbn.setKbn("10", "福島", ds)
                ds = _kbn.setKbn("11", "茨城", ds)
                ds = _kbn.setKbn("12", "栃木", ds)
                ds = _kbn.setKbn("13", "群馬", ds)
                ds = _kbn.setKbn("14", "埼玉", ds)
                ds = _kbn.setKbn("15", "千葉", ds)
                ds = _kbn.setKbn("16", "東京", ds)
                ds = _kbn.setKbn("17", "神奈川", ds)
                ds = _kbn.setKbn("18", "新潟", ds)
                ds = _kbn.setKbn("19", "富山", ds)
                ds = _kbn.setKbn("20", "石川", ds)
                ds = _kbn.setKbn("21", "福井", ds)
                ds = _kbn.setKbn("22", "山梨", ds)
                ds = _kbn.setKbn("23", "長野", ds)
                ds = _kbn.setKbn("24", "岐阜", ds)
                ds = _kbn.setKbn("25", "静岡", ds)
                ds = _kbn.setKbn("26", "愛知", ds)
                ds = _kbn.setKbn("27", "三重", ds)
                ds = _kbn.setKbn("28", "滋賀", ds)
                ds = _kbn.setKbn("29", "京都", ds)
                ds = _kbn.setKbn("30", "大阪", ds)
                ds = _kbn.setKbn("31", "兵庫", ds)
                ds = _kbn.setKbn("32", "奈良", ds)
                ds = _kbn.setKbn("33", "和歌山", ds)
                ' 島根 is sent before 鳥取 here, so the +3 shift breaks for these two. 鳥取 is 31 in
                ' setPREFECTURE but 35 here, not 34.
                ds = _kbn.setKbn("34", "島根", ds)
                ds = _kbn.setKbn("35", "鳥取", ds)
                ds = _kbn.setKbn("36", "岡山", ds)
                ds = _kbn.setKbn("37", "広島", ds)
                ds = _kbn.setKbn("38", "山口", ds)
                ds = _kbn.setKbn("39", "徳島", ds)
                ds = _kbn.setKbn("40", "香川", ds)
                ds = _kbn.setKbn("41", "愛媛", ds)
                ds = _kbn.setKbn("42", "高知", ds)
                ds = _kbn.setKbn("43", "福岡", ds)
                ds = _kbn.setKbn("44", "佐賀", ds)
                ds = _kbn.setKbn("45", "長崎", ds)
                ds = _kbn.setKbn("46", "熊本", ds)
                ds = _kbn.setKbn("47", "大分", ds)
                ds = _kbn.setKbn("48", "宮崎", ds)
                ds = _kbn.setKbn("49", "鹿児島", ds)
                ' Codes 50 and 51 both correspond to setPREFECTURE's single 47 沖縄県. This list has
                ' no overseas entry like setPREFECTURE's 48.
                ds = _kbn.setKbn("50", "沖縄 (本島)", ds)
                ds = _kbn.setKbn("51", "沖縄 (離島)", ds)
            Case "2"
                ds = _kbn.setKbn("1", "北海道 (道北)", ds)
                ds = _kbn.setKbn("2", "北海道 (道東)", ds)
                ds = _kbn.setKbn("3", "北海道 (道央)", ds)
                ds = _kbn.setKbn("4", "北海道 (道南)", ds)
                ds = _kbn.setKbn("5", "青森", ds)
                ds = _kbn.setKbn("6", "岩手", ds)
                ds = _kbn.setKbn("7", "宮城", ds)
                ds = _kbn.setKbn("8", "秋田", ds)
                ds = _kbn.setKbn("9", "山形", ds)
                ds = _kbn.setKbn("10", "福島", ds)
                ds = _kbn.setKbn("11", "茨城", ds)
                ds = _kbn.setKbn("12", "栃木", ds)
                ds = _kbn.setKbn("13", "群馬", ds)
                ds = _kbn.setKbn("14", "埼玉", ds)
                ds = _kbn.setKbn("15", "千葉", ds)
                ds = _kbn.setKbn("16", "東京", ds)
                ds = _kbn.setKbn("17", "神奈川", ds)
                ds = _kbn.setKbn("18", "新潟", ds)
                ds = _kbn.setKbn("19", "富山", ds)
                ds = _kbn.setKbn("20", "石川", ds)
                ds = _kbn.setKbn("21", "福井", ds)
                ds = _kbn.setKbn("22", "山梨", ds)
                ds = _kbn.setKbn("23", "長野", ds)
                ds = _kbn.setKbn("24", "岐阜", ds)
                ds = _kbn.setKbn("25", "静岡", ds)
                ds = _kbn.setKbn("26", "愛知", ds)
                ds = _kbn.setKbn("27", "三重", ds)
                ds = _kbn.setKbn("28", "滋賀", ds)
                ds = _kbn.setKbn("29", "京都", ds)
                ds = _kbn.setKbn("30", "大阪", ds)
                ds = _kbn.setKbn("31", "兵庫", ds)
                ds = _kbn.setKbn("32", "奈良", ds)
                ds = _kbn.setKbn("33", "和歌山", ds)
                ds = _kbn.setKbn("34", "島根", ds)
                ds = _kbn.setKbn("35", "鳥取", ds)
                ds = _kbn.setKbn("36", "岡山", ds)
                ds = _kbn.setKbn("37", "広島", ds)
                ds = _kbn.setKbn("38", "山口", ds)
                ds = _kbn.setKbn("39", "徳島", ds)
                ds = _kbn.setKbn("40", "香川", ds)
                ds = _kbn.setKbn("41", "愛媛", ds)
                ds = _kbn.setKbn("42", "高知", ds)
                ds = _kbn.setKbn("43", "福岡", ds)
                ds = _kbn.setKbn("44", "佐賀", ds)
                ds = _kbn.setKbn("45", "長崎", ds)
                ds = _kbn.setKbn("46", "熊本", ds)
                ds = _kbn.setKbn("47", "大分", ds)
                ds = _kbn.setKbn("48", "宮崎", ds)
                ds = _kbn.setKbn("49", "鹿児島", ds)
                ds = _kbn.setKbn("50", "沖縄 (本島)", ds)
                ds = _kbn.setKbn("51", "沖縄 (離島)", ds)
            ' With lang "3" or any other value, only the allflg pair, if any, reaches setKbn.
            Case "3"
            Case Else
        End Select
        ' The returned table reflects the last dataset setKbn returned, or the fresh one when no
        ' call was made.
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 予約区分
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setQUE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean _
                            , ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh dataset per call, carried through each setKbn call in turn.
        Dim ds As New KbnDataSet
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' lang "1" and "2" send the same labels and codes, so the display does not change with
        ' language for this list.
        Select Case lang
            Case "1"
                ' The 20 codes form four blocks of five: 01–05 reservation, 06–10 direct
                ' reservation, 11–15 cancel, 16–20 final. Each block lists the same five systems
                ' in the same order, so code = 5 × (block − 1) + position. For example, the third
                ' system's cancel entry is 5 × 2 + 3 = 13.
                ds = _kbn.setKbn("01", "INFINI予約", ds)
                ds = _kbn.setKbn("02", "AXESS予約", ds)
                ds = _kbn.setKbn("03", "AMADEUS予約", ds)
                ds = _kbn.setKbn("04", "APOLLO予約", ds)
                ds = _kbn.setKbn("05", "WORLD SPAN予約 ", ds)
                ds = _kbn.setKbn("06", "INFINIダイレクト予約", ds)
                ds = _kbn.setKbn("07", "AXESSダイレクト予約", ds)
                ds = _kbn.setKbn("08", "AMADEUSダイレクト予約", ds)
                ds = _kbn.setKbn("09", "APOLLOダイレクト予約", ds)
                ds = _kbn.setKbn("10", "WORLD SPANダイレクト予約", ds)
                ds = _kbn.setKbn("11", "INFINIキャンセル", ds)
                ds = _kbn.setKbn("12", "AXESSキャンセル", ds)
                ds = _kbn.setKbn("13", "AMADEUSキャンセル", ds)
                ds = _kbn.setKbn("14", "APOLLOキャンセル", ds)
                ds = _kbn.setKbn("15", "WORLD SPANキャンセル", ds)
                ds = _kbn.setKbn("16", "INFINIファイナル", ds)
                ds = _kbn.setKbn("17", "AXESSファイナル", ds)
                ds = _kbn.setKbn("18", "AMADEUSファイナル", ds)
                ds = _kbn.setKbn("19", "APOLLOファイナル", ds)
                ds = _kbn.setKbn("20", "WORLD SPANファイナル", ds)
            Case "2"
                ' Mirrors the "1" branch call for call. Any change to one list must be made in
                ' both to keep the codes and labels aligned.
                ds = _kbn.setKbn("01", "INFINI予約", ds)
                ds = _kbn.setKbn("02", "AXESS予約", ds)
                ds = _kbn.setKbn("03", "AMADEUS予約", ds)
                ds = _kbn.setKbn("04", "APOLLO予約", ds)
                ds = _kbn.setKbn("05", "WORLD SPAN予約 ", ds)
                ds = _kbn.setKbn("06", "INFINIダイレクト予約", ds)
                ds = _kbn.setKbn("07", "AXESSダイレクト予約", ds)
                ds = _kbn.setKbn("08", "AMADEUSダイレクト予約", ds)
                ds = _kbn.setKbn("09", "APOLLOダイレクト予約", ds)
                ds = _kbn.setKbn("10", "WORLD SPANダイレクト予約", ds)
                ds = _kbn.setKbn("11", "INFINIキャンセル", ds)
                ds = _kbn.setKbn("12", "AXESSキャンセル", ds)
                ds = _kbn.setKbn("13", "AMADEUSキャンセル", ds)
                ds = _kbn.setKbn("14", "APOLLOキャンセル", ds)
                ds = _kbn.setKbn("15", "WORLD SPANキャンセル", ds)
                ds = _kbn.setKbn("16", "INFINIファイナル", ds)
                ds = _kbn.setKbn("17", "AXESSファイナル", ds)
                ds = _kbn.setKbn("18", "AMADEUSファイナル", ds)
                ds = _kbn.setKbn("19", "APOLLOファイナル", ds)
                ds = _kbn.setKbn("20", "WORLD SPANファイナル", ds)
            ' An unmatched lang leaves the table with at most the allflg pair.
            Case "3"
            Case Else
        End Select
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 販売支払区分
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setSALE_PAY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean _
                            , ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh dataset per call.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' Both languages use 01 for sale, 02 for pay and 03 for both, so a stored code means the
        ' same whichever list it was picked from.
        Select Case lang
            Case "1"
                ds = _kbn.setKbn("01", "販売", ds)
                ds = _kbn.setKbn("02", "支払", ds)
                ds = _kbn.setKbn("03", "両方", ds)
            Case "2"
                ds = _kbn.setKbn("01", "SALE", ds)
                ds = _kbn.setKbn("02", "PAY", ds)
                ds = _kbn.setKbn("03", "BOTH", ds)
            ' lang "3" and unknown values send no kind pairs.
            Case "3"
            Case Else
        End Select
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 為替種別
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setRATE_PRICE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean _
                            , ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh dataset per call.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' The codes are fixed across languages: 01 is an interest rate, 02 an amount and 03 a
        ' fixed value. Only the label text depends on lang.
        Select Case lang
            Case "1"
                ds = _kbn.setKbn("01", "利率", ds)
                ds = _kbn.setKbn("02", "金額", ds)
                ds = _kbn.setKbn("03", "固定", ds)
            Case "2"
                ds = _kbn.setKbn("01", "INTEREST", ds)
                ds = _kbn.setKbn("02", "PRICE", ds)
                ds = _kbn.setKbn("03", "FIXED", ds)
            ' No rate kinds for lang "3" or unrecognised values.
            Case "3"
            Case Else
        End Select
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 受領区分
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setRECEIPT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean _
                            , ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh dataset per call.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' Seven codes from 01 to 07 are shared by both languages. 06 is a refund and 07 an offset,
        ' alongside the four payment methods and "other" at 05.
        Select Case lang
            Case "1"
                ds = _kbn.setKbn("01", "銀行振込", ds)
                ds = _kbn.setKbn("02", "郵便振替", ds)
                ds = _kbn.setKbn("03", "カード", ds)
                ds = _kbn.setKbn("04", "現金", ds)
                ds = _kbn.setKbn("05", "その他", ds)
                ds = _kbn.setKbn("06", "返金", ds)
                ds = _kbn.setKbn("07", "相殺", ds)
            Case "2"
                ' The English labels are abbreviated, for example "BANK TRNSFR" for 01 and "REPAY"
                ' for 06, but their codes match the Japanese entries one for one.
                ds = _kbn.setKbn("01", "BANK TRNSFR", ds)
                ds = _kbn.setKbn("02", "POSTAL TRNSFR", ds)
                ds = _kbn.setKbn("03", "CARD", ds)
                ds = _kbn.setKbn("04", "CASH", ds)
                ds = _kbn.setKbn("05", "OTHER", ds)
                ds = _kbn.setKbn("06", "REPAY", ds)
                ds = _kbn.setKbn("07", "OFFSET", ds)
            ' lang "3" and unknown values give no receipt kinds.
            Case "3"
            Case Else
        End Select
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 請求・予約確認書形式
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setREPORT_FORM(ByVal RT_CD As String, ByVal allflg As Boolean _
                            , ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh dataset per call.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' Codes here are single digits, "1" and "2", unlike the zero-padded two-digit codes of the
        ' neighbouring lists. Code "2" is the window-envelope layout, labelled "Letter" in
        ' English.
        Select Case lang
            Case "1"
                ds = _kbn.setKbn("1", "通常", ds)
                ds = _kbn.setKbn("2", "窓付き封筒", ds)
            Case "2"
                ds = _kbn.setKbn("1", "Normal", ds)
                ds = _kbn.setKbn("2", "Letter", ds)
            ' No form pairs for lang "3" or unknown values.
            Case "3"
            Case Else
        End Select
        Return ds.KBN
    End Function
    ''' <summary>
    ''' 請求・予約確認書タイトル
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function SetREPORT_TITLE(ByVal RT_CD As String, ByVal allflg As Boolean _
                                    , ByVal lang As String) As KbnDataSet.KBNDataTable
        ' Fresh dataset per call; the allflg pair, if sent, has the same empty code as every title
        ' below.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' Every title is sent with an empty code, so the entries differ only by label. lang "1"
        ' and "2" send the same seven titles: four Japanese ones followed by three English ones.
        Select Case lang
            Case "1"
                ds = _kbn.setKbn("", "予約確認書", ds)
                ds = _kbn.setKbn("", "予約確認書 兼 請求書", ds)
                ds = _kbn.setKbn("", "請 求 書", ds)
                ds = _kbn.setKbn("", "日 程 表", ds)
                ds = _kbn.setKbn("", "Booking Confirmation", ds)
                ds = _kbn.setKbn("", "Invoice", ds)
                ds = _kbn.setKbn("", "Schedule", ds)
            Case "2"
                ds = _kbn.setKbn("", "予約確認書", ds)
                ds = _kbn.setKbn("", "予約確認書 兼 請求書", ds)
                ds = _kbn.setKbn("", "請 求 書", ds)
                ds = _kbn.setKbn("", "日 程 表", ds)
                ds = _kbn.setKbn("", "Booking Confirmation", ds)
                ds = _kbn.setKbn("", "Invoice", ds)
                ds = _kbn.setKbn("", "Schedule", ds)
            Case "3"
            Case Else
        End Select
        ' This check runs after the lang selection and independently of it. RT_CD "RT14" adds the
        ' final tour notice title after any lang titles, even when lang is "3" or unrecognised.
        Select Case RT_CD
            Case "RT14"
                ds = _kbn.setKbn("", "ﾂｱｰ最終案内書【確定書面】", ds)
            Case Else
        End Select
        ' For RT14 with an unmatched lang and allflg False, only the tour notice title was sent.
        Return ds.KBN
    End Function
    '画面から移設
    ''' <summary>
    ''' 予約方法
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setRES_METHOD_KBN(ByVal RT_CD As String, ByVal allflg As Boolean,
        ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh dataset per call.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' Codes 07 and 08 are skipped, so "other" is 09 in both languages. Anything that assumes
        ' consecutive codes from 01 would miss it.
        Select Case lang
            Case "1"
                ds = _kbn.setKbn("01", "オンライン", ds)
                ds = _kbn.setKbn("02", "オフライン", ds)
                ds = _kbn.setKbn("03", "TEL", ds)
                ds = _kbn.setKbn("04", "メール", ds)
                ds = _kbn.setKbn("05", "来店", ds)
                ds = _kbn.setKbn("06", "FAX", ds)
                ds = _kbn.setKbn("09", "その他", ds)
            Case "2"
                ds = _kbn.setKbn("01", "ONLINE", ds)
                ds = _kbn.setKbn("02", "OFFLINE", ds)
                ds = _kbn.setKbn("03", "TEL", ds)
                ds = _kbn.setKbn("04", "MAIL", ds)
                ds = _kbn.setKbn("05", "STORE", ds)
                ds = _kbn.setKbn("06", "FAX", ds)
                ds = _kbn.setKbn("09", "OTHER", ds)
            ' No reservation methods for lang "3" or unknown values.
            Case "3"
            Case Else
        End Select
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 予約ステータス
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setRES_STATUS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean,
        ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh dataset per call.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If


        ' Five numeric status codes, from 01 (request in progress) to 05 (cancelled), are shared
        ' by both languages. The English labels are abbreviated, for example "RQSTING" and "CXL".
        Select Case lang
            Case "1"
                ds = _kbn.setKbn("01", "リクエスト中", ds)
                ds = _kbn.setKbn("02", "予約OK", ds)
                ds = _kbn.setKbn("03", "キャンセル待ち", ds)
                ds = _kbn.setKbn("04", "予約NG", ds)
                ds = _kbn.setKbn("05", "キャンセル", ds)
            Case "2"
                ds = _kbn.setKbn("01", "RQSTING", ds)
                ds = _kbn.setKbn("02", "OK", ds)
                ds = _kbn.setKbn("03", "WAITING", ds)
                ds = _kbn.setKbn("04", "NG", ds)
                ds = _kbn.setKbn("05", "CXL", ds)
            ' lang "3" and unknown values send no statuses.
            Case "3"
            Case Else
        End Select
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 予約ステータス(短縮名)
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setRES_STATUS_KBN_2CD(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable

        ' No lang parameter here. Each status is sent with its two-letter code as its own label,
        ' so every caller gets the same four entries.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        ' These letter codes are a separate set from the numeric 01–05 codes of setRES_STATUS_KBN.
        ' A value stored from one list will not match an entry in the other.
        ds = _kbn.setKbn("OK", "OK", ds)
        ds = _kbn.setKbn("RQ", "RQ", ds)
        ds = _kbn.setKbn("WT", "WT", ds)
        ds = _kbn.setKbn("CX", "CX", ds)
        Return ds.KBN
    End Function

    ''' <summary>
    ''' 予約オプションステータス
    ''' </summary>
    ''' <param name="RT_CD">ツアーコード</param>
    ''' <param name="allflg">全て追加フラグ</param>
    ''' <returns>KBNDataTable</returns>
    Public Function setRES_OP_STS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable

        ' Same as setRES_STATUS_KBN_2CD: no lang, and code and label are identical for each entry.
        Dim ds As New KbnDataSet()
        If allflg = True Then
            ds = _kbn.setKbn("", "", ds)
        End If

        'RQ[リクエスト CL[クローズ] FA[フル] FS[フルストップ]
        ds = _kbn.setKbn("RQ", "RQ", ds)
        ' Only RQ is shared with setRES_STATUS_KBN_2CD's codes. CL, FA and FS appear only in this
        ' list.
        ds = _kbn.setKbn("CL", "CL", ds)
        ds = _kbn.setKbn("FA", "FA", ds)
        ds = _kbn.setKbn("FS", "FS", ds)
        ' The table always includes these four option statuses, preceded by the empty pair when
        ' allflg is True.
        Return ds.KBN
    End Function

End Class
End Namespace
