' Builds the code-and-label option lists used for client records. Every method follows one
' pattern: create a new KbnDataSet, optionally pass a blank code and label to SetKbnUtil.setKbn,
' pass each code and label pair for the chosen lang, and feed the returned dataset into the next
' call. The method then returns the dataset's KBN table. lang "1" selects Japanese labels and "2"
' selects English ones, and the codes are the same in both. Each call starts from a new dataset,
' so methods can be called in any order.
Imports TorviRix.src.util
Imports TorviRix.src.kbn.KbnDataSetTableAdapters

Namespace kbn

    ''' <summary>
    ''' M019_クライアント
    ''' </summary>
    Public Class M019_CLIENT_KBN

        ''' <summary>
        ''' One SetKbnUtil is created with each instance, and every method in this class hands its
        ''' entries to it.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil()

        ''' <summary>
        ''' Entries depend on both lang and RT_CD. RT_CD "RT19" gets only codes 01 and 02, and every
        ''' other RT_CD, Nothing included, gets five codes. For example, lang "2", RT_CD "RT10" and
        ''' allflg True make six setKbn calls in this order: blank, 01, 02, 03, 05, 04.
        ''' </summary>
        Public Function setCOMPANY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            ' Because a new dataset is created on each call, entries from an earlier call cannot
            ' leak into this result. Each setKbn call returns the dataset that the next call
            ' receives.
            Dim KbnDS As KbnDataSet = New KbnDataSet
            ' When allflg is True, a blank code with a blank label is passed first, ahead of every
            ' language-specific entry.
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Any lang other than "1" or "2", "3" included, passes no coded entry, so setKbn sees
            ' only the optional blank one.
            Select Case lang
                Case "1"
                    Select Case RT_CD
                        Case "RT19"
                            KbnDS = kbnUtil.setKbn("01", "個人", KbnDS)
                            KbnDS = kbnUtil.setKbn("02", "法人", KbnDS)
                        ' Here 05 is passed before 04, so the call order, not the numeric code,
                        ' sets the sequence in which entries are handed over.
                        Case Else
                            KbnDS = kbnUtil.setKbn("01", "個人", KbnDS)
                            KbnDS = kbnUtil.setKbn("02", "法人", KbnDS)
                            KbnDS = kbnUtil.setKbn("03", "AGT", KbnDS)
                            KbnDS = kbnUtil.setKbn("05", "社員", KbnDS)
                            KbnDS = kbnUtil.setKbn("04", "提携先", KbnDS)
                    End Select
                Case "2"
                    Select Case RT_CD
                        Case "RT19"
                            KbnDS = kbnUtil.setKbn("01", "FIT", KbnDS)
                            KbnDS = kbnUtil.setKbn("02", "Company", KbnDS)
                        Case Else
                            KbnDS = kbnUtil.setKbn("01", "FIT", KbnDS)
                            KbnDS = kbnUtil.setKbn("02", "Company", KbnDS)
                            KbnDS = kbnUtil.setKbn("03", "Agent", KbnDS)
                            KbnDS = kbnUtil.setKbn("05", "Employee", KbnDS)
                            KbnDS = kbnUtil.setKbn("04", "Partner", KbnDS)
                    End Select
                Case "3"
            End Select
            ' Only the KBN table is returned, so callers receive a KBNDataTable rather than the
            ' whole KbnDataSet.
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' This is the full setCOMPANY_KBN list without code 04. Codes 01, 02, 03 and 05 are passed
        ''' for every RT_CD, with the same labels per lang.
        ''' </summary>
        Public Function setCOMPANY_KBN_RES(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "個人", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "法人", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "AGT", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "社員", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "FIT", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "Company", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "Agent", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "Employee", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' Two billing codes, 01 and 02, are the same in both languages, so a stored code maps to
        ''' either label.
        ''' </summary>
        Public Function setINV_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "都度請求", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "一括請求", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "EACH TIME INV", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "BATCH INV", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' These codes are single digits, 0 and 1, unlike the two-digit codes of several other
        ''' lists here, so a stored value must be compared in the same form.
        ''' </summary>
        Public Function setMAIL_MAGAZINE_FLG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("0", "配信しない", KbnDS)
                    KbnDS = kbnUtil.setKbn("1", "配信する", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("0", "NOT DELIVER", KbnDS)
                    KbnDS = kbnUtil.setKbn("1", "DELIVER", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' 区分テーブル/MEMBER_TYPE
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setMEMBER_TYPE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Seven codes are passed in the order 01, 02, 05, 03, 04, 06, 07 in both languages, so
            ' switching lang changes the labels but not the code sequence.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "WEB", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "一般", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "団体", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "タリフ公開", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "非会員", KbnDS)
                    KbnDS = kbnUtil.setKbn("06", "参加申込", KbnDS)
                    KbnDS = kbnUtil.setKbn("07", "退会済", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "WEB", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "Normal", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "Group", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "ShowTariff", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "Disable", KbnDS)
                    KbnDS = kbnUtil.setKbn("06", "参加申込", KbnDS)
                    KbnDS = kbnUtil.setKbn("07", "退会済", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' 区分テーブル/SECRET_Q
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setSECRET_Q_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Five question codes, 01 to 05, are passed in ascending order in both languages, and
            ' each label is a whole question sentence.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "あなたの出身地は？", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "あなたの飼っているペットの名前は？", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "あなたの夢は？", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "あなたの趣味は？", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "あなたの愛する人は？", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "WHERE IS YOUR COUNTRY？", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "WHAT IS YOUR PET'S NAME？", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "WHAT IS YOUR DREAM？", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "WHAT IS YOUR HOBBY？", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "WHO IS YOUR DEAREST？", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' 区分テーブル/SEX
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setSEX_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Codes 01 to 04 are passed in ascending order in both languages, and 04 is the
            ' no-answer choice.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "男性", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "女性", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "その他", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "回答なし", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "Male", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "Femail", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "Other", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "N/A", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' INVOICE_CLOSING_DATE
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setINVOICE_CLOSING_DATE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Both languages use the same six codes but pass them in different orders: lang "1"
            ' passes 3, 4, 2, 1, 5, 6, while lang "2" passes 1 to 6 in ascending order. With
            ' allflg True and lang "1" there are seven calls: the blank entry first, then code 3.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("3", "予約日", KbnDS)
                    KbnDS = kbnUtil.setKbn("4", "入金日", KbnDS)
                    KbnDS = kbnUtil.setKbn("2", "発券日", KbnDS)
                    KbnDS = kbnUtil.setKbn("1", "出発日", KbnDS)
                    KbnDS = kbnUtil.setKbn("5", "到着日", KbnDS)
                    KbnDS = kbnUtil.setKbn("6", "特定日", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("1", "Departure", KbnDS)
                    KbnDS = kbnUtil.setKbn("2", "Ticketing", KbnDS)
                    KbnDS = kbnUtil.setKbn("3", "Booking", KbnDS)
                    KbnDS = kbnUtil.setKbn("4", "Receipt", KbnDS)
                    KbnDS = kbnUtil.setKbn("5", "Arrival", KbnDS)
                    KbnDS = kbnUtil.setKbn("6", "Specific", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' INVOICE_FORMAT
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setINVOICE_FORMAT(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' There is a single code, 1, in either language; with allflg True the blank entry is
            ' passed before it.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("1", "通常", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("1", "Default", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function


        ''' <summary>
        ''' AGGREGATE_DATE
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setAGGREGATE_DATE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Codes 1 and 2 have identical labels in both languages, so lang only decides whether
            ' any coded entry is passed.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("1", "AAA", KbnDS)
                    KbnDS = kbnUtil.setKbn("2", "BBB", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("1", "AAA", KbnDS)
                    KbnDS = kbnUtil.setKbn("2", "BBB", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function
    End Class
End Namespace
