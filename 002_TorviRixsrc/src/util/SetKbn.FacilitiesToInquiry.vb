' Supplies fixed lists of codes and display labels for a series of classification fields. Each
' method creates a new KbnDataSet, passes it to the shared _kbn helper's setKbn once per entry,
' and returns that dataset's KBN table. When the allflg argument is True, a row with an empty code
' is added before any coded entry. Methods that take lang use Japanese labels for "1" and English
' labels for "2"; "3" or any other value adds no coded rows. The methods share no state other than
' _kbn, so they can be called in any order.
Imports System.Data.Common
Imports TorviRix.src.model
Imports ElreZo

Namespace util
    Partial Public Class SetKbn

        ''' <summary>
        ''' 施設タイプ
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allFlg">空superflg</param>
        ''' <param name="lang">表示言語区分</param>
        ''' <returns></returns>
        Public Function setFACILITIES_TYPE_KBN(ByVal RT_CD As String, ByVal allFlg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes 0–5, 12–14 and 16 are added for both languages, and the English branch also
            ' adds code 6. With allFlg False, lang "1" yields 10 rows and lang "2" yields 11. The
            ' result of each setKbn call is discarded here, so rows reach the returned table only
            ' through the retDs instance passed in.
            Dim retDs As New KbnDataSet

            If allFlg Then
                ' Empty code with an empty label. It is added before the Select Case, ahead of
                ' every coded entry, whatever lang is.
                _kbn.setKbn("", "", retDs)
            End If

            ' Example: allFlg True with lang "3" gives a table holding only the empty-code row;
            ' allFlg False with lang "3" gives a table with no rows.
            Select Case lang
                Case "1"
                    _kbn.setKbn("0", "ホテル", retDs)                   ' ホテル
                    _kbn.setKbn("1", "コンドミニアム", retDs)             ' コンドミニアム
                    _kbn.setKbn("2", "キチネット", retDs)                ' キチネット
                    _kbn.setKbn("3", "アパートメント", retDs)             ' アパートメント
                    _kbn.setKbn("4", "ロッジ", retDs)                   ' ロッジ
                    _kbn.setKbn("5", "ホームステイ", retDs)               ' ホームステイ
                    ' Codes 6 through 11 are skipped, so 12 directly follows 5 in call order.
                    _kbn.setKbn("12", "旅館", retDs)                   ' 旅館
                    _kbn.setKbn("13", "ペンション", retDs)              ' ペンション
                    _kbn.setKbn("14", "民宿", retDs)                    ' 民宿
                    _kbn.setKbn("16", "貸し別荘", retDs)                ' 貸し別荘

                Case "2"
                    _kbn.setKbn("0", "Hotel", retDs)                   ' ホテル
                    _kbn.setKbn("1", "Condminium", retDs)             ' コンドミニアム
                    _kbn.setKbn("2", "Kitchenet", retDs)                ' キチネット
                    _kbn.setKbn("3", "Apartotel", retDs)             ' アパートメント
                    _kbn.setKbn("4", "Lodge", retDs)                   ' ロッジ
                    _kbn.setKbn("5", "Homestay", retDs)               ' ホームステイ
                    ' Codes 12, 13, 14 and 16 keep the same Japanese labels in this branch as in
                    ' case "1".
                    _kbn.setKbn("12", "旅館", retDs)                   ' 旅館
                    _kbn.setKbn("13", "ペンション", retDs)              ' ペンション
                    _kbn.setKbn("14", "民宿", retDs)                    ' 民宿
                    _kbn.setKbn("16", "貸し別荘", retDs)                ' 貸し別荘
                    ' Code 6 is added last and only in this branch, so this method offers no
                    ' Japanese label for a stored 6.
                    _kbn.setKbn("6", "Other", retDs)

                ' Matches "3" but adds nothing. It behaves the same as a lang value that matches
                ' no case.
                Case "3"
            End Select

            ' Codes in this list are one or two characters with no zero padding ("0", "12"),
            ' unlike the two-digit codes used by most other lists here.
            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 料金タイプマスター取得
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allFlg">空superflg</param>
        ''' <returns></returns>
        Public Function setFARE_TYPE(ByVal RT_CD As String, ByVal allFlg As Boolean) As KbnDataSet.KBNDataTable

            ' Takes no lang parameter, so every caller gets the same six labels.
            Dim retDs As New KbnDataSet

            If allFlg Then
                _kbn.setKbn("", "", retDs)
            End If

            _kbn.setKbn("01", "IT", retDs)
            _kbn.setKbn("02", "PEX", retDs)
            ' 05 is added between 02 and 03, and 06 after 04. This keeps each cache variant next
            ' to its base type rather than in numeric order.
            _kbn.setKbn("05", "PEX (Cache)", retDs)
            _kbn.setKbn("03", "Normal", retDs)
            _kbn.setKbn("04", "PV", retDs)
            _kbn.setKbn("06", "PV (Cache)", retDs)

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' GDS
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setGDS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable

            ' Eighteen entries with no language switch. Codes are added out of numeric order (61
            ' follows 01, 29 follows 03, 37 precedes 04), keeping entries with related labels
            ' adjacent.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If
            _kbn.setKbn("01", "INFINI", retDs)
            _kbn.setKbn("61", "INFINI NDC", retDs)
            _kbn.setKbn("02", "AXESS", retDs)
            _kbn.setKbn("03", "AMADEUS", retDs)
            _kbn.setKbn("29", "AMADEUS WS", retDs)
            _kbn.setKbn("37", "GALILEO uAPI", retDs)
            _kbn.setKbn("04", "GALILEO", retDs)
            _kbn.setKbn("05", "WORLD SPAN", retDs)
            _kbn.setKbn("22", "TRAVEL FUSION", retDs)
            ' None of the codes in this method appears in setGDS_KBN_HTL. A code taken from either
            ' list therefore maps back to a single label across the two.
            _kbn.setKbn("30", "VANILLA AIR", retDs)
            _kbn.setKbn("32", "AirAsia", retDs)
            _kbn.setKbn("36", "SkyLink", retDs)
            _kbn.setKbn("41", "HkExpress", retDs)
            _kbn.setKbn("43", "JetStar", retDs)
            _kbn.setKbn("47", "Tway", retDs)
            _kbn.setKbn("48", "Scoot", retDs)
            _kbn.setKbn("44", "RealTicket", retDs)
            _kbn.setKbn("58", "SkyTours", retDs)
            Return retDs.KBN

        End Function

        ''' <summary>
        ''' GDS(表示)
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setGDS_KBN_SCREEN(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable

            ' A four-entry subset of setGDS_KBN: codes 01 to 04 with identical labels, added in
            ' numeric order.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If
            _kbn.setKbn("01", "INFINI", retDs)
            _kbn.setKbn("02", "AXESS", retDs)
            _kbn.setKbn("03", "AMADEUS", retDs)
            _kbn.setKbn("04", "GALILEO", retDs)

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' GDS(ホテル)
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setGDS_KBN_HTL(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable

            ' 27 entries with codes from 06 to 60. The range starts after setGDS_KBN's 01–05 and
            ' skips every code that setGDS_KBN uses, such as 22, 29 and 30.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If
            _kbn.setKbn("06", "BICO", retDs)
            _kbn.setKbn("07", "GTA", retDs)
            _kbn.setKbn("08", "HOTEL BEDS", retDs)
            _kbn.setKbn("09", "JAC TRAVEL", retDs)
            _kbn.setKbn("10", "TRAVCO", retDs)
            _kbn.setKbn("11", "TOURICO", retDs)
            _kbn.setKbn("12", "JTB", retDs)
            _kbn.setKbn("13", "EXPEDIA", retDs)
            _kbn.setKbn("14", "ORBITZ", retDs)
            _kbn.setKbn("15", "HANA", retDs)
            _kbn.setKbn("16", "GO GLOBAL", retDs)
            _kbn.setKbn("17", "HOTELS PRO", retDs)
            _kbn.setKbn("18", "AGODA", retDs)
            _kbn.setKbn("20", "TripAdvisor", retDs)
            _kbn.setKbn("21", "APPLE WORLD", retDs)
            _kbn.setKbn("23", "LEPHONG", retDs)
            _kbn.setKbn("25", "SKYHUB", retDs)
            _kbn.setKbn("26", "GETAROOM", retDs)
            _kbn.setKbn("27", "OPENDOOR", retDs)
            _kbn.setKbn("28", "AB-ROAD", retDs)
            _kbn.setKbn("31", "DOTW", retDs)
            _kbn.setKbn("33", "DerbySoft", retDs)
            _kbn.setKbn("35", "OTS", retDs)
            _kbn.setKbn("42", "WebBeds", retDs)
            ' This method has no lang switch, so this label stays in Japanese for every caller.
            _kbn.setKbn("52", "手間いらず", retDs)
            _kbn.setKbn("53", "TOMARU", retDs)
            _kbn.setKbn("60", "Rikisha", retDs)
            Return retDs.KBN

        End Function


        ''' <summary>
        ''' 往路復路
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setGOING_RETURN_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Two fixed codes, 01 and 02. Only their labels change with lang.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "往路", retDs)
                    _kbn.setKbn("02", "復路", retDs)

                Case "2"
                    _kbn.setKbn("01", "OUTBOUND", retDs)
                    _kbn.setKbn("02", "INBOUND", retDs)

                ' With any lang other than "1" or "2", the only possible row is the empty one from
                ' allflg.
                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 商品描画 区分（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setGOODS_CLASS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes 01–04 also appear in setGOODS_CLASS_TOUR, but only 01 has the same label
            ' there. Codes 02, 03 and 04 mean different things in the two lists, so a stored code
            ' must be read against the list it came from.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "オンライン", retDs)
                    _kbn.setKbn("02", "オフライン", retDs)
                    _kbn.setKbn("03", "メール", retDs)
                    _kbn.setKbn("04", "在庫", retDs)

                Case "2"
                    _kbn.setKbn("01", "Online", retDs)
                    _kbn.setKbn("02", "Offline", retDs)
                    _kbn.setKbn("03", "Mail", retDs)
                    _kbn.setKbn("04", "Stock", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 商品描画 区分（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <param name="lang">表示言語区分</param>
        ''' <returns></returns>
        Public Function setGOODS_CLASS_TOUR(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Adds all 31 codes from 01 through 31, none missing, in both languages. The code
            ' order is identical in the two branches.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    ' Entries are grouped by base type, each followed by its variants (01, then
                    ' 05, 28, 14, 25), so list order does not follow the codes.
                    _kbn.setKbn("01", "オンライン", retDs)
                    _kbn.setKbn("05", "オンライン (PEX)", retDs)
                    _kbn.setKbn("28", "オンライン (IIT)", retDs)
                    _kbn.setKbn("14", "オンライン (チャーター)", retDs)
                    _kbn.setKbn("25", "オンライン (イベント)", retDs)
                    _kbn.setKbn("02", "募集型", retDs)
                    _kbn.setKbn("06", "募集型 (PEX)", retDs)
                    _kbn.setKbn("29", "募集型 (IIT)", retDs)
                    _kbn.setKbn("15", "募集型 (チャーター)", retDs)
                    ' The Japanese 在庫 variants map to "(Allot)" labels in the English branch, as
                    ' with code 13.
                    _kbn.setKbn("13", "募集型 (在庫)", retDs)
                    _kbn.setKbn("16", "募集型 (イベント)", retDs)
                    _kbn.setKbn("12", "募集型グループ", retDs)
                    _kbn.setKbn("04", "受注型", retDs)
                    _kbn.setKbn("03", "モデルプラン", retDs)
                    _kbn.setKbn("07", "ユニット", retDs)
                    _kbn.setKbn("11", "ユニット (オンライン)", retDs)
                    ' Each transport type has a base code (08, 09, 10, 17, 18, 26), stock variants
                    ' at 19–23 and 27, and online variants at 24, 30 and 31. For example, train is
                    ' 08, 19 and 30.
                    _kbn.setKbn("08", "電車", retDs)
                    _kbn.setKbn("19", "電車 (在庫)", retDs)
                    _kbn.setKbn("30", "電車 (オンライン)", retDs)
                    _kbn.setKbn("09", "飛行機", retDs)
                    _kbn.setKbn("20", "飛行機 (在庫)", retDs)
                    _kbn.setKbn("10", "バス", retDs)
                    _kbn.setKbn("21", "バス (在庫)", retDs)
                    _kbn.setKbn("17", "クルーズ", retDs)
                    _kbn.setKbn("22", "クルーズ (在庫)", retDs)
                    _kbn.setKbn("18", "フェリー", retDs)
                    _kbn.setKbn("23", "フェリー (在庫)", retDs)
                    _kbn.setKbn("24", "フェリー (オンライン)", retDs)
                    _kbn.setKbn("26", "レンタカー", retDs)
                    _kbn.setKbn("27", "レンタカー (在庫)", retDs)
                    _kbn.setKbn("31", "レンタカー (オンライン)", retDs)

                Case "2"
                    _kbn.setKbn("01", "Online", retDs)
                    _kbn.setKbn("05", "Online (PEX)", retDs)
                    _kbn.setKbn("28", "Online (IIT)", retDs)
                    _kbn.setKbn("14", "Online (Charter)", retDs)
                    _kbn.setKbn("25", "Online (Event)", retDs)
                    _kbn.setKbn("02", "PackageTour", retDs)
                    _kbn.setKbn("06", "PackageTour (PEX)", retDs)
                    _kbn.setKbn("29", "PackageTour (IIT)", retDs)
                    _kbn.setKbn("15", "PackageTour (Charter)", retDs)
                    _kbn.setKbn("13", "PackageTour (Allot)", retDs)
                    _kbn.setKbn("16", "PackageTour (Event)", retDs)
                    _kbn.setKbn("12", "PackageTour (Group)", retDs)
                    _kbn.setKbn("04", "OrderMade", retDs)
                    _kbn.setKbn("03", "ModelPlan", retDs)
                    _kbn.setKbn("07", "Unit", retDs)
                    _kbn.setKbn("11", "Unit (Online)", retDs)
                    _kbn.setKbn("08", "Train", retDs)
                    _kbn.setKbn("19", "Train (Allot)", retDs)
                    _kbn.setKbn("30", "Train (Online)", retDs)
                    _kbn.setKbn("09", "Flight", retDs)
                    _kbn.setKbn("20", "Flight (Allot)", retDs)
                    _kbn.setKbn("10", "Bus", retDs)
                    _kbn.setKbn("21", "Bus (Allot)", retDs)
                    _kbn.setKbn("17", "Cruise", retDs)
                    _kbn.setKbn("22", "Cruise (Allot)", retDs)
                    _kbn.setKbn("18", "Ferry", retDs)
                    _kbn.setKbn("23", "Ferry (Allot)", retDs)
                    _kbn.setKbn("24", "Ferry (Online)", retDs)
                    _kbn.setKbn("26", "CarRental", retDs)
                    _kbn.setKbn("27", "CarRental (Allot)", retDs)
                    _kbn.setKbn("31", "CarRental (Online)", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function


        ''' <summary>
        ''' 商品区分（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setGOODS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Unlike most methods here, every setKbn result is assigned back to retDs. The
            ' returned table therefore belongs to whichever dataset the last call handed back.
            Dim retDs As New KbnDataSet

            If allflg Then
                ' With allflg False and lang "1", the list has seven rows in this order: 01, 02,
                ' 05, 03, 06, 08, 99.
                retDs = _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    retDs = _kbn.setKbn("01", "航空券", retDs)
                    retDs = _kbn.setKbn("02", "ホテル", retDs)
                    retDs = _kbn.setKbn("05", "オプション", retDs)
                    retDs = _kbn.setKbn("03", "パッケージ", retDs)
                    retDs = _kbn.setKbn("06", "ランド", retDs)
                    retDs = _kbn.setKbn("08", "パンフレット", retDs)
                    ' 99 comes last and is labelled その他. Codes 04 and 07 are not offered.
                    retDs = _kbn.setKbn("99", "その他", retDs)

                Case "2"
                    retDs = _kbn.setKbn("01", "Air", retDs)
                    retDs = _kbn.setKbn("02", "Hotel", retDs)
                    retDs = _kbn.setKbn("05", "Optional", retDs)
                    retDs = _kbn.setKbn("03", "Tour", retDs)
                    retDs = _kbn.setKbn("06", "Land", retDs)
                    retDs = _kbn.setKbn("08", "Pamphlet", retDs)
                    retDs = _kbn.setKbn("99", "Other", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function


        ''' <summary>
        ''' 商品区分（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setGOODS_KBN_ASP(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Offers the first four entries of setGOODS_KBN with the same codes in the same order
            ' (01, 02, 05, 03). Codes 06, 08 and 99 are left out.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "航空券", retDs)
                    _kbn.setKbn("02", "ホテル", retDs)
                    _kbn.setKbn("05", "オプション", retDs)
                    _kbn.setKbn("03", "パッケージ", retDs)

                Case "2"
                    _kbn.setKbn("01", "Air", retDs)
                    _kbn.setKbn("02", "Hotel", retDs)
                    ' The English label for 05 is "Option" here but "Optional" in setGOODS_KBN.
                    _kbn.setKbn("05", "Option", retDs)
                    _kbn.setKbn("03", "Package", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 商品区分（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setGOODS_KBN_GROSS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' In setGOODS_KBN, code 01 is the air ticket and 02 the hotel; here 01 is the hotel
            ' and 02 the option. Codes from this list cannot be read against that one.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "ホテル", retDs)
                    _kbn.setKbn("02", "オプション", retDs)

                Case "2"
                    ' The English labels here are upper case, while the other goods lists use
                    ' mixed case for the same words.
                    _kbn.setKbn("01", "HOTEL", retDs)
                    _kbn.setKbn("02", "OPTION", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 商品販売先（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setGOODS_SALE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Ten codes: 01 to 09 plus 11, with 10 absent. setGOODS_SALE_KBN_RR093 has 10 instead
            ' and lacks 11.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "Yahoo!トラベル", retDs)
                    _kbn.setKbn("02", "トラベルコ", retDs)
                    _kbn.setKbn("03", "楽天トラベル", retDs)
                    _kbn.setKbn("04", "AB-ROAD", retDs)
                    _kbn.setKbn("05", "トラベルjp", retDs)
                    _kbn.setKbn("06", "4Travel", retDs)
                    _kbn.setKbn("07", "MSNトラベル", retDs)
                    _kbn.setKbn("08", "Pauole", retDs)
                    _kbn.setKbn("09", "航空券.net", retDs)
                    _kbn.setKbn("11", "テンツキ旅行", retDs)

                Case "2"
                    _kbn.setKbn("01", "Yahoo!TRAVEL", retDs)
                    _kbn.setKbn("02", "TRAVELKO", retDs)
                    _kbn.setKbn("03", "RAKUTEN TRAVEL", retDs)
                    _kbn.setKbn("04", "AB-ROAD", retDs)
                    ' Code 05 gets a label here that names something different from case "1". In
                    ' setGOODS_SALE_KBN_RR093, both languages give 05 the same name.
                    _kbn.setKbn("05", "LINE Travel", retDs)
                    _kbn.setKbn("06", "4Travel", retDs)
                    _kbn.setKbn("07", "MSN TRAVEL", retDs)
                    _kbn.setKbn("08", "Pauole", retDs)
                    _kbn.setKbn("09", "KOKUKEN.net", retDs)
                    _kbn.setKbn("11", "TENTSUKI", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 商品販売先(RR093)（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setGOODS_SALE_KBN_RR093(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Same codes and order as setGOODS_SALE_KBN, except that 11 is dropped and 10 is
            ' added.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "Yahoo!トラベル", retDs)
                    _kbn.setKbn("02", "トラベルコ", retDs)
                    ' 10 is placed right after 02 rather than in numeric order, so the real-time
                    ' variant sits beside its base entry.
                    _kbn.setKbn("10", "トラベルコ (リアルタイム)", retDs)
                    _kbn.setKbn("03", "楽天トラベル", retDs)
                    _kbn.setKbn("04", "AB-ROAD", retDs)
                    _kbn.setKbn("05", "トラベルjp", retDs)
                    _kbn.setKbn("06", "4Travel", retDs)
                    _kbn.setKbn("07", "MSNトラベル", retDs)
                    _kbn.setKbn("08", "Pauole", retDs)
                    _kbn.setKbn("09", "航空券.net", retDs)

                Case "2"
                    _kbn.setKbn("01", "Yahoo!Travel", retDs)
                    _kbn.setKbn("02", "Travelko", retDs)
                    _kbn.setKbn("10", "Travelko (RealTime)", retDs)
                    _kbn.setKbn("03", "Rakuten Travel", retDs)
                    _kbn.setKbn("04", "AB-ROAD", retDs)
                    _kbn.setKbn("05", "TRAVELjp", retDs)
                    _kbn.setKbn("06", "4Travel", retDs)
                    _kbn.setKbn("07", "MSN Travel", retDs)
                    _kbn.setKbn("08", "Pauole", retDs)
                    _kbn.setKbn("09", "KOKUKEN.net", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 商品状態（行）
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setGOODS_STATUS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes 01–03 are added for any caller, and 04 only for two RT_CD values. The row
            ' count therefore depends on both lang and RT_CD.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "販売中", retDs)
                    _kbn.setKbn("02", "販売停止", retDs)
                    _kbn.setKbn("03", "未承認", retDs)
                    ' Example: RT_CD "RT01", lang "1", allflg False gives four rows, 01–04; RT_CD
                    ' "RT02" gives only 01–03. A Nothing RT_CD compares like an empty string and
                    ' also gets three rows.
                    Select Case RT_CD
                        Case "RT01", "ATR"
                            _kbn.setKbn("04", "未公開", retDs)
                    End Select
                Case "2"
                    _kbn.setKbn("01", "OnSale", retDs)
                    _kbn.setKbn("02", "StopSale", retDs)
                    _kbn.setKbn("03", "Pending", retDs)
                    ' The same RT_CD test is repeated for the English branch. A further RT_CD that
                    ' should see 04 has to be listed in both Case lines.
                    Select Case RT_CD
                        Case "RT01", "ATR"
                            _kbn.setKbn("04", "Unpublished", retDs)
                    End Select

                ' No status rows here at all, even for RT01 or ATR, because the RT_CD check lives
                ' inside cases "1" and "2".
                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' ガイド(行)
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setGUIDE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes are single digits 1–5 with no 0. Code 1 is labelled as no guide, so it is a
            ' separate selection from the empty code that allflg adds.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("1", "無し", retDs)
                    _kbn.setKbn("2", "日本語ガイド", retDs)
                    _kbn.setKbn("3", "英語ガイド", retDs)
                    _kbn.setKbn("4", "日本語テープ", retDs)
                    _kbn.setKbn("5", "英語テープ", retDs)

                Case "2"
                    _kbn.setKbn("1", "NO", retDs)
                    _kbn.setKbn("2", "JPN GUIDE", retDs)
                    _kbn.setKbn("3", "ENG GUIDE", retDs)
                    _kbn.setKbn("4", "JPN TAPE", retDs)
                    _kbn.setKbn("5", "ENG TAPE", retDs)

                Case "3"

            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' フライトの要・不要
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setFLIGHT_REQUIRED(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Code 0 is labelled not required and 1 required, in both languages.
            Dim retDs As New KbnDataSet

            If allflg Then
                _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("0", "必須でない", retDs)
                    _kbn.setKbn("1", "必須", retDs)

                Case "2"
                    _kbn.setKbn("0", "NOT REQUIRED", retDs)
                    _kbn.setKbn("1", "REQUIRED", retDs)

                Case "3"
            End Select
            Return retDs.KBN

        End Function

        ''' <summary>
        ''' ホテルクラス
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setHOTEL_CLASS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes 1–5 read as a minimum star rating; for example, 3 is labelled three stars and
            ' above.
            Dim retDs As New KbnDataSet

            If allflg Then
                ' Unlike every other method here, the blank row has a label. That label is
                ' Japanese even when lang is "2".
                _kbn.setKbn("", "指定しない", retDs)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("1", "1つ星以上", retDs)
                    _kbn.setKbn("2", "2つ星以上", retDs)
                    _kbn.setKbn("3", "3つ星以上", retDs)
                    _kbn.setKbn("4", "4つ星以上", retDs)
                    _kbn.setKbn("5", "5つ星以上", retDs)


                Case "2"
                    _kbn.setKbn("1", "1 STAR&OVER", retDs)
                    _kbn.setKbn("2", "2 STAR&OVER", retDs)
                    _kbn.setKbn("3", "3 STAR&OVER", retDs)
                    _kbn.setKbn("4", "4 STAR&OVER", retDs)
                    _kbn.setKbn("5", "5 STAR&OVER", retDs)

                ' With lang "3" and allflg True, the table holds just the unlabelled-code row
                ' carrying the Japanese text.
                Case "3"
            End Select

            Return retDs.KBN

        End Function


        ''' <summary>
        ''' ホテル種別(行)
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setHOTEL_ROOM_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Three two-digit codes, 01–03. As in setGOODS_KBN, each setKbn result replaces retDs.
            Dim retDs As New KbnDataSet

            If allflg Then
                retDs = _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    retDs = _kbn.setKbn("01", "ホテル", retDs)
                    retDs = _kbn.setKbn("02", "ルーム", retDs)
                    retDs = _kbn.setKbn("03", "その他", retDs)

                Case "2"
                    retDs = _kbn.setKbn("01", "HOTEL", retDs)
                    retDs = _kbn.setKbn("02", "ROOM", retDs)
                    retDs = _kbn.setKbn("03", "OTHER", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' ホテルタイプ
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setHOTEL_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable

            ' Takes no lang parameter, so the four English labels are returned to every caller,
            ' with codes 01–04 in numeric order.
            Dim retDs As New KbnDataSet

            If allflg Then
                retDs = _kbn.setKbn("", "", retDs)
            End If

            retDs = _kbn.setKbn("01", "AMERICAN", retDs)
            retDs = _kbn.setKbn("02", "EUROPEAN", retDs)
            retDs = _kbn.setKbn("03", "CASTLE", retDs)
            retDs = _kbn.setKbn("04", "OTHER", retDs)

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' ホテル選択
        ''' </summary>
        ''' <param name="allflg">空superflg</param>
        ''' <returns></returns>
        Public Function setHOTEL_CHOICE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes run from 0 to 3. Here 0 is a real choice labelled equal class, distinct from
            ' the empty code that allflg adds.
            Dim retDs As New KbnDataSet

            If allflg Then
                retDs = _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    retDs = _kbn.setKbn("0", "同等クラス", retDs)
                    retDs = _kbn.setKbn("1", "いずれか", retDs)
                    retDs = _kbn.setKbn("2", "選択", retDs)
                    retDs = _kbn.setKbn("3", "指定", retDs)

                Case "2"
                    retDs = _kbn.setKbn("0", "EQUAL CLASS", retDs)
                    retDs = _kbn.setKbn("1", "EITHER", retDs)
                    retDs = _kbn.setKbn("2", "CHOICE", retDs)
                    retDs = _kbn.setKbn("3", "ASSIGN", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 免責補償 手配要否
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setIMMUNITY_AMENDS_FLG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Two-state list: 0 is labelled as excluding the coverage and 1 as including it at no
            ' charge, in both languages.
            Dim retDs As New KbnDataSet

            If allflg Then
                retDs = _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    retDs = _kbn.setKbn("0", "免責補償は含まれない", retDs)
                    retDs = _kbn.setKbn("1", "免責補償を含む(料金は掛からない)", retDs)

                Case "2"
                    retDs = _kbn.setKbn("0", "EXCLUDE IMMUNITY AMENDS", retDs)
                    retDs = _kbn.setKbn("1", "INCLUDE IMMUNITY AMENDS(CHARGE FREE)", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 見積問い合わせ用
        ''' 問い合わせ区分
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setINQUIRY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes 01, 02, 03 and 09 are offered, and 04–08 are not. 09 is the one labelled その他 /
            ' OTHER.
            Dim retDs As New KbnDataSet

            If allflg Then
                retDs = _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    retDs = _kbn.setKbn("01", "海外航空券(個人)", retDs)
                    retDs = _kbn.setKbn("02", "海外航空券(法人)", retDs)
                    retDs = _kbn.setKbn("03", "海外ツアー&パッケージ", retDs)
                    retDs = _kbn.setKbn("09", "その他", retDs)

                Case "2"
                    retDs = _kbn.setKbn("01", "OVERSEAS TICKET (PERSONAL)", retDs)
                    retDs = _kbn.setKbn("02", "OVERSEAS TICKET (COMPANY)", retDs)
                    retDs = _kbn.setKbn("03", "OVERSEAS TOUR&PACKAGE", retDs)
                    retDs = _kbn.setKbn("09", "OTHER", retDs)

                Case "3"
            End Select

            Return retDs.KBN

        End Function

        ''' <summary>
        ''' 問い合わせ区分
        ''' </summary>
        ''' <param name="RT_CD">返信者コード</param>
        ''' <returns></returns>
        Public Function setINQUIRY_KBN_PKG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Two codes, 01 labelled apply and 02 inquiry, in both languages. Unlike
            ' setINQUIRY_KBN, 01 and 02 here do not name ticket types.
            Dim retDs As New KbnDataSet

            If allflg Then
                retDs = _kbn.setKbn("", "", retDs)
            End If

            Select Case lang
                Case "1"
                    retDs = _kbn.setKbn("01", "申込み", retDs)
                    retDs = _kbn.setKbn("02", "問合せ", retDs)

                Case "2"
                    retDs = _kbn.setKbn("01", "APPLY", retDs)
                    retDs = _kbn.setKbn("02", "INQUIRY", retDs)

                Case "3"
            End Select

            ' With allflg False and lang "1", the table holds two rows, 01 then 02.
            Return retDs.KBN

        End Function


    End Class
End Namespace
