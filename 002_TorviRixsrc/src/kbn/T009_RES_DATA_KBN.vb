' Builds fixed code-and-label lists used as selection choices for reservation data, with one
' public method per list. Each method creates a new KbnDataSet and adds a blank row first when
' allflg is True. It then adds rows through kbnUtil.setKbn in a fixed sequence chosen by lang and
' sometimes RT_CD, and returns the data set's KBN table. Nothing is read from storage, so adding
' or changing a choice means editing these calls. Each call starts from a fresh data set, so rows
' never carry over between calls.
Imports TorviRix.src.util

Namespace kbn
Public Class T009_RES_DATA_KBN

    ''' <summary>
    ''' Shared by every method of this instance; each call hands it a newly created data set, so one
    ''' method's rows never mix into another's result.
    ''' </summary>
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Status codes use the same text as both code and label. RT_CD "WTB" or "RT01" gets 20 rows.
    ''' Any other value, including Nothing, falls to Case Else and gets 15, lacking IU, ID, IA, SN
    ''' and TE.
    ''' </summary>
    Public Function setRES_STATUS_KBN(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable

        ' ds is reassigned from every setKbn result, so whatever data set setKbn returns is the
        ' one carried forward and finally read for its KBN table.
        Dim ds As New KbnDataSet

        ' The blank row is added before any code row, and only when allflg is True; with False the
        ' table holds code rows only.
        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case RT_CD
            ' Example: RT_CD "RT01" with allflg True gives the blank row plus 20 codes, 21 rows;
            ' the same call with any other RT_CD gives 1 + 15 = 16.
            Case "WTB", "RT01"

                ds = kbnUtil.setKbn("IU", "IU", ds)
                ds = kbnUtil.setKbn("ID", "ID", ds)
                ds = kbnUtil.setKbn("IA", "IA", ds)
                ds = kbnUtil.setKbn("SN", "SN", ds)
                ds = kbnUtil.setKbn("ES", "ES", ds)
                ds = kbnUtil.setKbn("RQ", "RQ", ds)
                ds = kbnUtil.setKbn("TE", "TE", ds)
                ds = kbnUtil.setKbn("OK", "OK", ds)
                ds = kbnUtil.setKbn("WT", "WT", ds)
                ds = kbnUtil.setKbn("FN", "FN", ds)
                ds = kbnUtil.setKbn("CX", "CX", ds)
                ds = kbnUtil.setKbn("DP", "DP", ds)
                ds = kbnUtil.setKbn("DM", "DM", ds)
                ds = kbnUtil.setKbn("DF", "DF", ds)
                ds = kbnUtil.setKbn("FA", "FA", ds)
                ds = kbnUtil.setKbn("FR", "FR", ds)
                ds = kbnUtil.setKbn("RR", "RR", ds)
                ds = kbnUtil.setKbn("RC", "RC", ds)
                ds = kbnUtil.setKbn("CM", "CM", ds)
                ds = kbnUtil.setKbn("NG", "NG", ds)

            Case Else

                ' Same codes in the same relative sequence as the branch above, minus the five
                ' that only "WTB" and "RT01" receive.
                ds = kbnUtil.setKbn("ES", "ES", ds)
                ds = kbnUtil.setKbn("RQ", "RQ", ds)
                ds = kbnUtil.setKbn("OK", "OK", ds)
                ds = kbnUtil.setKbn("WT", "WT", ds)
                ds = kbnUtil.setKbn("FN", "FN", ds)
                ds = kbnUtil.setKbn("CX", "CX", ds)
                ds = kbnUtil.setKbn("DP", "DP", ds)
                ds = kbnUtil.setKbn("DM", "DM", ds)
                ds = kbnUtil.setKbn("DF", "DF", ds)
                ds = kbnUtil.setKbn("FA", "FA", ds)
                ds = kbnUtil.setKbn("FR", "FR", ds)
                ds = kbnUtil.setKbn("RR", "RR", ds)
                ds = kbnUtil.setKbn("RC", "RC", ds)
                ds = kbnUtil.setKbn("CM", "CM", ds)
                ds = kbnUtil.setKbn("NG", "NG", ds)

        End Select

        Return ds.KBN

    End Function

    ''' <summary>
    ''' Lang "1" gives Japanese labels and "2" English ones over the same nine codes; RT_CD does not
    ''' change the result. For any other lang, including "3", no code rows are added, so the table
    ''' is empty or holds only the blank row.
    ''' </summary>
    Public Function setKARTE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("01", "手配旅行", ds)
                ds = kbnUtil.setKbn("02", "募集型企画旅行", ds)
                ' Codes 06 and 07 are added right after 02 rather than in numeric sequence; their
                ' labels extend the label of 02.
                ds = kbnUtil.setKbn("06", "募集型企画旅行 (PEX)", ds)
                ds = kbnUtil.setKbn("07", "募集型企画旅行 (他社主催)", ds)
                ds = kbnUtil.setKbn("03", "受注型企画旅行", ds)
                ds = kbnUtil.setKbn("04", "インバウンド", ds)
                ds = kbnUtil.setKbn("05", "ホールセール", ds)
                ds = kbnUtil.setKbn("90", "挙式のみ (旅行なし)", ds)
                ds = kbnUtil.setKbn("99", "その他", ds)

            Case "2" '英語


                ds = kbnUtil.setKbn("01", "ARNGED TOUR", ds)
                ds = kbnUtil.setKbn("02", "INVITE TOUR", ds)
                ds = kbnUtil.setKbn("06", "INVITE TOUR (PEX)", ds)
                ds = kbnUtil.setKbn("07", "INVITE TOUR (OtherCompany)", ds)
                ds = kbnUtil.setKbn("03", "ORDERED TOUR", ds)
                ds = kbnUtil.setKbn("04", "INBOUND", ds)
                ds = kbnUtil.setKbn("05", "WHOLESALE", ds)
                ds = kbnUtil.setKbn("90", "Wedding (No Trip)", ds)
                ds = kbnUtil.setKbn("99", "Other", ds)

            Case "3" ' 中国語

        End Select


        Return ds.KBN

    End Function

    ''' <summary>
    ''' Built in three stages that always run in this sequence: a 25-row list chosen by lang, extra
    ''' rows chosen by RT_CD, then code 09 last. Example: RT_CD "WTB", lang "1", allflg False gives
    ''' 25 + 5 + 1 = 31 rows. RT_CD "RT31", lang "2", allflg True gives 1 + 25 + 5 + 1 = 32.
    ''' </summary>
    Public Function setMEDIA(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        ' Lang values other than "1" and "2" skip this stage and the final 09 stage, so only RT_CD
        ' rows, and the blank row if requested, can remain.
        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("06", "HP", ds)
                ds = kbnUtil.setKbn("01", "トラベルコ", ds)
                ds = kbnUtil.setKbn("02", "AB-ROAD", ds)
                ds = kbnUtil.setKbn("03", "4トラベル", ds)
                ds = kbnUtil.setKbn("04", "Yahoo", ds)
                ds = kbnUtil.setKbn("05", "トラベルjp", ds)
                ds = kbnUtil.setKbn("19", "LINE App", ds)
                ds = kbnUtil.setKbn("16", "Travelzoo", ds)
                ds = kbnUtil.setKbn("12", "航空券.net", ds)
                ds = kbnUtil.setKbn("20", "テンツキ旅行", ds)
                ds = kbnUtil.setKbn("21", "ハネムーンS", ds)
                ds = kbnUtil.setKbn("26", "地球の歩き方", ds)
                ds = kbnUtil.setKbn("31", "TravelBook", ds)
                ds = kbnUtil.setKbn("29", "SkyScanner", ds)
                ds = kbnUtil.setKbn("32", "たびらいツアー", ds)
                ds = kbnUtil.setKbn("07", "個RP", ds)
                ds = kbnUtil.setKbn("08", "社RP", ds)
                ds = kbnUtil.setKbn("13", "トラベルコ(BFM)", ds)
                ds = kbnUtil.setKbn("22", "Instagram", ds)
                ds = kbnUtil.setKbn("23", "Facebook", ds)
                ds = kbnUtil.setKbn("24", "紹介", ds)
                ds = kbnUtil.setKbn("25", "リピーター", ds)
                ds = kbnUtil.setKbn("27", "リスティング", ds)
                ds = kbnUtil.setKbn("28", "法人", ds)
                ds = kbnUtil.setKbn("30", "B2B", ds)

            Case "2" '英語

                ds = kbnUtil.setKbn("06", "HP", ds)
                ds = kbnUtil.setKbn("01", "TRAVELKO", ds)
                ds = kbnUtil.setKbn("02", "AB-ROAD", ds)
                ds = kbnUtil.setKbn("03", "4TRAVEL", ds)
                ds = kbnUtil.setKbn("04", "YAHOO", ds)
                ds = kbnUtil.setKbn("05", "TRAVELjp", ds)
                ds = kbnUtil.setKbn("19", "LINE App", ds)
                ds = kbnUtil.setKbn("16", "TRAVELZOO", ds)
                ds = kbnUtil.setKbn("12", "KOKUKEN.net", ds)
                ds = kbnUtil.setKbn("20", "TENTSUKI", ds)
                ds = kbnUtil.setKbn("21", "Honeymoon S", ds)
                ds = kbnUtil.setKbn("26", "地球の歩き方", ds)
                ds = kbnUtil.setKbn("31", "TravelBook", ds)
                ds = kbnUtil.setKbn("29", "SkyScanner", ds)
                ds = kbnUtil.setKbn("32", "たびらいツアー", ds)
                ds = kbnUtil.setKbn("07", "PERSONAL RP", ds)
                ds = kbnUtil.setKbn("08", "COMPANY RP", ds)
                ds = kbnUtil.setKbn("13", "TRAVELKO(BFM)", ds)
                ds = kbnUtil.setKbn("22", "Instagram", ds)
                ds = kbnUtil.setKbn("23", "Facebook", ds)
                ds = kbnUtil.setKbn("24", "紹介", ds)
                ds = kbnUtil.setKbn("25", "リピーター", ds)
                ds = kbnUtil.setKbn("27", "リスティング", ds)
                ds = kbnUtil.setKbn("28", "法人", ds)
                ds = kbnUtil.setKbn("30", "B2B", ds)

            Case "3" ' 中国語


        End Select

        ' For "WTB" this Select does not consult lang, so those five rows keep the same labels for
        ' every lang, including "3" or an empty string. "RT13" and "RT31" rows follow lang like
        ' the first stage, and any other RT_CD adds nothing here.
        Select Case RT_CD

            Case "WTB" '  WTB

                ' None of the codes added in this stage or the final 09 repeats a first-stage
                ' code, so each code occurs once per result; keep that when adding entries.
                ds = kbnUtil.setKbn("80", "ゼクシィなび", ds)
                ds = kbnUtil.setKbn("81", "ゼクシィフェア", ds)
                ds = kbnUtil.setKbn("82", "ゼクシィ", ds)
                ds = kbnUtil.setKbn("85", "ウェディングパーク", ds)
                ds = kbnUtil.setKbn("90", "classicoHP", ds)

            Case "RT13"

                Select Case lang

                    Case "1" ' 日本語

                        ds = kbnUtil.setKbn("18", "まっぷるリンク", ds)

                    Case "2" '英語

                        ds = kbnUtil.setKbn("18", "MAPPLE LINK", ds)

                    Case "3" ' 中国語

                End Select

            Case "RT31"

                Select Case lang

                    Case "1" ' 日本語

                        ds = kbnUtil.setKbn("11", "鉄道パス", ds)
                        ds = kbnUtil.setKbn("14", "ハネムーン", ds)
                        ds = kbnUtil.setKbn("15", "OBG", ds)
                        ds = kbnUtil.setKbn("10", "AM", ds)
                        ds = kbnUtil.setKbn("17", "K6", ds)

                    Case "2" '英語

                        ds = kbnUtil.setKbn("11", "TRAIN PASS", ds)
                        ds = kbnUtil.setKbn("14", "HONEYMOON", ds)
                        ds = kbnUtil.setKbn("15", "OBG", ds)
                        ds = kbnUtil.setKbn("10", "AM", ds)
                        ds = kbnUtil.setKbn("17", "K6", ds)

                    Case "3" ' 中国語

                End Select


        End Select

        ' Code 09 is added after all RT_CD-specific rows, closing the list for lang "1" or "2";
        ' both languages use the same label.
        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("09", "他", ds)

            Case "2" '英語

                ds = kbnUtil.setKbn("09", "他", ds)

            Case "3" ' 中国語

        End Select


        Return ds.KBN

    End Function

    ''' <summary>
    ''' Only RT_CD "RT31" gets rows: two entries whose first argument is a form title and whose
    ''' second is the whole confirmation text, unlike the short codes elsewhere. Any other RT_CD
    ''' returns an empty table, or just the blank row when allflg is True.
    ''' </summary>
    Public Function setRES_CONFIRM_MESSAGE(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case RT_CD

            Case "RT31"

                ' This is a multi-line string literal, so its line breaks and blank lines are part
                ' of the value; changing the layout here changes the message text.
                Dim tc3Str As String =
"《空港～ホテル間の移動》
お客様ご自身での移動となります。

《空港～ホテル間の移動》
往復送迎付き（混乗車）

□■□ ご注意ください！ □■□
※お客様のご都合により、ご予約された予定便に搭乗されなかった場合、未搭乗便以降の区間が、 放棄とみなされ、航空会社により自動取り消し処理が行われます。

※チェックインの際お客様のクレジットカード番号を確認させていただく場合があります。これはお客様の個人的な費用（電話代、ミニバー代などお部屋代以外の代金）の支払いを保証させていただくためです。"

                ' This is the longer form. It contains ● marks that nothing in this method
                ' replaces, so they reach the caller exactly as written.
                Dim defStr As String =
"《空港～ホテル間の移動》
お客様ご自身での移動となります。

《空港～ホテル間の移動》
往復送迎付き（混乗車）

《羽田深夜発のお客様について》
羽田空港集合は●月●日の●時●分集合となります。

《利用空港について》
現地到着と出発の空港が異なりますのでお間違いの無い様にご注意ください。

□■□ ご注意ください！ □■□
※お客様のご都合により、ご予約された予定便に搭乗されなかった場合、未搭乗便以降の区間が、 放棄とみなされ、航空会社により自動取り消し処理が行われます。

※航空機の事前座席指定は、チケットの種類や空席状況、ご出発までの航空会社による機材変更等が入る可能性がある為ご出発まで確約はございません。

※1室2名利用は2人・1室3名利用は3人が宿泊できる部屋です。ご利用人数分のベッドがない場合がございます。予めご了承ください。

※現在、北米，欧米や中東諸国では主要都市を中心に、旅行代金とは別に現地にて宿泊税（CITY TAX）のお支払いが義務付けられております（1泊お1人につき）。
ご宿泊代金には含まれていない為、お客様ご自身にてご精算が必要となります。

※チェックインの際お客様のクレジットカード番号を確認させていただく場合があります。これはお客様の個人的な費用（電話代、ミニバー代などお部屋代以外の代金）の支払いを保証させていただくためです。


【重要】
 上記【●●航空(●●便)】の手配部分は、手配旅行契約のお取り扱いとなります。
※【●/●(●)　15時】が発券期限となり、【航空代金全額（燃油サーチャージ、諸税含む総額)(お一人様につき●●円)】が発生致します。
 以下、手配旅行約款にて、諸条件のご確認をお願いします。
 参照URL
 ①http://www.travel-agency.example/company_information/conditions/travelConditions.pdf
 ②http://www.travel-agency.example/company_information/travel_contracts/travel_contracts_tehai.html


