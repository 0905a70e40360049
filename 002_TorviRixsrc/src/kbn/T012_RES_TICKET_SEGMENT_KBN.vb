' Supplies two status lists for ticket segments, client status and control status. Both hold the
' same four codes, OK, RQ, WT and CX, each used as its own label, preceded by a blank row when
' allflg is True.
Namespace kbn
Public Class T012_RES_TICKET_SEGMENT_KBN

    Dim kbnUtil As New util.SetKbnUtil

    Public Function setCLIENT_STS(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            ' The setKbn result is discarded here and below, so rows reach ds.KBN only through
            ' changes setKbn makes to the data set passed in.
            kbnUtil.setKbn("", "", ds)
        End If

        kbnUtil.setKbn("OK", "OK", ds)
        kbnUtil.setKbn("RQ", "RQ", ds)
        kbnUtil.setKbn("WT", "WT", ds)
        kbnUtil.setKbn("CX", "CX", ds)

        Return ds.KBN

    End Function

    Public Function setCONTROL_STS(RT_CD As String, allflg As Boolean) As KbnDataSet.KBNDataTable

        Dim ds As New KbnDataSet

        If allflg = True Then
            kbnUtil.setKbn("", "", ds)
        End If

        kbnUtil.setKbn("OK", "OK", ds)
        kbnUtil.setKbn("RQ", "RQ", ds)
        kbnUtil.setKbn("WT", "WT", ds)
        kbnUtil.setKbn("CX", "CX", ds)

        Return ds.KBN

    End Function

End Class
End Namespace
