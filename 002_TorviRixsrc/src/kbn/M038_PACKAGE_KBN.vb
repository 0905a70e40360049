' Supplies the code/label lists for package master fields: deposit and receipt deadlines, time of
' day, transfer conditions and type, inquiry scope, rounding, overseas airport tax, the
' beyond-availability check and fixed markup. Every method follows one pattern: a new KbnDataSet
' goes through successive kbnUtil.setKbn calls, each call's returned dataset replaces ds, and the
' KBN table of the last one is returned. A blank code/text entry is passed first when allflg is
' True, then the entries for lang "1" or "2"; lang "3" and unknown values add nothing. RT_CD is
' accepted but never read.
Namespace kbn
    Public Class M038_PACKAGE_KBN

        ''' <summary>
        ''' One SetKbnUtil per instance, shared by every method here; each method starts its own
        ''' dataset, so entries never carry over from one call to the next.
        ''' </summary>
        Private kbnUtil As New src.util.SetKbnUtil

        ''' <summary>
        ''' デポジット期限 必須のみ選択可能
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SetDEPOSIT_LIMIT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Deposit deadline choices are 1 = after booking and 2 = before departure. Both lang
            ' "1" and "2" pass the same Japanese labels, so an English screen still shows Japanese
            ' text.
            Dim ds As New KbnDataSet

            ' With allflg True and lang "1", setKbn is called three times in the order blank, 1,
            ' 2.
            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "予約後", ds)
                    ds = kbnUtil.setKbn("2", "出発前", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "予約後", ds)
                    ds = kbnUtil.setKbn("2", "出発前", ds)
                ' lang "3" has no entries, so with allflg False the returned table holds nothing.
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 領収書期限　必須のみ選択可能
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SetRECEIPT_LIMIT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Uses the same codes and labels as SetDEPOSIT_LIMIT_KBN (1 after booking, 2 before
            ' departure) but is kept as a separate list, so a change to one does not reach the
            ' other.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "予約後", ds)
                    ds = kbnUtil.setKbn("2", "出発前", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "予約後", ds)
                    ds = kbnUtil.setKbn("2", "出発前", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' TIME_ZONE
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setTIME_ZONE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Time-of-day slots put 0 (undecided) first and 9 (select) last. Between them the
            ' slots are added by start time (04:00, 08:00, 12:00, 18:00, 23:00, 02:00), so code 4
            ' is passed second and code 8 seventh rather than in numeric order.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("0", "未定", ds)
                    ds = kbnUtil.setKbn("4", "早朝(04:00～)", ds)
                    ds = kbnUtil.setKbn("1", "午前(08:00～)", ds)
                    ds = kbnUtil.setKbn("2", "午後(12:00～)", ds)
                    ds = kbnUtil.setKbn("3", "夜　(18:00～)", ds)
                    ds = kbnUtil.setKbn("5", "深夜(23:00～)", ds)
                    ds = kbnUtil.setKbn("8", "未明(02:00～)", ds)
                    ds = kbnUtil.setKbn("9", "選択", ds)
                ' The English labels reuse the codes of the Japanese branch, so a stored code
                ' reads the same in either language.
                Case "2"
                    ds = kbnUtil.setKbn("0", "Undecided", ds)
                    ds = kbnUtil.setKbn("4", "EarlyMorning (04:00～)", ds)
                    ds = kbnUtil.setKbn("1", "Morng (08:00～)", ds)
                    ds = kbnUtil.setKbn("2", "Afternoon (12:00～)", ds)
                    ds = kbnUtil.setKbn("3", "Night (18:00～)", ds)
                    ds = kbnUtil.setKbn("5", "Midnight (23:00～)", ds)
                    ds = kbnUtil.setKbn("8", "Late MidNt (02:00～)", ds)
                    ds = kbnUtil.setKbn("9", "Select", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 送迎設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setTRANSFER_CONDITIONS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Transfer choices are 1 = none, 2 = round trip and 3 = one way, and lang "2" repeats
            ' the Japanese labels. M051_HOTEL_CATEGORY_KBN.setTRANSFER_CONDITIONS builds the same
            ' list.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "送迎なし", ds)
                    ds = kbnUtil.setKbn("2", "往復送迎あり", ds)
                    ds = kbnUtil.setKbn("3", "片道送迎あり", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "送迎なし", ds)
                    ds = kbnUtil.setKbn("2", "往復送迎あり", ds)
                    ds = kbnUtil.setKbn("3", "片道送迎あり", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 送迎タイプ設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setTRANSFER_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes are 1 = shared ride, 2 = private car and 3 = limousine, with Japanese labels
            ' for both lang "1" and "2". The same list is built again in M051_HOTEL_CATEGORY_KBN.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "混載", ds)
                    ds = kbnUtil.setKbn("2", "専用車", ds)
                    ds = kbnUtil.setKbn("3", "リムジン", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "混載", ds)
                    ds = kbnUtil.setKbn("2", "専用車", ds)
                    ds = kbnUtil.setKbn("3", "リムジン", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 問い合わせ区分設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setINQUIRY_REPORT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Code 1 limits the item to inquiries and 2 to applications. No entry allows both, so
            ' a field bound to this list holds one of the two or the blank entry.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "問合せ限定", ds)
                    ds = kbnUtil.setKbn("2", "申込限定", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "問合せ限定", ds)
                    ds = kbnUtil.setKbn("2", "申込限定", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 切上げ条件設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setROUND_CONDITIONS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Code 1 means round up and 2 carries an 800-yen label. The amount exists only as
            ' label text here, and nothing in this method calculates with it.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "切上げ", ds)
                    ds = kbnUtil.setKbn("2", "800円", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "切上げ", ds)
                    ds = kbnUtil.setKbn("2", "800円", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 海外空港税金設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setOVERSEAS_TAX_CAL_FLG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Codes start at 0: 0 = charged but not included in the fare, 1 = included, 2 = no
            ' charge, 3 = paid locally. Code 3 is another charged case but is added last, so the
            ' charged options are not adjacent in call order.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("0", "あり (料金に含まない)", ds)
                    ds = kbnUtil.setKbn("1", "あり (料金に含む)", ds)
                    ds = kbnUtil.setKbn("2", "なし", ds)
                    ds = kbnUtil.setKbn("3", "あり (現地支払)", ds)
                Case "2"
                    ds = kbnUtil.setKbn("0", "Charge (Not Included)", ds)
                    ds = kbnUtil.setKbn("1", "Charge (Included)", ds)
                    ds = kbnUtil.setKbn("2", "No Charge", ds)
                    ds = kbnUtil.setKbn("3", "Charge (Local Payment)", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 旅行波羅続き状態何区分
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setBEYOND_AVAIL_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Code 1 means check (its label marks it as the default) and 2 means no check. The
            ' default is stated only in the label text; nothing here preselects it.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "確認する (通常)", ds)
                    ds = kbnUtil.setKbn("2", "確認しない", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "Check (Default)", ds)
                    ds = kbnUtil.setKbn("2", "No Check", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

        ''' <summary>
        ''' 定額マークアップ区分設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function SetFIXED_MARKUP_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Code 1 books the fixed markup as profit that is not posted to purchases, and 2 as an
            ' expense that is posted to purchases. lang "2" keeps these Japanese labels.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("1", "利益 (仕入へ計上しない)", ds)
                    ds = kbnUtil.setKbn("2", "経費 (仕入へ計上する)", ds)
                Case "2"
                    ds = kbnUtil.setKbn("1", "利益 (仕入へ計上しない)", ds)
                    ds = kbnUtil.setKbn("2", "経費 (仕入へ計上する)", ds)
                Case "3"
            End Select

            Return ds.KBN

        End Function

    End Class
End Namespace
