' Builds small code-and-label lookup tables for selection lists. The lists cover regions of Japan,
' display languages, person counts, room counts, an include/exclude choice for oil tax, and option
' categories split into a travel group and a wedding group. Each method starts from a fresh
' KbnDataSet and, in some methods when allflg is True, first passes a blank code/label pair. It
' then passes a fixed sequence of pairs to _kbn.setKbn, chosen by lang, where "1" gives Japanese
' labels and "2" gives English ones, and returns the dataset's KBN table. No dataset is shared
' between calls, so the methods can be called in any order.
Imports System.Data.SqlClient
Imports UsaeUtil.src.util
Imports TorviRix.src.util
Namespace util
    Partial Public Class SetKbn

        ''' <summary>
        ''' Returns eleven region entries with two-digit codes "01" to "11", in the same order for
        ''' both languages. For example, code "03" reads "関東" when lang is "1" and "KANTO" when lang
        ''' is "2".
        ''' </summary>
        Public Function setJPN_AREA(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' A new dataset on every call means the returned table holds only this call's pairs,
            ' with nothing carried over from an earlier call.
            Dim dtsKbn As KbnDataSet = New KbnDataSet()

            ' The blank pair is passed before any region, ahead of "01". When allflg is False the
            ' first pair passed is "01".
            If allflg Then
                'All選択項目を設定
                dtsKbn = _kbn.setKbn("", "", dtsKbn)
            End If

            ' lang selects only the label text, because the codes are identical in both branches.
            ' A code saved under one language therefore still matches an entry under the other.
            ' Any lang other than "1" or "2" passes no region, leaving at most the blank pair.
            Select Case lang
                Case "1"

                    ' Each call hands the dataset to setKbn and stores the dataset it returns back
                    ' into dtsKbn. That stored dataset is the one the final Return reads KBN from.
                    dtsKbn = _kbn.setKbn("01", "北海道", dtsKbn)
                    dtsKbn = _kbn.setKbn("02", "東北", dtsKbn)
                    dtsKbn = _kbn.setKbn("03", "関東", dtsKbn)
                    dtsKbn = _kbn.setKbn("04", "信越", dtsKbn)
                    dtsKbn = _kbn.setKbn("05", "北陸", dtsKbn)
                    dtsKbn = _kbn.setKbn("06", "東海", dtsKbn)
                    dtsKbn = _kbn.setKbn("07", "近畿", dtsKbn)
                    dtsKbn = _kbn.setKbn("08", "中国", dtsKbn)
                    dtsKbn = _kbn.setKbn("09", "四国", dtsKbn)
                    dtsKbn = _kbn.setKbn("10", "九州", dtsKbn)
                    dtsKbn = _kbn.setKbn("11", "沖縄", dtsKbn)

                Case "2"

                    ' These are the same eleven codes in the same order as the Japanese branch,
                    ' with English text only.
                    dtsKbn = _kbn.setKbn("01", "HOKKAIDO", dtsKbn)
                    dtsKbn = _kbn.setKbn("02", "TOHOKU", dtsKbn)
                    dtsKbn = _kbn.setKbn("03", "KANTO", dtsKbn)
                    dtsKbn = _kbn.setKbn("04", "SHINETSU", dtsKbn)
                    dtsKbn = _kbn.setKbn("05", "HOKURIKU", dtsKbn)
                    dtsKbn = _kbn.setKbn("06", "TOKAI", dtsKbn)
                    dtsKbn = _kbn.setKbn("07", "KINKI", dtsKbn)
                    dtsKbn = _kbn.setKbn("08", "CHUGOKU", dtsKbn)
                    dtsKbn = _kbn.setKbn("09", "SHIKOKU", dtsKbn)
                    dtsKbn = _kbn.setKbn("10", "KYUSHU", dtsKbn)
                    dtsKbn = _kbn.setKbn("11", "OKINAWA", dtsKbn)

                ' A lang of "3" is matched but passes nothing. The result is then the same as for
                ' an unmatched value: an empty table, or just the blank pair when allflg is True.
                Case "3"

            End Select

            ' Only the KBN table of the dataset is handed back to the caller, not the dataset
            ' itself.
            Return dtsKbn.KBN
        End Function
        ''' <summary>
        ''' Lists four languages with single-digit codes "1" to "4", unlike the two-digit region
        ''' codes. For example, code "2" reads "英語" for lang "1" and "ENG" for lang "2". The codes
        ''' line up with the lang argument used throughout this file, where "1" gives Japanese
        ''' labels and "2" English ones.
        ''' </summary>
        Public Function setLANGUAGE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dtsKbn As KbnDataSet = New KbnDataSet()

            ' With allflg True the blank pair comes first, giving five pairs for lang "1" or "2".
            If allflg Then
                'All選択項目を設定
                dtsKbn = _kbn.setKbn("", "", dtsKbn)
            End If

            ' Any lang other than "1" or "2" adds no language entries, so only the blank pair, if
            ' any, remains.
            Select Case lang
                Case "1"

                    ' Codes run "1" to "4" in this fixed order, and the English branch below keeps
                    ' the same order.
                    dtsKbn = _kbn.setKbn("1", "日本語", dtsKbn)
                    dtsKbn = _kbn.setKbn("2", "英語", dtsKbn)
                    dtsKbn = _kbn.setKbn("3", "中国語", dtsKbn)
                    dtsKbn = _kbn.setKbn("4", "ベトナム語", dtsKbn)

                Case "2"

                    ' English labels are three-letter abbreviations, while the Japanese branch
                    ' uses full names for the same codes.
                    dtsKbn = _kbn.setKbn("1", "JPN", dtsKbn)
                    dtsKbn = _kbn.setKbn("2", "ENG", dtsKbn)
                    dtsKbn = _kbn.setKbn("3", "CHN", dtsKbn)
                    dtsKbn = _kbn.setKbn("4", "VIE", dtsKbn)

                Case "3"

            End Select

            Return dtsKbn.KBN

        End Function
        ''' <summary>
        ''' Returns nine person-count entries, codes "01" to "09", where the numeric part equals the
        ''' count. For example, "04" gives "4名利用" or "USE 4 PERSON". No blank pair is passed in this
        ''' method, so the list starts at "01" whenever lang is "1" or "2".
        ''' </summary>
        Public Function setNUM_PERSON(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dtsKbn As KbnDataSet = New KbnDataSet()

            ' For a lang other than "1" or "2" the returned table has no rows at all.
            Select Case lang
                Case "1"

                    dtsKbn = _kbn.setKbn("01", "1名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("02", "2名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("03", "3名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("04", "4名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("05", "5名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("06", "6名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("07", "7名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("08", "8名利用", dtsKbn)
                    dtsKbn = _kbn.setKbn("09", "9名利用", dtsKbn)

                Case "2"

                    ' The English text keeps the singular "PERSON" for every count. Each label is
                    ' a fixed literal, not built from the number.
                    dtsKbn = _kbn.setKbn("01", "USE 1 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("02", "USE 2 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("03", "USE 3 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("04", "USE 4 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("05", "USE 5 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("06", "USE 6 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("07", "USE 7 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("08", "USE 8 PERSON", dtsKbn)
                    dtsKbn = _kbn.setKbn("09", "USE 9 PERSON", dtsKbn)

                Case "3"

            End Select

            Return dtsKbn.KBN

        End Function
        ''' <summary>
        ''' Returns nine room-count entries, codes "01" to "09", with the count matching the code.
        ''' For example, "05" gives "5室" or "5 ROOMS". As with the person counts, no blank pair is
        ''' passed, so the list starts at "01".
        ''' </summary>
        Public Function setNUM_ROOM(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dtsKbn As KbnDataSet = New KbnDataSet()

            ' An unmatched lang, including "3", returns an empty table.
            Select Case lang
                Case "1"

                    dtsKbn = _kbn.setKbn("01", "1室", dtsKbn)
                    dtsKbn = _kbn.setKbn("02", "2室", dtsKbn)
                    dtsKbn = _kbn.setKbn("03", "3室", dtsKbn)
                    dtsKbn = _kbn.setKbn("04", "4室", dtsKbn)
                    dtsKbn = _kbn.setKbn("05", "5室", dtsKbn)
                    dtsKbn = _kbn.setKbn("06", "6室", dtsKbn)
                    dtsKbn = _kbn.setKbn("07", "7室", dtsKbn)
                    dtsKbn = _kbn.setKbn("08", "8室", dtsKbn)
                    dtsKbn = _kbn.setKbn("09", "9室", dtsKbn)

                Case "2"

                    ' Only code "01" uses the singular "ROOM"; codes "02" to "09" use "ROOMS".
                    dtsKbn = _kbn.setKbn("01", "1 ROOM", dtsKbn)
                    dtsKbn = _kbn.setKbn("02", "2 ROOMS", dtsKbn)
                    dtsKbn = _kbn.setKbn("03", "3 ROOMS", dtsKbn)
                    dtsKbn = _kbn.setKbn("04", "4 ROOMS", dtsKbn)
                    dtsKbn = _kbn.setKbn("05", "5 ROOMS", dtsKbn)
                    dtsKbn = _kbn.setKbn("06", "6 ROOMS", dtsKbn)
                    dtsKbn = _kbn.setKbn("07", "7 ROOMS", dtsKbn)
                    dtsKbn = _kbn.setKbn("08", "8 ROOMS", dtsKbn)
                    dtsKbn = _kbn.setKbn("09", "9 ROOMS", dtsKbn)

                Case "3"

            End Select

            Return dtsKbn.KBN

        End Function
        ''' <summary>
        ''' Returns the two choices "0" (excluded) and "1" (included). With allflg True there are
        ''' three pairs in the order blank, "0", "1".
        ''' </summary>
        Public Function setOIL_TAX(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dtsKbn As KbnDataSet = New KbnDataSet()

            If allflg Then
                'All選択項目を設定
                dtsKbn = _kbn.setKbn("", "", dtsKbn)
            End If

            ' Any lang other than "1" or "2" leaves only the blank pair, or nothing when allflg is
            ' False.
            Select Case lang
                Case "1"

                    ' Code "0" is passed before "1" in both languages, so the exclude choice
                    ' precedes the include choice.
                    dtsKbn = _kbn.setKbn("0", "含まない", dtsKbn)
                    dtsKbn = _kbn.setKbn("1", "含む", dtsKbn)

                Case "2"

                    dtsKbn = _kbn.setKbn("0", "EXCLUDE", dtsKbn)
                    dtsKbn = _kbn.setKbn("1", "INCLUDE", dtsKbn)

                Case "3"

            End Select

            Return dtsKbn.KBN

        End Function
        ''' <summary>
        ''' Builds the option-category list from three independent switches. isAdd2Letter chooses
        ''' whether each label starts with its code, lang chooses Japanese or English text, and TYPE
        ''' chooses which groups are included. The return value of setKbn is discarded throughout
        ''' this method. The returned table therefore contains these pairs only through setKbn
        ''' writing into the dataset passed to it.
        ''' </summary>
        Public Function setOPTION_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal isAdd2Letter As Boolean, ByVal lang As String, Optional ByVal TYPE As String = "") As KbnDataSet.KBNDataTable

            Dim dtsKbn As KbnDataSet = New KbnDataSet()

            ' With allflg True the blank pair is passed before both groups. That gives 41 pairs
            ' when TYPE is empty and lang is "1" or "2".
            If allflg Then
                'All選択項目を設定
                _kbn.setKbn("", "", dtsKbn)
            End If

            ' isAdd2Letter picks between two complete copies of the same code lists. In this
            ' branch each label is the code, then " : ", then the text, so "S1" with lang "2"
            ' becomes "S1 : Sightseeing" instead of "Sightseeing". Edit both copies together, or
            ' codes and labels will drift apart between the two modes.
            If isAdd2Letter Then
                Select Case lang
                    Case "1"
                        ' The travel group of 27 codes, S1 through X1, is added when TYPE is "" or
                        ' "T" and skipped when TYPE is "W". Because Equals is called on TYPE, a
                        ' TYPE of Nothing raises NullReferenceException. The "" default covers the
                        ' case where the argument is omitted.
                        If (TYPE.Equals("") Or TYPE.Equals("T")) Then
                            _kbn.setKbn("S1", "S1 : 観光", dtsKbn)
                            ' The codes are not in alphabetical order: CS and CK precede their
                            ' numbered variants, and the pairs are passed in exactly this
                            ' sequence.
                            _kbn.setKbn("CS", "CS : 専用車（送迎）", dtsKbn)
                            _kbn.setKbn("C1", "C1 : 専用車（お出迎え）", dtsKbn)
                            _kbn.setKbn("C2", "C2 : 専用車（お見送り）", dtsKbn)
                            _kbn.setKbn("C3", "C3 : 専用車（チャーター）", dtsKbn)
                            _kbn.setKbn("C4", "C4 : 専用車（都市間輸送）", dtsKbn)
                            _kbn.setKbn("CK", "CK : 混乗車（送迎）", dtsKbn)
                            _kbn.setKbn("C5", "C5 : 混乗車（お出迎え）", dtsKbn)
                            _kbn.setKbn("C6", "C6 : 混乗車（お見送り）", dtsKbn)
                            _kbn.setKbn("C7", "C7 : 混乗車（都市間輸送）", dtsKbn)
                            _kbn.setKbn("B1", "B1 : バス", dtsKbn)
                            _kbn.setKbn("BO", "BO : 空港シャトルバス (片道)", dtsKbn)
                            _kbn.setKbn("BR", "BR : 空港シャトルバス (往復)", dtsKbn)
                            _kbn.setKbn("RC", "RC : レンタカー", dtsKbn)
                            _kbn.setKbn("G1", "G1 : ゴルフ", dtsKbn)
                            _kbn.setKbn("T1", "T1 : 鉄道", dtsKbn)
                            _kbn.setKbn("T2", "T2 : 鉄道パス", dtsKbn)
                            _kbn.setKbn("T3", "T3 : 新幹線", dtsKbn)
                            _kbn.setKbn("F1", "F1 : フェリー", dtsKbn)
                            _kbn.setKbn("R1", "R1 : レストラン", dtsKbn)
                            _kbn.setKbn("ML", "ML : 食事", dtsKbn)
                            _kbn.setKbn("P1", "P1 : エステ・スパ", dtsKbn)
                            _kbn.setKbn("TK", "TK : チケット", dtsKbn)
                            _kbn.setKbn("CP", "CP : クーポン", dtsKbn)
                            _kbn.setKbn("MT", "MT : お出迎え", dtsKbn)
                            _kbn.setKbn("RT", "RT : レンタル", dtsKbn)
                            _kbn.setKbn("X1", "X1 : その他", dtsKbn)
                        End If
                        ' The wedding group of 13 codes is added when TYPE is "" or "W": W1 to W9,
                        ' then WA, WB, WC and WX. With TYPE "" it comes after the travel group,
                        ' giving 40 pairs. A TYPE such as "X" matches neither test and yields no
                        ' option pairs.
                        If (TYPE.Equals("") Or TYPE.Equals("W")) Then
                            _kbn.setKbn("W1", "W1 : 挙式 (PKG)", dtsKbn)
                            _kbn.setKbn("W2", "W2 : 挙式 (CEREMONY)", dtsKbn)
                            _kbn.setKbn("W3", "W3 : 挙式 (RECEPTION)", dtsKbn)
                            _kbn.setKbn("W4", "W4 : 挙式 (BEAUTY)", dtsKbn)
                            _kbn.setKbn("W5", "W5 : 挙式 (FLOWER)", dtsKbn)
                            _kbn.setKbn("W6", "W6 : 挙式 (PHOTO)", dtsKbn)
                            _kbn.setKbn("W7", "W7 : 挙式 (ALBUM)", dtsKbn)
                            _kbn.setKbn("W8", "W8 : 挙式 (MOVIE)", dtsKbn)
                            _kbn.setKbn("W9", "W9 : 挙式 (TRN)", dtsKbn)
                            _kbn.setKbn("WA", "WA : 挙式 (GIFT)", dtsKbn)
                            _kbn.setKbn("WB", "WB : 挙式 (DRESS)", dtsKbn)
                            _kbn.setKbn("WC", "WC : 挙式 (BFG)", dtsKbn)
                            _kbn.setKbn("WX", "WX : 挙式 (OTHER)", dtsKbn)
                        End If
                    ' This branch has the same 27 travel codes and 13 wedding codes in the same
                    ' order as the Japanese branch; only the text after " : " differs.
                    Case "2"
                        If (TYPE.Equals("") Or TYPE.Equals("T")) Then
                            _kbn.setKbn("S1", "S1 : Sightseeing", dtsKbn)
                            _kbn.setKbn("CS", "CS : Private Car（P&S）", dtsKbn)
                            _kbn.setKbn("C1", "C1 : Private Car（PICK UP）", dtsKbn)
                            _kbn.setKbn("C2", "C2 : Private Car（SEND OFF）", dtsKbn)
                            _kbn.setKbn("C3", "C3 : Private Car（CHARTER）", dtsKbn)
                            _kbn.setKbn("C4", "C4 : Private Car（INTERCITY TRNSFR）", dtsKbn)
                            _kbn.setKbn("CK", "CK : Combine Car（P&S）", dtsKbn)
                            _kbn.setKbn("C5", "C5 : Combine Car（PICK UP）", dtsKbn)
                            _kbn.setKbn("C6", "C6 : Combine Car（SEE OFF）", dtsKbn)
                            _kbn.setKbn("C7", "C7 : Combine Car（INTERCITY）", dtsKbn)
                            _kbn.setKbn("B1", "B1 : Bus", dtsKbn)
                            _kbn.setKbn("BO", "BO : AirportShuttleBus (Oneway)", dtsKbn)
                            _kbn.setKbn("BR", "BR : AirportShuttleBus (RoundTrip)", dtsKbn)
                            _kbn.setKbn("RC", "RC : CarRental", dtsKbn)
                            _kbn.setKbn("G1", "G1 : Golf", dtsKbn)
                            _kbn.setKbn("T1", "T1 : Train", dtsKbn)
                            _kbn.setKbn("T2", "T2 : Train Pass", dtsKbn)
                            _kbn.setKbn("T3", "T3 : BulletTrain", dtsKbn)
                            _kbn.setKbn("F1", "F1 : Ferry", dtsKbn)
                            _kbn.setKbn("R1", "R1 : Restaurant", dtsKbn)
                            _kbn.setKbn("ML", "ML : Meal", dtsKbn)
                            _kbn.setKbn("P1", "P1 : Spa", dtsKbn)
                            _kbn.setKbn("TK", "TK : Ticket", dtsKbn)
                            _kbn.setKbn("CP", "CP : Coupon", dtsKbn)
                            _kbn.setKbn("MT", "MT : Meeting", dtsKbn)
                            _kbn.setKbn("RT", "RT : Rental", dtsKbn)
                            _kbn.setKbn("X1", "X1 : Other", dtsKbn)
                        End If
                        ' The English wedding labels replace "挙式" with "Wedding" and keep the same
                        ' parenthesised suffixes as the Japanese ones.
                        If (TYPE.Equals("") Or TYPE.Equals("W")) Then
                            _kbn.setKbn("W1", "W1 : Wedding (PKG)", dtsKbn)
                            _kbn.setKbn("W2", "W2 : Wedding (CEREMONY)", dtsKbn)
                            _kbn.setKbn("W3", "W3 : Wedding (RECEPTION)", dtsKbn)
                            _kbn.setKbn("W4", "W4 : Wedding (BEAUTY)", dtsKbn)
                            _kbn.setKbn("W5", "W5 : Wedding (FLOWER)", dtsKbn)
                            _kbn.setKbn("W6", "W6 : Wedding (PHOTO)", dtsKbn)
                            _kbn.setKbn("W7", "W7 : Wedding (ALBUM)", dtsKbn)
                            _kbn.setKbn("W8", "W8 : Wedding (MOVIE)", dtsKbn)
                            _kbn.setKbn("W9", "W9 : Wedding (TRN)", dtsKbn)
                            _kbn.setKbn("WA", "WA : Wedding (GIFT)", dtsKbn)
                            _kbn.setKbn("WB", "WB : Wedding (DRESS)", dtsKbn)
                            _kbn.setKbn("WC", "WC : Wedding (BFG)", dtsKbn)
                            _kbn.setKbn("WX", "WX : Wedding (OTHER)", dtsKbn)
                        End If
                    ' With isAdd2Letter True, a lang of "3" or any unmatched value adds no
                    ' options, leaving only the blank pair when allflg is set.
                    Case "3"
                End Select
            Else
                ' Without the prefix each label holds only the text. Codes and order match the
                ' prefixed branch, so a code selected in one mode is present in the other.
                Select Case lang
                    Case "1"
                        ' This is the same TYPE filter as the prefixed branch: "" or "T" admits
                        ' the 27 travel codes.
                        If (TYPE.Equals("") Or TYPE.Equals("T")) Then
                            _kbn.setKbn("S1", "観光", dtsKbn)
                            _kbn.setKbn("CS", "専用車（送迎）", dtsKbn)
                            _kbn.setKbn("C1", "専用車（お出迎え）", dtsKbn)
                            _kbn.setKbn("C2", "専用車（お見送り）", dtsKbn)
                            _kbn.setKbn("C3", "専用車（チャーター）", dtsKbn)
                            _kbn.setKbn("C4", "専用車（都市間輸送）", dtsKbn)
                            _kbn.setKbn("CK", "混乗車（送迎）", dtsKbn)
                            _kbn.setKbn("C5", "混乗車（お出迎え）", dtsKbn)
                            _kbn.setKbn("C6", "混乗車（お見送り）", dtsKbn)
                            _kbn.setKbn("C7", "混乗車（都市間輸送）", dtsKbn)
                            _kbn.setKbn("B1", "バス", dtsKbn)
                            _kbn.setKbn("BO", "空港シャトルバス (片道)", dtsKbn)
                            _kbn.setKbn("BR", "空港シャトルバス (往復)", dtsKbn)
                            _kbn.setKbn("RC", "レンタカー", dtsKbn)
                            _kbn.setKbn("G1", "ゴルフ", dtsKbn)
                            _kbn.setKbn("T1", "鉄道", dtsKbn)
                            _kbn.setKbn("T2", "鉄道パス", dtsKbn)
                            _kbn.setKbn("T3", "新幹線", dtsKbn)
                            _kbn.setKbn("F1", "フェリー", dtsKbn)
                            _kbn.setKbn("R1", "レストラン", dtsKbn)
                            _kbn.setKbn("ML", "食事", dtsKbn)
                            _kbn.setKbn("P1", "エステ・スパ", dtsKbn)
                            _kbn.setKbn("TK", "チケット", dtsKbn)
                            _kbn.setKbn("CP", "クーポン", dtsKbn)
                            _kbn.setKbn("MT", "お出迎え", dtsKbn)
                            _kbn.setKbn("RT", "レンタル", dtsKbn)
                            _kbn.setKbn("X1", "その他", dtsKbn)
                        End If
                        ' "" or "W" admits the 13 wedding codes, which follow the travel codes
                        ' when TYPE is "".
                        If (TYPE.Equals("") Or TYPE.Equals("W")) Then
                            _kbn.setKbn("W1", "挙式 (PKG)", dtsKbn)
                            _kbn.setKbn("W2", "挙式 (CEREMONY)", dtsKbn)
                            _kbn.setKbn("W3", "挙式 (RECEPTION)", dtsKbn)
                            _kbn.setKbn("W4", "挙式 (BEAUTY)", dtsKbn)
                            _kbn.setKbn("W5", "挙式 (FLOWER)", dtsKbn)
                            _kbn.setKbn("W6", "挙式 (PHOTO)", dtsKbn)
                            _kbn.setKbn("W7", "挙式 (ALBUM)", dtsKbn)
                            _kbn.setKbn("W8", "挙式 (MOVIE)", dtsKbn)
                            _kbn.setKbn("W9", "挙式 (TRN)", dtsKbn)
                            _kbn.setKbn("WA", "挙式 (GIFT)", dtsKbn)
                            _kbn.setKbn("WB", "挙式 (DRESS)", dtsKbn)
                            _kbn.setKbn("WC", "挙式 (BFG)", dtsKbn)
                            _kbn.setKbn("WX", "挙式 (OTHER)", dtsKbn)
                        End If
                    ' English text without the code prefix. For example, "MT" reads "Meeting" here
                    ' and "MT : Meeting" in the prefixed branch.
                    Case "2"
                        If (TYPE.Equals("") Or TYPE.Equals("T")) Then
                            _kbn.setKbn("S1", "Sightseeing", dtsKbn)
                            _kbn.setKbn("CS", "Private Car（P&S）", dtsKbn)
                            _kbn.setKbn("C1", "Private Car（PICK UP）", dtsKbn)
                            _kbn.setKbn("C2", "Private Car（SEND OFF）", dtsKbn)
                            _kbn.setKbn("C3", "Private Car（CHARTER）", dtsKbn)
                            _kbn.setKbn("C4", "Private Car（INTERCITY TRNSFR）", dtsKbn)
                            _kbn.setKbn("CK", "Combine Car（P&S）", dtsKbn)
                            _kbn.setKbn("C5", "Combine Car（PICK UP）", dtsKbn)
                            _kbn.setKbn("C6", "Combine Car（SEE OFF）", dtsKbn)
                            _kbn.setKbn("C7", "Combine Car（INTERCITY）", dtsKbn)
                            _kbn.setKbn("B1", "Bus", dtsKbn)
                            _kbn.setKbn("BO", "AirportShuttleBus (Oneway)", dtsKbn)
                            _kbn.setKbn("BR", "AirportShuttleBus (RoundTrip)", dtsKbn)
                            _kbn.setKbn("RC", "CarRental", dtsKbn)
                            _kbn.setKbn("G1", "Golf", dtsKbn)
                            _kbn.setKbn("T1", "Train", dtsKbn)
                            _kbn.setKbn("T2", "Train Pass", dtsKbn)
                            _kbn.setKbn("T3", "BulletTrain", dtsKbn)
                            _kbn.setKbn("F1", "Ferry", dtsKbn)
                            _kbn.setKbn("R1", "Restaurant", dtsKbn)
                            _kbn.setKbn("ML", "Meal", dtsKbn)
                            _kbn.setKbn("P1", "Spa", dtsKbn)
                            _kbn.setKbn("TK", "Ticket", dtsKbn)
                            _kbn.setKbn("CP", "Coupon", dtsKbn)
                            _kbn.setKbn("MT", "Meeting", dtsKbn)
                            _kbn.setKbn("RT", "Rental", dtsKbn)
                            _kbn.setKbn("X1", "Other", dtsKbn)
                        End If
                        ' This is the last group passed, so with TYPE "" the wedding codes end the
                        ' list.
                        If (TYPE.Equals("") Or TYPE.Equals("W")) Then
                            _kbn.setKbn("W1", "Wedding (PKG)", dtsKbn)
                            _kbn.setKbn("W2", "Wedding (CEREMONY)", dtsKbn)
                            _kbn.setKbn("W3", "Wedding (RECEPTION)", dtsKbn)
                            _kbn.setKbn("W4", "Wedding (BEAUTY)", dtsKbn)
                            _kbn.setKbn("W5", "Wedding (FLOWER)", dtsKbn)
                            _kbn.setKbn("W6", "Wedding (PHOTO)", dtsKbn)
                            _kbn.setKbn("W7", "Wedding (ALBUM)", dtsKbn)
                            _kbn.setKbn("W8", "Wedding (MOVIE)", dtsKbn)
                            _kbn.setKbn("W9", "Wedding (TRN)", dtsKbn)
                            _kbn.setKbn("WA", "Wedding (GIFT)", dtsKbn)
                            _kbn.setKbn("WB", "Wedding (DRESS)", dtsKbn)
                            _kbn.setKbn("WC", "Wedding (BFG)", dtsKbn)
                            _kbn.setKbn("WX", "Wedding (OTHER)", dtsKbn)
                        End If
                    ' An unmatched lang here also adds no options.
                    Case "3"
                End Select
            End If

            ' Pairs from the allflg step and whichever groups passed the TYPE tests are returned
            ' together as a single KBN table.
            Return dtsKbn.KBN
        End Function

    End Class
End Namespace