□■□ オーストラリアご旅行のご案内 □■□
※オーストラリア入国に際し、帰国時まで有効なパスポート及びETAS（電子ビザ）が必要となります。
※オーストラリアは固有の動植物の保護や環境維持のため、厳しい検疫措置を実施しています。
食品や植物、動物、動植物でできた物品をお持ちの場合には必ず申告してください。


□■□アメリカ合衆国（乗継ぎも含む）へご旅行されるお客様へ□■□
米国へ渡航（入国及び通過）予定の方米国渡航承認システムESTAの取得が必須です。


□■□カナダ（乗継ぎも含む）へご旅行されるお客様へ□■□
2016年3月15日以降にカナダへ渡航（入国及び通過）予定の方カナダ渡航承認システムETAの取得が必須です。


□■□チェコ・ラトビア・リトアニア・ブルガリアへご旅行されるお客様へ□■□
海外旅行傷害保険の加入が必要です。各大使館の情報をご確認ください。


《燃油サーチャージについて》
1.航空会社から国土交通省への申請・認可により、燃油サーチャージの増額・減額の可能性がございます。
増額時は追加徴収となり、減額時は減額分をご返金致します。
2.燃油サーチャージ減額時の差額ご返金は、減少額からお振込手数料を差し引いた金額をご返金致します。
3.燃油サーチャージの金額確定時期はご出発前日より起算して【41日前】とさせて頂きます。
ご予約時にご案内差し上げた燃油サーチャージ額と変動が無い場合は、ご連絡を控えさせて頂きます。"

                ' The TC3 form is added before the form whose title marks it as the default. The
                ' title goes in the argument position that the other lists use for codes.
                ds = kbnUtil.setKbn("フォーム1 : TC3", tc3Str, ds)
                ds = kbnUtil.setKbn("フォーム2 : 通常 (デフォルト)", defStr, ds)

        End Select

        Return ds.KBN

    End Function

    ''' <summary>
    ''' Seven ranks, codes "1" to "7" for A to G, with Japanese labels only; there is no lang
    ''' parameter, and RT_CD does not change the result.
    ''' </summary>
    Public Function setORDER_STS_KBN(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        ds = kbnUtil.setKbn("1", "Aランク", ds)
        ds = kbnUtil.setKbn("2", "Bランク", ds)
        ds = kbnUtil.setKbn("3", "Cランク", ds)
        ds = kbnUtil.setKbn("4", "Dランク", ds)
        ds = kbnUtil.setKbn("5", "Eランク", ds)
        ds = kbnUtil.setKbn("6", "Fランク", ds)
        ds = kbnUtil.setKbn("7", "Gランク", ds)

        Return ds.KBN

    End Function

    ''' <summary>
    ''' Codes "0" to "3" run from unpaid through partly paid and paid to overpaid. Lang "1" or "2"
    ''' picks the label language, and any other lang adds no code rows.
    ''' </summary>
    Public Function setPAYMENT_STS(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("0", "未払", ds)
                ds = kbnUtil.setKbn("1", "一部支払", ds)
                ds = kbnUtil.setKbn("2", "支払済", ds)
                ds = kbnUtil.setKbn("3", "過払", ds)

            Case "2" '英語

                ds = kbnUtil.setKbn("0", "Unpaid", ds)
                ds = kbnUtil.setKbn("1", "Partly", ds)
                ds = kbnUtil.setKbn("2", "Paid", ds)
                ds = kbnUtil.setKbn("3", "OverPay", ds)

            Case "3" ' 中国語

        End Select

        Return ds.KBN

    End Function

    ''' <summary>
    ''' Fifteen purpose codes, added in the same sequence for lang "1" and "2"; other lang values
    ''' add none.
    ''' </summary>
    Public Function setTRAVEL_PURPOSE(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("01", "ファミリー", ds)
                ds = kbnUtil.setKbn("02", "学生", ds)
                ds = kbnUtil.setKbn("03", "シニア", ds)
                ' Codes 12, 13 and 14 are added after 05 and before 04, so this list does not keep
                ' numeric order.
                ds = kbnUtil.setKbn("05", "一人旅", ds)
                ds = kbnUtil.setKbn("12", "女子旅", ds)
                ds = kbnUtil.setKbn("13", "カップル", ds)
                ds = kbnUtil.setKbn("14", "親子旅", ds)
                ds = kbnUtil.setKbn("04", "ハネムーン", ds)
                ds = kbnUtil.setKbn("10", "業務渡航", ds)
                ds = kbnUtil.setKbn("11", "観光", ds)
                ds = kbnUtil.setKbn("06", "挙式 (新郎新婦)", ds)
                ds = kbnUtil.setKbn("07", "挙式 (新郎ゲスト)", ds)
                ds = kbnUtil.setKbn("08", "挙式 (新婦ゲスト)", ds)
                ds = kbnUtil.setKbn("09", "挙式 (ゲスト)", ds)
                ds = kbnUtil.setKbn("99", "その他", ds)

            Case "2" '英語

                ds = kbnUtil.setKbn("01", "Family", ds)
                ds = kbnUtil.setKbn("02", "Student", ds)
                ds = kbnUtil.setKbn("03", "Senior", ds)
                ds = kbnUtil.setKbn("05", "Solo", ds)
                ds = kbnUtil.setKbn("12", "Woman", ds)
                ds = kbnUtil.setKbn("13", "Couple", ds)
                ds = kbnUtil.setKbn("14", "Parent-Child", ds)
                ds = kbnUtil.setKbn("04", "Honeymoon", ds)
                ds = kbnUtil.setKbn("10", "Business", ds)
                ds = kbnUtil.setKbn("11", "Sightseeing", ds)
                ds = kbnUtil.setKbn("06", "Wedding (Main)", ds)
                ds = kbnUtil.setKbn("07", "Wedding (G-Guest)", ds)
                ds = kbnUtil.setKbn("08", "Wedding (B-Guest)", ds)
                ds = kbnUtil.setKbn("09", "Wedding (Guest)", ds)
                ds = kbnUtil.setKbn("99", "Other", ds)

            Case "3" ' 中国語

        End Select

        Return ds.KBN

    End Function

    ''' <summary>
    ''' Two values: "0" for not public and "1" for public. Other lang values add neither row.
    ''' </summary>
    Public Function setSCHEDULE_PUBLIC_FLG(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("0", "非公開", ds)
                ds = kbnUtil.setKbn("1", "公開", ds)

            Case "2" '英語

                ds = kbnUtil.setKbn("0", "NOT EXPOSE", ds)
                ds = kbnUtil.setKbn("1", "EXPOSE", ds)

            Case "3" ' 中国語

        End Select

        Return ds.KBN

    End Function

    ''' <summary>
    ''' 区分取得：予約媒体区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function SetRES_DEVICE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        ' Unlike most lists here, Case Else covers every lang other than "1", so "2", "3" or an
        ' empty string all get the four device codes; only the label of code 9 changes with
        ' language.
        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("1", "PC", ds)
                ds = kbnUtil.setKbn("2", "MP", ds)
                ds = kbnUtil.setKbn("3", "Tablet", ds)
                ds = kbnUtil.setKbn("9", "その他", ds)



            Case Else

                ds = kbnUtil.setKbn("1", "PC", ds)
                ds = kbnUtil.setKbn("2", "MP", ds)
                ds = kbnUtil.setKbn("3", "Tablet", ds)
                ds = kbnUtil.setKbn("9", "Other", ds)

        End Select


        Return ds.KBN

    End Function

    ''' <summary>
    ''' 区分取得：日中連絡先通話地区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <param name="lang"></param>
    ''' <returns></returns>
    Public Function SetDAYTIME_CONTACT_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        ' Both branches add identical Japanese labels, so lang does not change the result; every
        ' lang value gets codes 1, 2, 3 and 9.
        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("1", "自宅", ds)
                ds = kbnUtil.setKbn("2", "勤務先", ds)
                ds = kbnUtil.setKbn("3", "携帯電話等", ds)
                ds = kbnUtil.setKbn("9", "その他", ds)

            Case Else

                ds = kbnUtil.setKbn("1", "自宅", ds)
                ds = kbnUtil.setKbn("2", "勤務先", ds)
                ds = kbnUtil.setKbn("3", "携帯電話等", ds)
                ds = kbnUtil.setKbn("9", "その他", ds)

        End Select

        Return ds.KBN

    End Function

    ''' <summary>
    ''' Same shape as SetDAYTIME_CONTACT_KBN without code 3: codes 1, 2 and 9 with the same Japanese
    ''' labels for every lang.
    ''' </summary>
    Public Function SetSCHEDULE_SEND_TO_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim ds As New KbnDataSet

        If allflg = True Then
            ds = kbnUtil.setKbn("", "", ds)
        End If

        Select Case lang

            Case "1" ' 日本語

                ds = kbnUtil.setKbn("1", "自宅", ds)
                ds = kbnUtil.setKbn("2", "勤務先", ds)
                ds = kbnUtil.setKbn("9", "その他", ds)

            Case Else

                ds = kbnUtil.setKbn("1", "自宅", ds)
                ds = kbnUtil.setKbn("2", "勤務先", ds)
                ds = kbnUtil.setKbn("9", "その他", ds)

        End Select

        Return ds.KBN

    End Function

End Class
End Namespace
