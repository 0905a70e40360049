' Provides two code lists, an agent contact channel and a rate-or-price switch, each as the KBN
' table of a fresh KbnDataSet filled through one shared SetKbnUtil. Each setKbn result is
' reassigned to dataset_ before the next call.
Option Strict On

Namespace kbn
    Public Class M162_CLIENT_COMM

        Private kbnUtil As TorviRix.src.util.SetKbnUtil = New TorviRix.src.util.SetKbnUtil

        Public Function SetCOMM_KBN_AGT(ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet

            ' Lang is compared with lang.Equals, so it must not be Nothing. A value other than
            ' "1", "2" or "3" leaves only the optional blank entry.
            If allflg Then
                dataset_ = kbnUtil.setKbn("", "", dataset_)
            End If

            If lang.Equals("1") Then
                ' All three languages give the same two labels: 01 for the web channel and 02 for
                ' telephone.
                dataset_ = kbnUtil.setKbn("01", "AGT WEB", dataset_)
                dataset_ = kbnUtil.setKbn("02", "AGT TEL", dataset_)
            ElseIf lang.Equals("2") Then
                dataset_ = kbnUtil.setKbn("01", "AGT WEB", dataset_)
                dataset_ = kbnUtil.setKbn("02", "AGT TEL", dataset_)
            ElseIf lang.Equals("3") Then
                dataset_ = kbnUtil.setKbn("01", "AGT WEB", dataset_)
                dataset_ = kbnUtil.setKbn("02", "AGT TEL", dataset_)
            End If

            Return dataset_.KBN

        End Function

        Public Function SetRATE_PRICE_KBN(ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet

            If allflg Then
                dataset_ = kbnUtil.setKbn("", "", dataset_)
            End If

            ' Code 01 marks a percentage rate and 02 a yen amount. Languages "1" and "3" share the
            ' Japanese labels, while "2" uses English.
            If lang.Equals("1") Then
                dataset_ = kbnUtil.setKbn("01", "利率 (％)", dataset_)
                dataset_ = kbnUtil.setKbn("02", "金額 (円)", dataset_)
            ElseIf lang.Equals("2") Then
                dataset_ = kbnUtil.setKbn("01", "Rate (％)", dataset_)
                dataset_ = kbnUtil.setKbn("02", "Price (円)", dataset_)
            ElseIf lang.Equals("3") Then
                dataset_ = kbnUtil.setKbn("01", "利率 (％)", dataset_)
                dataset_ = kbnUtil.setKbn("02", "金額 (円)", dataset_)
            End If

            Return dataset_.KBN

        End Function

    End Class
End Namespace
