Imports TorviRix.src.util
Imports TorviRix.src.kbn.KbnDataSetTableAdapters

Namespace kbn

    ''' <summary>
    ''' M022_CLIENT_INV
    ''' </summary>
    Public Class M022_CLIENT_INV_KBN

        ''' <summary>
        ''' The one SetKbnUtil instance is shared by all three methods here; each call hands it the
        ''' current dataset and keeps the dataset it returns.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil()

        ''' <summary>
        ''' Invoice cycle: 01 is monthly and 02 is weekly.
        ''' </summary>
        Public Function setDO_DATE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            ' A new dataset is made on every call, so rows never carry over from an earlier call
            ' and repeated calls do not build up a longer list.
            Dim KbnDS As KbnDataSet = New KbnDataSet
            ' When allflg is True, a row with an empty code and an empty name is added before any
            ' coded row, giving callers a blank choice.
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' With lang "1" the names are Japanese and with "2" they are English, under the same
            ' codes. With "3" or any other value no coded rows are added, so the table holds only
            ' the blank row when allflg is set and is empty otherwise.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "月次", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "週次", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "Monthly", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "Weekly", KbnDS)
                Case "3"
            End Select
            ' Only the KBN table is returned, so callers get the code and name rows rather than
            ' the whole dataset.
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' Payment method: 01 is bank transfer, 02 is cash and 03 is credit.
        ''' </summary>
        Public Function setPAY_METHOD_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            Select Case lang
                Case "1"
                    ' Each language uses the same codes, so a stored code can be shown with either
                    ' set of labels.
                    KbnDS = kbnUtil.setKbn("01", "銀行振込", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "現金", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "クレジット", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "BANK TRNSFR", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "CASH", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "CREDIT", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' The tens digit picks the unit (0 for month, 1 for week). The units digit picks the
        ''' offset (1 current, 2 next, 3 the one after). For example, 12 is next week and 03 is two
        ''' months ahead. No codes exist between 03 and 11.
        ''' </summary>
        Public Function setPAY_MONTH_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' In both languages the rows are added in the order 01, 02, 03, 11, 12, 13, with the
            ' month codes first and then the week codes.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "当月", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "翌月", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "翌々月", KbnDS)
                    KbnDS = kbnUtil.setKbn("11", "当週", KbnDS)
                    KbnDS = kbnUtil.setKbn("12", "翌週", KbnDS)
                    KbnDS = kbnUtil.setKbn("13", "翌々週", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "ThisMonth", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "NextMonth", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "TwoMonthAfter", KbnDS)
                    KbnDS = kbnUtil.setKbn("11", "ThisWeek", KbnDS)
                    KbnDS = kbnUtil.setKbn("12", "NextWeek", KbnDS)
                    KbnDS = kbnUtil.setKbn("13", "TwoWeekAfter", KbnDS)
                Case "3"
            End Select
            ' The table is returned in the same way as in the other two methods, so all three
            ' lists can be used interchangeably by callers.
            Return KbnDS.KBN
        End Function

    End Class

End Namespace
