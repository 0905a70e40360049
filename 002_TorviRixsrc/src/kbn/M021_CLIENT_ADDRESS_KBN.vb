' Builds the address-kind option list for client addresses. setADDRESS_KBN creates a new
' KbnDataSet, passes an optional blank entry when allflg is True, passes each code and label for
' the chosen lang to SetKbnUtil.setKbn, and returns the KBN table.
Imports TorviRix.src.util
Imports TorviRix.src.kbn.KbnDataSetTableAdapters

Namespace kbn

    ''' <summary>
    ''' M021_CLIENT_ADDRESS
    ''' </summary>
    Public Class M021_CLIENT_ADDRESS_KBN

        Private kbnUtil As New SetKbnUtil()

        Public Function setADDRESS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Codes 01 to 04 are passed in ascending order in both languages, and any other lang
            ' adds no coded entry.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "通常", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "勤務先", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "請求書届け先", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "国内連絡先", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "GENERAL", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "WORK PLACE", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "INV ADDRESS", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "DOM CONTACT", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

    End Class

End Namespace
