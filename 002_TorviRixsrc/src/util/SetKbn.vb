' Builds the fixed code and label pairs that fill selection lists, one public function per kind of
' choice, and returns them as the KBN table of a fresh KbnDataSet. Every function follows the same
' path: create an empty dataset, optionally pass a blank code with a blank label through the
' shared SetKbnUtil helper, then pass each option's code and label in display order. Most
' functions pick their labels by the lang argument, with "1" giving Japanese text and "2" giving
' English text. SetCONNECTION_MODE and setBACK_OFFICE_KBN instead pick their entries by RT_CD. No
' state is carried between calls except the helper instance itself.
Namespace util
    Partial Public Class SetKbn

        ''' <summary>
        ''' Single SetKbnUtil instance shared by every function in this class. It receives the code,
        ''' the label and the dataset being filled on each call, so it must accept being reused
        ''' across calls; each call of a public function still starts from its own new KbnDataSet.
        ''' </summary>
        Dim _kbn As New SetKbnUtil

#Region "M"

        ''' <summary>
        ''' 会計区分コード選択リストの設定
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setACCOUNT_KBN(ByVal RT_CD As String,
                                            ByVal allflg As Boolean,
                                           ByVal lang As String) As KbnDataSet.KBNDataTable
            ' A new dataset per call means two calls never share rows. The blank entry is passed
            ' before any real option, so when allflg is True it comes first, as the "nothing
            ' selected" choice. For example, allflg True with lang "2" passes ("",""),
            ' ("01","Income"), ("02","Pay") and ("03","Both"), which makes four entries.
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If

            ' Only "1" and "2" add options. Any other lang, including "3", matches no adding
            ' branch, so the returned table holds at most the blank entry from allflg. The same
            ' holds for every lang-driven function below.
            Select Case lang
                Case "1"
                    DT = _kbn.setKbn("01", "入金", DT)
                    DT = _kbn.setKbn("02", "支払", DT)
                    DT = _kbn.setKbn("03", "両方", DT)
                Case "2"
                    DT = _kbn.setKbn("01", "Income", DT)
                    DT = _kbn.setKbn("02", "Pay", DT)
                    DT = _kbn.setKbn("03", "Both", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 口座種別コード選択リストの設定
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setACCOUNT_TYPE(ByVal RT_CD As String,
                                            ByVal allflg As Boolean,
                                           ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Two account types share codes "01" and "02" across both languages, so a stored code
            ' keeps its meaning whichever language rendered the list. allflg False with lang "1"
            ' gives exactly two entries.
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    DT = _kbn.setKbn("01", "普通", DT)
                    DT = _kbn.setKbn("02", "当座", DT)
                Case "2"
                    DT = _kbn.setKbn("01", "Ordinaly", DT)
                    DT = _kbn.setKbn("02", "Current", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 年齢区分コード選択リストの設定
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setAGE_KBN(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' These calls discard setKbn's return value and pass DT again each time. The list
            ' therefore relies on whatever setKbn does to the dataset it is given, unlike the
            ' functions that reassign DT from the result.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("ADT", "大人", DT)
                    _kbn.setKbn("CHD", "子供", DT)
                    _kbn.setKbn("INF", "幼児", DT)
                Case "2"
                    ' In English mode the label is the same three-letter text as the code, so the
                    ' display shows ADT, CHD and INF unchanged.
                    _kbn.setKbn("ADT", "ADT", DT)
                    _kbn.setKbn("CHD", "CHD", DT)
                    _kbn.setKbn("INF", "INF", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function


        ''' <summary>
        ''' 年齢区分コード選択リストの設定　ADT,CHD.INF
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setAGE_KBN_3LETTER(ByVal RT_CD As String,
                                            ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
            ' No lang parameter here. The three age codes are always passed with their own code as
            ' label, which matches setAGE_KBN's lang "2" output regardless of the caller's
            ' language.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            _kbn.setKbn("ADT", "ADT", DT)
            _kbn.setKbn("CHD", "CHD", DT)
            _kbn.setKbn("INF", "INF", DT)
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 追加／置換区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allFlg">未選択肢表示Flg</param>
        ''' <param name="lang">言語選択</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setADD_REPLACE_KBN(ByVal RT_CD As String,
                                            ByVal allFlg As Boolean,
                                           ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Codes "01" (add) and "02" (replace) are the same in both languages. allFlg True with
            ' lang "1" gives the blank entry followed by these two.
            Dim DT As New KbnDataSet
            If allFlg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "追加", DT)
                    _kbn.setKbn("02", "置換", DT)
                Case "2"
                    _kbn.setKbn("01", "ADD", DT)
                    _kbn.setKbn("02", "REPLACE", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 分析区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allFlg">未選択肢表示Flg</param>
        ''' <param name="lang">言語選択</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setANALYZE_KBN(ByVal RT_CD As String,
                                            ByVal allFlg As Boolean,
                                           ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Codes here are single digits starting at "0", not the two-digit "01" style used by
            ' most other lists. Code "0" is a real option, which is different from the blank code
            ' that allFlg adds.
            Dim DT As New KbnDataSet
            If allFlg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("0", "価格重視", DT)
                    _kbn.setKbn("1", "バランス重視", DT)
                    _kbn.setKbn("2", "ホテル重視", DT)
                    _kbn.setKbn("3", "王様気分", DT)
                Case "2"
                    _kbn.setKbn("0", "ANALYZE PRICE", DT)
                    _kbn.setKbn("1", "ANALYZE BALANCE", DT)
                    _kbn.setKbn("2", "ANALYZE HOTEL", DT)
                    _kbn.setKbn("3", "LIKE A KING", DT)
                Case "3"
            End Select

            Return DT.KBN
        End Function

        ''' <summary>
        ''' AND OR 区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setAND_OR_KBN(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
            ' Language does not matter here. "01" is OR and "02" is AND, and the labels are the
            ' operator words themselves in every case. With allflg False the list has two entries.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If
            _kbn.setKbn("01", "OR", DT)
            _kbn.setKbn("02", "AND", DT)
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 計算書区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCAL_OF_KBN(ByVal RT_CD As String,
                             ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Two options: "01" labelled per one person and "02" labelled as the whole. The codes
            ' stay the same across lang "1" and "2".
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "1名", DT)
                    _kbn.setKbn("02", "全体", DT)
                Case "2"
                    _kbn.setKbn("01", "1 PERSON", DT)
                    _kbn.setKbn("02", "WHOLE", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 座席指定タイプの選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCARRIER_CHOICE_KBN(ByVal RT_CD As String,
                               ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Options are passed in the order 2, 1, 3, 0, 4, not in code order. The list is
            ' therefore arranged by meaning (fixed, any, all, pending, not used) rather than by
            ' code. Code "0" is the pending choice and is distinct from the blank allflg entry.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("2", "指定", DT)
                    _kbn.setKbn("1", "いずれか", DT)
                    _kbn.setKbn("3", "全て利用", DT)
                    _kbn.setKbn("0", "未定", DT)
                    _kbn.setKbn("4", "利用しない", DT)
                Case "2"
                    _kbn.setKbn("2", "Fixed", DT)
                    _kbn.setKbn("1", "Any", DT)
                    _kbn.setKbn("3", "Multi", DT)
                    _kbn.setKbn("0", "Pending", DT)
                    _kbn.setKbn("4", "NotUsed", DT)
                Case "3"
            End Select

            Return DT.KBN
        End Function


        ''' <summary>
        ''' キャリアマスクフラグの選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCARRIER_MASK_FLG(ByVal RT_CD As String,
                               ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' A two-value flag: "0" for no masking and "1" for masking. lang "2" gives NO MASK and
            ' MASK.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("0", "マスクしない", DT)
                    _kbn.setKbn("1", "マスクする", DT)
                Case "2"
                    _kbn.setKbn("0", "NO MASK", DT)
                    _kbn.setKbn("1", "MASK", DT)
                Case "3"
            End Select

            Return DT.KBN
        End Function

        ''' <summary>
        ''' チャージタイミング区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCHARGE_KBN(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' "01" ties the charge to the reservation date and "02" to the date the service is
            ' carried out, per the labels. The codes are identical in both languages.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "予約日", DT)
                    _kbn.setKbn("02", "催行日", DT)
                Case "2"
                    _kbn.setKbn("01", "RES DATE", DT)
                    _kbn.setKbn("02", "CONDUCT DATE", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' クラス種別のデフォルトの選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allFlg">未選択肢表示Flg</param>
        ''' <param name="lang">言語選択</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCLASS_KBN(ByVal RT_CD As String,
                                            ByVal allFlg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Single-letter codes Y, C, F and P label economy, business, first and premium
            ' economy. The last one is passed last, so it is not placed between economy and
            ' business.
            Dim DT As New KbnDataSet
            If allFlg Then
                DT = _kbn.setKbn("", "", DT)
            End If
            Select Case lang
                Case "1"
                    DT = _kbn.setKbn("Y", "エコノミー", DT)
                    DT = _kbn.setKbn("C", "ビジネス", DT)
                    DT = _kbn.setKbn("F", "ファースト", DT)
                    DT = _kbn.setKbn("P", "プレミアムエコノミー", DT)
                Case "2"
                    DT = _kbn.setKbn("Y", "ECO", DT)
                    DT = _kbn.setKbn("C", "BUSINESS", DT)
                    DT = _kbn.setKbn("F", "FIRST", DT)
                    DT = _kbn.setKbn("P", "PREMIUM", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        '２段表示
        Public Function setCLASS_KBN_HALF(ByVal RT_CD As String,
                                            ByVal allFlg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Uses the same codes as setCLASS_KBN, but the Japanese labels are half-width katakana
            ' and the premium label is shortened. This keeps text narrow for the two-row display
            ' noted above. Because the codes match, a value chosen in either list means the same
            ' class.
            Dim DT As New KbnDataSet
            If allFlg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("Y", "ｴｺﾉﾐｰ", DT)
                    _kbn.setKbn("C", "ﾋﾞｼﾞﾈｽ", DT)
                    _kbn.setKbn("F", "ﾌｧｰｽﾄ", DT)
                    _kbn.setKbn("P", "ﾌﾟﾚﾐｱﾑ", DT)
                Case "2"
                    _kbn.setKbn("Y", "ECO", DT)
                    _kbn.setKbn("C", "BUSINESS", DT)
                    _kbn.setKbn("F", "FIRST", DT)
                    _kbn.setKbn("P", "PREMIUM", DT)
                Case "3"
            End Select

            Return DT.KBN
        End Function

        ''' <summary>
        ''' コンダクター選択リストの設定
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCONDUCTOR_KBN(ByVal RT_CD As String,
                                           ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Three levels: "0" none, "1" a local staff member, "2" a conductor present. The codes
            ' are single digits starting at zero.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    _kbn.setKbn("0", "なし", DT)
                    _kbn.setKbn("1", "現地係員", DT)
                    _kbn.setKbn("2", "あり", DT)
                Case "2"
                    _kbn.setKbn("0", "NO", DT)
                    _kbn.setKbn("1", "LOCAL CONDUCTOR", DT)
                    _kbn.setKbn("2", "NEED", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function
        ''' <summary>
        ''' 接続モード選択リストの設定
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function SetCONNECTION_MODE(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Entries here depend on RT_CD, and the Japanese labels are used whatever lang is.
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If

            ' Four service codes share the richest common set, codes 1, 2 and 3. "ASX" leaves out
            ' 2 but adds 91 to 94, labelled as in-house and internet, each with a test variant.
            ' For example, RT_CD "XYZ" falls to Case Else and gets only codes 1 and 3.
            Select Case RT_CD
                Case "RT01", "RT50", "A0027", "WTB"
                    DT = _kbn.setKbn("1", "インターネット接続", DT)
                    DT = _kbn.setKbn("2", "LAN 接続", DT)
                    DT = _kbn.setKbn("3", "開発用", DT)
                Case "ASX"
                    DT = _kbn.setKbn("1", "インターネット接続", DT)
                    DT = _kbn.setKbn("3", "開発用", DT)
                    DT = _kbn.setKbn("91", "社内", DT)
                    DT = _kbn.setKbn("92", "社内 (Test)", DT)
                    DT = _kbn.setKbn("93", "インターネット", DT)
                    DT = _kbn.setKbn("94", "インターネット (Test)", DT)
                Case Else
                    DT = _kbn.setKbn("1", "インターネット接続", DT)
                    DT = _kbn.setKbn("3", "開発用", DT)
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' CONTENTS内容区分の選択肢
        ''' </summary>
        ''' <param name="allFlg">未選択肢表示</param>
        ''' <param name="lang">言語選択</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCONTENTS_KBN(ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' This signature has no RT_CD, so callers pass only the flag and the language. The
            ' five content kinds "01" to "05" cover tariff text, web text, supplementary notes,
            ' what the price includes, and the local organiser.
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    DT = _kbn.setKbn("01", "商品内容(タリフ)", DT)
                    DT = _kbn.setKbn("02", "商品内容(WEB)", DT)
                    DT = _kbn.setKbn("03", "補足説明", DT)
                    DT = _kbn.setKbn("04", "代金に含まれるもの", DT)
                    DT = _kbn.setKbn("05", "現地主催会社", DT)
                Case "2"
                    DT = _kbn.setKbn("01", "GOODS CONTENTS(TARIFF)", DT)
                    DT = _kbn.setKbn("02", "GOODS CONTENTS(WEB)", DT)
                    DT = _kbn.setKbn("03", "SPLMNT EXPLANATION", DT)
                    DT = _kbn.setKbn("04", "PRICE INCLUDING", DT)
                    DT = _kbn.setKbn("05", "LOCAL SPONSER", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' コア取込区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCORE_IMPORT_KBN(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If

            ' "01" marks data not yet imported and "02" marks data already imported. The English
            ' labels read UNLOAD and LOADED for the same codes.
            Select Case lang
                Case "1"
                    DT = _kbn.setKbn("01", "未取込", DT)
                    DT = _kbn.setKbn("02", "取込済", DT)
                Case "2"
                    DT = _kbn.setKbn("01", "UNLOAD", DT)
                    DT = _kbn.setKbn("02", "LOADED", DT)
                Case "3"
            End Select

            Return DT.KBN
        End Function

        ''' <summary>
        ''' 提供元の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setBACK_OFFICE_KBN(ByVal RT_CD As String,
                                           ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
            ' The selection is by RT_CD only, and there is no Case Else. An RT_CD not listed
            ' returns just the blank entry when allflg is True, and an empty table otherwise.
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If
            Select Case RT_CD
                Case "RT03"
                    DT = _kbn.setKbn("2", "AVION", DT)
                Case "RT31"
                    DT = _kbn.setKbn("90", "TSJ", DT)
                Case "747"
                    DT = _kbn.setKbn("91", "BestBridal", DT)
                Case "A0027"
                    DT = _kbn.setKbn("6", "Icom", DT)
                    DT = _kbn.setKbn("92", "Icom (Staging)", DT)
                    DT = _kbn.setKbn("93", "Icom (開発)", DT)
                    DT = _kbn.setKbn("94", "Icom (Sample様検証環境)", DT)
                ' RT_CD "RT01" receives the union of the RT03, RT31, 747 and A0027 branches: codes
                ' 2, 6, 90, 91, 92, 93 and 94, with the same labels they have there.
                Case "RT01"
                    DT = _kbn.setKbn("2", "AVION", DT)
                    DT = _kbn.setKbn("6", "Icom", DT)
                    DT = _kbn.setKbn("90", "TSJ", DT)
                    DT = _kbn.setKbn("91", "BestBridal", DT)
                    DT = _kbn.setKbn("92", "Icom (Staging)", DT)
                    DT = _kbn.setKbn("93", "Icom (開発)", DT)
                    DT = _kbn.setKbn("94", "Icom (Sample様検証環境)", DT)
                ' Seven service codes share one branch and all receive the single code "4".
                Case "KIC", "STW", "TWC", "OVL", "UAS", "RT11", "A0500"
                    DT = _kbn.setKbn("4", "MINIX", DT)
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' クーポン種別コードの選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setCOUPON_KBN(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            ' "1" marks the service's own company and "2" another company. Both languages use the
            ' same codes.
            Select Case lang
                Case "1"
                    _kbn.setKbn("1", "自社", DT)
                    _kbn.setKbn("2", "他社", DT)
                Case "2"
                    _kbn.setKbn("1", "OWN COMPANY", DT)
                    _kbn.setKbn("2", "OTHER COMPANY", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 部門一覧区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setDEPARTMENT_MAIL_KBN(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            ' Ten mail categories. "01" to "03" are general contacts, and "04" to "10" are web
            ' send and receive pairs for online, offline and inquiry, then the import result.
            ' setDEPARTMENT_TEL_KBN reuses codes "01" to "03" with the same meanings, but from
            ' "04" on the same code means something else, so codes must not be mixed between the
            ' two lists.
            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "代表", DT)
                    _kbn.setKbn("02", "営業", DT)
                    _kbn.setKbn("03", "予約", DT)
                    _kbn.setKbn("04", "WEB（オンライン送信）", DT)
                    _kbn.setKbn("05", "WEB（オンライン受信）", DT)
                    _kbn.setKbn("06", "WEB（オフライン送信）", DT)
                    _kbn.setKbn("07", "WEB（オフライン受信）", DT)
                    _kbn.setKbn("08", "WEB（お問い合わせ送信）", DT)
                    _kbn.setKbn("09", "WEB（お問い合わせ受信）", DT)
                    _kbn.setKbn("10", "WEB（取込処理結果）", DT)
                Case "2"
                    _kbn.setKbn("01", "DELEGATE", DT)
                    _kbn.setKbn("02", "SALES", DT)
                    _kbn.setKbn("03", "RES", DT)
                    _kbn.setKbn("04", "WEB（ONLINE SEND）", DT)
                    _kbn.setKbn("05", "WEB（ONLINE RCV）", DT)
                    _kbn.setKbn("06", "WEB（OFFLINE SEND）", DT)
                    _kbn.setKbn("07", "WEB（OFFLINE RCV）", DT)
                    _kbn.setKbn("08", "WEB（INQITY SEND）", DT)
                    _kbn.setKbn("09", "WEB（INQUITY RCV）", DT)
                    _kbn.setKbn("10", "WEB（RESULT OF LOAD）", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 部門一覧区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setDEPARTMENT_TEL_KBN(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If

            ' Seven phone categories. "04" to "06" are the fax counterparts of "01" to "03" in the
            ' same order, and "07" is web.
            Select Case lang
                Case "1"
                    _kbn.setKbn("01", "代表", DT)
                    _kbn.setKbn("02", "営業", DT)
                    _kbn.setKbn("03", "予約", DT)
                    _kbn.setKbn("04", "代表FAX", DT)
                    _kbn.setKbn("05", "営業FAX", DT)
                    _kbn.setKbn("06", "予約FAX", DT)
                    _kbn.setKbn("07", "WEB", DT)
                Case "2"
                    _kbn.setKbn("01", "DELEGATE", DT)
                    _kbn.setKbn("02", "SALES", DT)
                    _kbn.setKbn("03", "RES", DT)
                    _kbn.setKbn("04", "DELEGATE FAX", DT)
                    _kbn.setKbn("05", "SALES FAX", DT)
                    _kbn.setKbn("06", "RES FAX", DT)
                    _kbn.setKbn("07", "WEB", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function


        ''' <summary>
        ''' 直予約区分の選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setDIRECT_ACCESS_FLG(ByVal RT_CD As String,
                               ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
            ' The codes are the text "True" and "False", so a Boolean value turned into a string
            ' with ToString matches one of them directly. No lang parameter exists here; the
            ' labels are fixed.
            Dim DT As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", DT)
            End If
            _kbn.setKbn("True", "Direct (#)", DT)
            _kbn.setKbn("False", "Indirect (\)", DT)
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 時間帯区分コードの選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <param name="allflg">未選択肢を表示(True)</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setTIME_ZONE(ByVal RT_CD As String,
                             ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' Entries are passed as 1, 2, 3, 4, 6, 5, 8. This puts the evening option ("6", from
            ' 18:00) before late night ("5", from 23:00), so the list runs in clock order of the
            ' labels rather than code order. No code "7" is passed.
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If

            Select Case lang
                Case "1"
                    DT = _kbn.setKbn("1", "未定", DT)
                    DT = _kbn.setKbn("2", "早朝(4:00～)", DT)
                    DT = _kbn.setKbn("3", "午前(8:00～)", DT)
                    DT = _kbn.setKbn("4", "午後(12:00～)", DT)
                    DT = _kbn.setKbn("6", "夜　(18:00～)", DT)
                    DT = _kbn.setKbn("5", "深夜(23:00～)", DT)
                    DT = _kbn.setKbn("8", "未明(02:00～)", DT)
                Case "2"
                    DT = _kbn.setKbn("1", "undecided", DT)
                    DT = _kbn.setKbn("2", "EarlyMorning (4:00～)", DT)
                    DT = _kbn.setKbn("3", "Morning (8:00～)", DT)
                    DT = _kbn.setKbn("4", "Aftrnoon (12:00～)", DT)
                    DT = _kbn.setKbn("6", "Aight (18:00～)", DT)
                    DT = _kbn.setKbn("5", "Midnight (23:00～)", DT)
                    DT = _kbn.setKbn("8", "Late Midnt(02:00～)", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

        ''' <summary>
        ''' 支払回数コードの選択肢
        ''' </summary>
        ''' <param name="RT_CD">利用サービスコード</param>
        ''' <returns>KbnDataSet.KBNDataTable</returns>
        Public Function setECON_PAY_COUNT(ByVal RT_CD As String,
                                            ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim DT As New KbnDataSet
            If allflg Then
                DT = _kbn.setKbn("", "", DT)
            End If

            ' For the installment options the code is the number of payments padded to two digits.
            ' For example, "12" is the 12-payment plan and "02" is the 2-payment plan. "00" is the
            ' single payment and "01" is the revolving option. Only the listed counts exist, so
            ' counts such as 4 or 7 have no entry.
            Select Case lang
                Case "1"
                    DT = _kbn.setKbn("00", "一括", DT)
                    DT = _kbn.setKbn("01", "リボ", DT)
                    DT = _kbn.setKbn("02", "分割 (2回)", DT)
                    DT = _kbn.setKbn("03", "分割 (3回)", DT)
                    DT = _kbn.setKbn("05", "分割 (5回)", DT)
                    DT = _kbn.setKbn("06", "分割 (6回)", DT)
                    DT = _kbn.setKbn("10", "分割 (10回)", DT)
                    DT = _kbn.setKbn("12", "分割 (12回)", DT)
                    DT = _kbn.setKbn("15", "分割 (15回)", DT)
                    DT = _kbn.setKbn("18", "分割 (18回)", DT)
                    DT = _kbn.setKbn("20", "分割 (20回)", DT)
                    DT = _kbn.setKbn("24", "分割 (24回)", DT)
                Case "2"
                    DT = _kbn.setKbn("00", "LUMP SUM", DT)
                    DT = _kbn.setKbn("01", "LIBO", DT)
                    DT = _kbn.setKbn("02", "INSTL (2 TIMES)", DT)
                    DT = _kbn.setKbn("03", "INSTL (3 TIMES)", DT)
                    DT = _kbn.setKbn("05", "INSTL (5 TIMES)", DT)
                    DT = _kbn.setKbn("06", "INSTL (6 TIMES)", DT)
                    DT = _kbn.setKbn("10", "INSTL (10 TIMES)", DT)
                    DT = _kbn.setKbn("12", "INSTL (12 TIMES)", DT)
                    DT = _kbn.setKbn("15", "INSTL (15 TIMES)", DT)
                    DT = _kbn.setKbn("18", "INSTL (18 TIMES)", DT)
                    DT = _kbn.setKbn("20", "INSTL (20 TIMES)", DT)
                    DT = _kbn.setKbn("24", "INSTL (24 TIMEs)", DT)
                Case "3"
            End Select
            Return DT.KBN
        End Function

#End Region

    End Class
End Namespace
