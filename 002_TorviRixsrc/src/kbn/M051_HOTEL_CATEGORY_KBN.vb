' Builds the code lists for hotel category fields: meal setting, transfer conditions and transfer
' type. Each method threads a new KbnDataSet through kbnUtil.setKbn, passes a blank entry first
' when allflg is True, then the entries for lang "1" or "2", and returns the KBN table. lang "3"
' or any other value adds nothing, and RT_CD is not read.
Namespace kbn
    Public Class M051_HOTEL_CATEGORY_KBN

        Private kbnUtil As New src.util.SetKbnUtil

        ''' <summary>
        ''' 食事設定
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function setMEAL_CD(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            ' Meal codes are two-digit strings: 00 = not set, 01 = with meals, 02 = without. A
            ' comparison against "1" or "0" will not match these codes.
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = kbnUtil.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = kbnUtil.setKbn("00", "設定なし", ds)
                    ds = kbnUtil.setKbn("01", "あり", ds)
                    ds = kbnUtil.setKbn("02", "なし", ds)
                Case "2"
                    ds = kbnUtil.setKbn("00", "NOT SET", ds)
                    ds = kbnUtil.setKbn("01", "NEED", ds)
                    ds = kbnUtil.setKbn("02", "NO", ds)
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

            ' Same codes and Japanese labels as M038_PACKAGE_KBN.setTRANSFER_CONDITIONS, and lang
            ' "2" also returns Japanese text.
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

            ' Same list as M038_PACKAGE_KBN.setTRANSFER_TYPE (1 shared ride, 2 private car, 3
            ' limousine), identical for lang "1" and "2". An edit must be made in both classes to
            ' keep them aligned.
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

    End Class
End Namespace
