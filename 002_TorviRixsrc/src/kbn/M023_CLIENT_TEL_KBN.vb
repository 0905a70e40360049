' Builds the phone-kind option list for client phone numbers. setTEL_KBN creates a new KbnDataSet,
' passes an optional blank entry when allflg is True, passes each code and label for lang "1"
' (Japanese) or "2" (English) to SetKbnUtil.setKbn, and returns the KBN table.
Imports TorviRix.src.util
Imports TorviRix.src.kbn.KbnDataSetTableAdapters

Namespace kbn

    ''' <summary>
    ''' M023_CLIENT_TEL
    ''' </summary>
    Public Class M023_CLIENT_TEL_KBN

        Private kbnUtil As New SetKbnUtil()

        Public Function setTEL_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Seven codes, 01 to 07, are passed in ascending order in both languages. Codes 05 and
            ' 06 are the fax entries, so the code alone separates voice numbers from fax numbers.
            ' Any other lang passes no coded entry.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "通常", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "勤務先", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "携帯", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "日中連絡先", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "通常FAX", KbnDS)
                    KbnDS = kbnUtil.setKbn("06", "勤務先FAX", KbnDS)
                    KbnDS = kbnUtil.setKbn("07", "国内連絡先", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "GENERAL", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "WORK PLACE", KbnDS)
                    KbnDS = kbnUtil.setKbn("03", "MOBILE", KbnDS)
                    KbnDS = kbnUtil.setKbn("04", "DAYTIME CONTACT", KbnDS)
                    KbnDS = kbnUtil.setKbn("05", "GENERAL FAX", KbnDS)
                    KbnDS = kbnUtil.setKbn("06", "WORK PLACE FAX", KbnDS)
                    KbnDS = kbnUtil.setKbn("07", "DOM CONTACT", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

    End Class

End Namespace
