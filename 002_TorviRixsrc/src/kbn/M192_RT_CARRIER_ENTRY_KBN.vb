Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn

    ''' <summary>
    ''' Flag lists for carrier entries. Every method returns the same two codes, "0" for not target
    ''' and "1" for target, with the optional blank row first.
    ''' </summary>
    Public Class M192_RT_CARRIER_ENTRY_KBN

        ''' <summary>
        ''' All seven methods in this class add their rows through this one utility instance.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        ' FARECAL_KBN
        Public Function setFARECAL_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' Each call starts a new dataset, so the seven lists never share rows even though
            ' their contents match.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' This call is made before the "0" and "1" rows, so the blank entry comes first
                ' when allflg is True.
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' For lang "3", any other value or Nothing, neither flag row is added. With allflg
            ' False the table comes back empty.
            Select Case lang

                'japanese
                Case "1"
                    ' "0" is added before "1", so the non-target choice is listed first.
                    mKbnDS = kbnUtil.setKbn("0", "非対象", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "対象", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "NON-TARGET", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "OBJECT", mKbnDS)

                Case "3"
            End Select

            ' For example, allflg True and lang "2" make three calls: the blank entry, "0"
            ' NON-TARGET, then "1" OBJECT.
            Return mKbnDS.KBN
        End Function

        ' Q_ONDAY_KBN
        Public Function setQ_ONDAY_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' The body matches setFARECAL_KBN line for line. A label changed there must also be
            ' changed here to keep the two-code rule in the class summary true.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' As in the other methods, only "1" and "2" produce flag rows.
            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("0", "非対象", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "対象", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "NON-TARGET", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "OBJECT", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function

        ' STOPOVER_KBN
        Public Function setSTOPOVER_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' The same fresh-dataset, blank-first, two-flag sequence is repeated here.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("0", "非対象", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "対象", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "NON-TARGET", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "OBJECT", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function

        ' DOMESTIC_ADDON_KBN
        Public Function setDOMESTIC_ADDON_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' Each method has its own copy of the flag rows, so an edit in one does not reach the
            ' others.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("0", "非対象", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "対象", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "NON-TARGET", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "OBJECT", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function


        ' DOMESTIC_THROUGH_KBN
        Public Function setDOMESTIC_THROUGH_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' Codes "0" and "1" must stay the same across all seven methods, because callers get
            ' the same pair from each.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("0", "非対象", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "対象", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "NON-TARGET", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "OBJECT", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function


        ' BEYOND_ADDON_KBN_OTHER_CARRIER
        Public Function setBEYOND_ADDON_KBN_OTHER_CARRIER(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' The same three-step build is used again: a new dataset, the optional blank entry,
            ' then the pair for the chosen language.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("0", "非対象", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "対象", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "NON-TARGET", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "OBJECT", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function


        ' BEYOND_THROUGH_KBN
        Public Function setBEYOND_THROUGH_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' As in each method above, lang "3" or an unmatched value returns only what allflg
            ' added.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("0", "非対象", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "対象", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "NON-TARGET", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "OBJECT", mKbnDS)

                Case "3"
            End Select

            ' With allflg False and lang "1" this returns the rows from two calls, "0" then "1".
            Return mKbnDS.KBN
        End Function

    End Class
End Namespace
