' Builds option lists for selection controls, each returned as the KBN table of a fresh
' KbnDataSet. Most methods follow one pattern: create a new dataset, add a blank entry first when
' allflg is True, then call _kbn.setKbn with a code and its display text for each option. For
' those methods, lang chooses the text set: "1" gives Japanese labels and "2" gives English. The
' reservation-system list has no lang parameter and varies by RT_CD instead, while set_YYYY builds
' year rows directly without _kbn.
Namespace util
    Partial Public Class SetKbn

        ''' <summary>
        ''' 運送手配送信状況の設定
        ''' </summary>
        ''' <param name="RT_CD">Request Type Code</param>
        ''' <param name="allflg">選択肢が空のものが必要かのフラグ</param>
        ''' <returns>運送手配送信状況区分List</returns>
        Public Function setTICKET_SEND_STATUS(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' A new dataset per call keeps options from earlier calls out of this list.
            Dim kbnds As New KbnDataSet
            ' The blank entry is added before any coded option, so it is the first one offered
            ' when allflg is True.
            If allflg = True Then
                kbnds = _kbn.setKbn("", "", kbnds)
            End If
            ' Codes stay "01" and "02" in both languages; only the display text changes. Any lang
            ' other than "1" or "2", including "3", adds no coded options, leaving at most the
            ' blank entry.
            Select Case lang
                Case "1"
                    kbnds = _kbn.setKbn("01", "出案未送信", kbnds)
                    kbnds = _kbn.setKbn("02", "出案済", kbnds)
                Case "2"
                    kbnds = _kbn.setKbn("01", "UNSEND TICKET", kbnds)
                    kbnds = _kbn.setKbn("02", "SENT TICKET", kbnds)
                Case "3"
            End Select

            Return kbnds.KBN
        End Function

        ''' <summary>
        ''' 運送手配状況の設定
        ''' </summary>
        ''' <param name="RT_CD">Request Type Code</param>
        ''' <param name="allflg">選択肢が空のものが必要かのフラグ</param>
        ''' <returns>運送手配状況区分List</returns>
        Public Function setTICKET_STATUS_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim kbnds As New KbnDataSet
            If allflg = True Then
                kbnds = _kbn.setKbn("", "", kbnds)
            End If
            ' The same four codes, "01" through "04", are used in both languages; for lang "3" or
            ' any other value, the table holds only the optional blank entry.
            Select Case lang
                Case "1"
                    kbnds = _kbn.setKbn("01", "手配中", kbnds)
                    kbnds = _kbn.setKbn("02", "手配完了", kbnds)
                    kbnds = _kbn.setKbn("03", "キャンセル", kbnds)
                    kbnds = _kbn.setKbn("04", "予約NG", kbnds)
                Case "2"
                    kbnds = _kbn.setKbn("01", "ARRANGING", kbnds)
                    kbnds = _kbn.setKbn("02", "ARRANGE COMPLETED", kbnds)
                    kbnds = _kbn.setKbn("03", "CANCEL", kbnds)
                    kbnds = _kbn.setKbn("04", "RES NG", kbnds)

                Case "3"
            End Select

            Return kbnds.KBN
        End Function

        ''' <summary>
        ''' 現地旅種別の設定
        ''' </summary>
        ''' <param name="RT_CD">Request Type Code</param>
        ''' <param name="allflg">選択肢が空のものが必要かのフラグ</param>
        ''' <returns>現地旅区分List</returns>
        Public Function setTRAVEL_TYPE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim kbnds As New KbnDataSet
            If allflg Then
                _kbn.setKbn("", "", kbnds)
            End If
            ' Unlike the other lists, the codes here are words rather than numbers, and "BASE"
            ' keeps the same text in both languages.
            Select Case lang
                Case "1"
                    _kbn.setKbn("BASE", "BASE", kbnds)
                    _kbn.setKbn("ORG", "自社PKG", kbnds)
                    _kbn.setKbn("OTPKG", "他社PKG", kbnds)
                    _kbn.setKbn("OTHER", "その他", kbnds)
                Case "2"
                    _kbn.setKbn("BASE", "BASE", kbnds)
                    _kbn.setKbn("ORG", "OWN PKG", kbnds)
                    _kbn.setKbn("OTPKG", "OTHER PKG", kbnds)
                    _kbn.setKbn("OTHER", "OTHER", kbnds)
                Case "3"
            End Select
            Return kbnds.KBN
        End Function


        ''' <summary>
        ''' 旅行区分の設定
        ''' </summary>
        ''' <param name="RT_CD">Request Type Code</param>
        ''' <param name="allflg">選択肢が空のものが必要かのフラグ</param>
        ''' <returns>旅行区分List</returns>
        Public Function setTRVL_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim kbnds As New KbnDataSet
            If allflg Then
                kbnds = _kbn.setKbn("", "", kbnds)
            End If
            ' Codes "01" and "02" mean the same choice whichever language supplies the text.
            Select Case lang
                Case "1"
                    kbnds = _kbn.setKbn("01", "往復", kbnds)
                    kbnds = _kbn.setKbn("02", "片道", kbnds)
                Case "2"
                    kbnds = _kbn.setKbn("01", "ROUND TRIP", kbnds)
                    kbnds = _kbn.setKbn("02", "ONE WAY", kbnds)
                Case "3"
            End Select
            Return kbnds.KBN
        End Function


        ''' <summary>
        '''予約システムの設定
        ''' </summary>
        ''' <param name="RT_CD">Request Type Code</param>
        ''' <param name="allflg">選択肢が空のものが必要かのフラグ</param>
        ''' <returns>予約システムList</returns>
        Function setWEB_CRS_KBN(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable
            ' With no lang parameter, the option texts are the same for every caller.
            Dim kbnds As New KbnDataSet
            If allflg = True Then
                kbnds = _kbn.setKbn("", "", kbnds)
            End If
            ' The codes are not in numeric order; setKbn calls run in the order written, ending
            ' with "58" before any RT_CD-specific option.
            _kbn.setKbn("01", "INFINI", kbnds)
            _kbn.setKbn("02", "AXESS", kbnds)
            _kbn.setKbn("29", "AMADEUS WS", kbnds)
            _kbn.setKbn("37", "GALILEO uAPI", kbnds)
            _kbn.setKbn("05", "WORLD SPAN", kbnds)
            _kbn.setKbn("22", "TravelFusion", kbnds)
            _kbn.setKbn("30", "VANILLA AIR", kbnds)
            _kbn.setKbn("32", "AirAsia", kbnds)
            _kbn.setKbn("36", "SkyLink", kbnds)
            _kbn.setKbn("41", "HkExpress", kbnds)
            _kbn.setKbn("43", "JetStar", kbnds)
            _kbn.setKbn("45", "Chick", kbnds)
            _kbn.setKbn("46", "ArcThree", kbnds)
            _kbn.setKbn("47", "Tway", kbnds)
            _kbn.setKbn("48", "Scoot", kbnds)
            _kbn.setKbn("58", "SkyTours", kbnds)
            ' Only RT_CD "A0057" or "RT01" gets code "44" as an extra option, called after all the
            ' others; any other RT_CD, including an empty one, gets just the common options.
            Select Case RT_CD
                Case "A0057", "RT01"
                    _kbn.setKbn("44", "RealTicket", kbnds)
                Case Else
            End Select
            Return kbnds.KBN
        End Function

        ''' <summary>
        ''' Builds a year list starting at the current year. With the current year N, the rows are N
        ''' and N+1, and N+2 is added only when depFlg is False, so the result has two or three
        ''' rows. TEXT and VALUE are both set to the year number.
        ''' </summary>
        Public Function set_YYYY(depFlg As Boolean) As KbnDataSet.KBNDataTable
            Dim kbnds As New KbnDataSet
            Dim dr As KbnDataSet.KBNRow = kbnds.KBN.NewKBNRow()
            dr.TEXT = Today.Year
            dr.VALUE = Today.Year
            kbnds.KBN.AddKBNRow(dr)
            dr = kbnds.KBN.NewKBNRow()
            dr.TEXT = Today.AddYears(1).Year
            dr.VALUE = Today.AddYears(1).Year
            kbnds.KBN.AddKBNRow(dr)
            ' When depFlg is True, the list stops one year earlier, at N+1.
            If depFlg = False Then
                dr = kbnds.KBN.NewKBNRow()
                dr.TEXT = Today.AddYears(2).Year
                dr.VALUE = Today.AddYears(2).Year
                kbnds.KBN.AddKBNRow(dr)
            End If
            Return kbnds.KBN
        End Function

    End Class
End Namespace
