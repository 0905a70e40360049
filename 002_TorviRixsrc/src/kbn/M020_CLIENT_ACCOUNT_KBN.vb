' Builds the option lists for client account records: one distinguishes receipt from payment and
' the other gives the account kind. Both methods create a new KbnDataSet, pass an optional blank
' entry when allflg is True, pass each code and label for the chosen lang to SetKbnUtil.setKbn,
' and return the KBN table.
Imports TorviRix.src.util
Imports TorviRix.src.kbn.KbnDataSetTableAdapters

Namespace kbn

    ''' <summary>
    ''' M020_CLIENT_ACCOUNT
    ''' </summary>
    Public Class M020_CLIENT_ACCOUNT_KBN

        ''' <summary>
        ''' One SetKbnUtil is created per instance and shared by both methods.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil()

        Public Function setACCOUNT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Codes 01 and 02 are the same in both languages, and any lang other than "1" or "2"
            ' passes no coded entry.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "入金", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "支払", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "RECEIPT", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "PAY", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        Public Function setACCOUNT_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' The same two-code layout is used, with the codes unchanged across languages.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "普通", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "当座", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "ORDINALY", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "CURRENT", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

    End Class

End Namespace
