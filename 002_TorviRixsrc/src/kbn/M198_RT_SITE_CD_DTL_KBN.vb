Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn
    ''' <summary>
    ''' Job-offer choice lists. All codes are two-digit strings, and each list's two language
    ''' branches hold the same codes and labels. A new entry must go into both.
    ''' </summary>
    Public Class M198_RT_SITE_CD_DTL_KBN

        ''' <summary>
        ''' The four job-offer methods share this one utility instance, but each method builds its
        ''' own dataset.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        ' JOB_OFFER_BUSINESS_CATEGORY_KBN 
        Public Function setJOB_OFFER_BUSINESS_CATEGORY_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' A new dataset on every call keeps this category list separate from the others in the
            ' class.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' The blank entry is added before the category codes, so it comes first when
                ' allflg is True.
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' For lang "3" or any unmatched value no category rows are added. With allflg set,
            ' only the blank row is returned.
            Select Case lang

                'japanese
                Case "1"
                    ' Codes "01" to "11" run with no gap, and "09" その他 is added before "10" and
                    ' "11", so the catch-all is not the last row.
                    mKbnDS = kbnUtil.setKbn("01", "旅行会社", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "航空会社", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "ランドオペレーター", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "ホテル", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "観光局", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "人材派遣・保険会社", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "GDS・CRS", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("08", "鉄道・バス・船", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("09", "その他", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("10", "航空関連", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("11", "旅行業関連", mKbnDS)

                    'english
                Case "2"
                    ' This branch uses the same labels as the Japanese branch, so switching lang
                    ' to "2" leaves the displayed text unchanged.
                    mKbnDS = kbnUtil.setKbn("01", "旅行会社", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "航空会社", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "ランドオペレーター", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "ホテル", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "観光局", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "人材派遣・保険会社", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "GDS・CRS", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("08", "鉄道・バス・船", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("09", "その他", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("10", "航空関連", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("11", "旅行業関連", mKbnDS)

                Case "3"
            End Select

            ' For example, allflg True and lang "1" make twelve calls: the blank entry, then "01"
            ' through "11".
            Return mKbnDS.KBN
        End Function

        ' JOB_OFFER_WORK_TYPE_KBN
        Public Function setJOB_OFFER_WORK_TYPE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' The build starts from an empty dataset, so earlier calls never add to this list.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' This call runs before the fifteen work-type rows, so the blank entry is listed
                ' first.
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' Both branches must keep the same fifteen codes in the same order so the lists line
            ' up when the language changes.
            Select Case lang

                'japanese
                Case "1"
                    ' Codes "01" to "15" are consecutive, so a new work type would take "16" in
                    ' both branches.
                    mKbnDS = kbnUtil.setKbn("01", "営業", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "予約", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "手配", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "発券", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "カウンター", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "サポート・事務", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "企画", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("08", "マーケティング", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("09", "受付・接客", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("10", "添乗員", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("11", "管理職", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("12", "経理", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("13", "総務", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("14", "人事", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("15", "IT担当", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("01", "営業", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "予約", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "手配", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "発券", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "カウンター", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "サポート・事務", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "企画", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("08", "マーケティング", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("09", "受付・接客", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("10", "添乗員", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("11", "管理職", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("12", "経理", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("13", "総務", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("14", "人事", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("15", "IT担当", mKbnDS)

                Case "3"
            End Select

            ' With lang "2" and allflg False this returns the rows from fifteen calls, "01"
            ' through "15".
            Return mKbnDS.KBN
        End Function

        ' JOB_OFFER_WORK_LOCATION_KBN
        Public Function setJOB_OFFER_WORK_LOCATION_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' A separate dataset per call keeps this location list independent of the other
            ' job-offer lists.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' The blank entry comes ahead of every region code when allflg is True.
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' For lang "3", any other value or Nothing, no location rows are added. Only the
            ' result of the allflg step is returned.
            Select Case lang

                'japanese
                Case "1"
                    ' Code "04" does not appear, so "03" is followed by "05". Numbering codes by
                    ' list position would shift every later code by one.
                    mKbnDS = kbnUtil.setKbn("01", "関東", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "関西", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "中部", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "北海道・東北", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "中国・四国", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "九州・沖縄", mKbnDS)
                    ' Code 08 covers overseas, and all the codes before it are domestic regions.
                    mKbnDS = kbnUtil.setKbn("08", "海外", mKbnDS)

                    'english
                Case "2"
                    ' The English branch keeps the same seven codes, including the missing "04",
                    ' so stored codes mean the same place in either language.
                    mKbnDS = kbnUtil.setKbn("01", "関東", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "関西", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "中部", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "北海道・東北", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "中国・四国", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "九州・沖縄", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("08", "海外", mKbnDS)

                Case "3"
            End Select

            ' For example, allflg True and lang "1" make eight calls: the blank entry, then "01",
            ' "02", "03", "05", "06", "07" and "08".
            Return mKbnDS.KBN
        End Function

        ' JOB_OFFER_EMPLOYMENT_TYPE_KBN
        Public Function setJOB_OFFER_EMPLOYMENT_TYPE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' Each call builds a new dataset, so this employment list shares no rows with the
            ' other lists.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' The blank entry is added before the employment codes, so it heads the list when
                ' allflg is True.
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' For lang "3" or any other value no employment rows are added, leaving the table
            ' empty or holding only the blank row.
            Select Case lang

                'japanese
                Case "1"
                    ' Code "03" does not appear, so "02" is followed by "04". Codes must be taken
                    ' from these calls, not counted by position.
                    mKbnDS = kbnUtil.setKbn("01", "正社員", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "契約社員", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "アルバイト", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "未経験者歓迎", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "研修生", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "業務委託", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("08", "正社員制度", mKbnDS)

                    'english
                Case "2"
                    ' This branch repeats the seven Japanese codes and labels exactly, including
                    ' the gap at "03".
                    mKbnDS = kbnUtil.setKbn("01", "正社員", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "契約社員", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "アルバイト", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("05", "未経験者歓迎", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("06", "研修生", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("07", "業務委託", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("08", "正社員制度", mKbnDS)

                Case "3"
            End Select

            ' With allflg True and lang "2" this returns the rows from eight calls: the blank
            ' entry, then "01" through "08" without "03".
            Return mKbnDS.KBN
        End Function
    End Class
End Namespace
