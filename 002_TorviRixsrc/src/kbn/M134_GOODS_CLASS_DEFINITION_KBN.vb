' Supplies code lists for goods class definition screens: display flag, discount kind, rate or
' amount, per-night or whole stay, per-person or whole party, rounding unit and fraction handling.
' Every function builds a new KbnDataSet through _kbn, passes a blank entry first when allflg is
' True, and returns the KBN table. setDISP_FLG is the only function with English labels; the
' others add entries only for lang "1". With lang "2" those return either an empty table or just
' the blank entry. RT_CD is never read.
Namespace kbn
    Public Class M134_GOODS_CLASS_DEFINITION_KBN
        Private _kbn As New src.util.SetKbnUtil

        ''' <summary>
        ''' Code 1 (shown) is passed before code 0 (hidden).
        ''' </summary>
        Public Function setDISP_FLG(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("1", "表示中", ds)
                    ds = _kbn.setKbn("0", "非表示", ds)
                Case "2"
                    ds = _kbn.setKbn("1", "DISP", ds)
                    ds = _kbn.setKbn("0", "UNDISP", ds)
                Case "3"
            End Select

            Return ds.KBN
        End Function

        ''' <summary>
        ''' Codes are added in the order 02, 04, 03, and there is no 01 entry, so a stored 01 gets
        ''' no label from this list.
        ''' </summary>
        Public Function SetDISCOUNT_KBN(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("02", "セール", ds)
                    ds = _kbn.setKbn("04", "クーポン", ds)
                    ds = _kbn.setKbn("03", "クーポン(割引なし)", ds)
                Case "2"
                Case "3"
            End Select

            Return ds.KBN
        End Function

        ''' <summary>
        ''' 01 marks a percentage and 02 a yen amount, using the same two-digit form as
        ''' SetDISCOUNT_KBN.
        ''' </summary>
        Public Function SetDISCOUNT_RATE_PRICE_KBN(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("01", "％", ds)
                    ds = _kbn.setKbn("02", "円", ds)
                Case "2"
                Case "3"
            End Select

            Return ds.KBN
        End Function

        ''' <summary>
        ''' Code 2 (per night) is passed before code 1 (whole stay).
        ''' </summary>
        Public Function SetSTAY_KBN(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("2", "1泊あたり", ds)
                    ds = _kbn.setKbn("1", "全体で", ds)
                Case "2"
                Case "3"
            End Select

            Return ds.KBN
        End Function

        ''' <summary>
        ''' Unlike SetSTAY_KBN, code 1 here is the per-unit option (per person) and 2 is the whole,
        ''' so the two lists do not share code meanings.
        ''' </summary>
        Public Function SetPAX_KBN(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("1", "1人あたり", ds)
                    ds = _kbn.setKbn("2", "全体で", ds)
                Case "2"
                Case "3"
            End Select

            Return ds.KBN
        End Function

        ''' <summary>
        ''' Units are added by size, so code 5 (500 yen) comes before code 4 (1,000 yen). Any
        ''' rounding step must map codes to amounts explicitly rather than infer the amount from the
        ''' code number.
        ''' </summary>
        Public Function SetDISCOUNT_AMOUNT_ROUND_UNIT(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("1", "1円", ds)
                    ds = _kbn.setKbn("2", "10円", ds)
                    ds = _kbn.setKbn("3", "100円", ds)
                    ds = _kbn.setKbn("5", "500円", ds)
                    ds = _kbn.setKbn("4", "1,000円", ds)
                Case "2"
                Case "3"
            End Select

            Return ds.KBN
        End Function

        ''' <summary>
        ''' Code 1 means round half up, 2 round down and 3 round up.
        ''' </summary>
        Public Function SetDISCOUNT_AMOUNT_FRACTION_KBN(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim ds As New KbnDataSet

            If allflg = True Then
                ds = _kbn.setKbn("", "", ds)
            End If

            Select Case lang
                Case "1"
                    ds = _kbn.setKbn("1", "四捨五入", ds)
                    ds = _kbn.setKbn("2", "切り捨て", ds)
                    ds = _kbn.setKbn("3", "切り上げ", ds)
                Case "2"
                Case "3"
            End Select

            Return ds.KBN
        End Function

    End Class
End Namespace
