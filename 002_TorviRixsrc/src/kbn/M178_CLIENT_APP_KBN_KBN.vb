' Builds a code/label table with one entry, code "1", labelled in Japanese for lang "1" and in
' English for lang "2". When allflg is True, a blank code/label entry is added first.
Imports TorviRix.src.util
Namespace kbn
Public Class M178_CLIENT_APP_KBN_KBN
    Private _kbn As SetKbnUtil = New SetKbnUtil
    Function setAPP_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable

        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = _kbn.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbndr = _kbn.setKbn("1", "クレジットカード", kbndr)
            Case "2"
                kbndr = _kbn.setKbn("1", "CreditCard", kbndr)
            Case "3"
        End Select

        Return kbndr.KBN

    End Function
End Class
End Namespace
