' Supplies the stock-status codes AL, FS, CL and RQ, each labelled with its own code, as the KBN
' table of a new KbnDataSet built through SetKbnUtil.setKbn.
Option Strict On

Imports TorviRix.src.util

Namespace kbn
    Public Class M126_HOTEL_CATEGORY_STOCK_KBN

        Private _kbn As TorviRix.src.util.SetKbnUtil = New TorviRix.src.util.SetKbnUtil

        Public Function setSTOCK_STS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet
            ' Each setKbn result is assigned back to dataset_, so the table returned comes from
            ' the dataset that the last call handed back.
            If allflg Then
                dataset_ = _kbn.setKbn("", "", dataset_)
            End If

            ' Languages "1", "2" and "3" give identical entries; any other lang yields only the
            ' optional blank entry.
            Select Case lang
                Case "1"
                    dataset_ = _kbn.setKbn("AL", "AL", dataset_)
                    dataset_ = _kbn.setKbn("FS", "FS", dataset_)
                    dataset_ = _kbn.setKbn("CL", "CL", dataset_)
                    dataset_ = _kbn.setKbn("RQ", "RQ", dataset_)
                Case "2"
                    dataset_ = _kbn.setKbn("AL", "AL", dataset_)
                    dataset_ = _kbn.setKbn("FS", "FS", dataset_)
                    dataset_ = _kbn.setKbn("CL", "CL", dataset_)
                    dataset_ = _kbn.setKbn("RQ", "RQ", dataset_)
                Case "3"
                    dataset_ = _kbn.setKbn("AL", "AL", dataset_)
                    dataset_ = _kbn.setKbn("FS", "FS", dataset_)
                    dataset_ = _kbn.setKbn("CL", "CL", dataset_)
                    dataset_ = _kbn.setKbn("RQ", "RQ", dataset_)
            End Select
            Return dataset_.KBN
        End Function
    End Class
End Namespace
