' Builds a list of contact-type codes with labels in the language chosen by lang and returns the
' KBN table of a new KbnDataSet, after passing each pair to SetKbnUtil.setKbn.
Option Strict On

Imports TorviRix.src.util

Namespace kbn

    Public Class M121_CONTACT_KBN

        Private _kbn As TorviRix.src.util.SetKbnUtil = New TorviRix.src.util.SetKbnUtil
        Public Function setCONTACT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim dataset_ As New KbnDataSet
            ' With allflg, the blank code and label go in before the real ones. Lang "3" or any
            ' unmatched value adds nothing more, and RT_CD is never read.
            If allflg Then
                _kbn.setKbn("", "", dataset_)
            End If
            Select Case lang
                Case "1"
                    _kbn.setKbn("1", "現地連絡先", dataset_)
                    _kbn.setKbn("2", "国内連絡先", dataset_)
                    _kbn.setKbn("3", "送迎", dataset_)
                    _kbn.setKbn("4", "コンダクター", dataset_)
                Case "2"
                    _kbn.setKbn("1", "LocalContact", dataset_)
                    _kbn.setKbn("2", "DomesticContact", dataset_)
                    _kbn.setKbn("3", "Transfer", dataset_)
                    _kbn.setKbn("4", "Conductor", dataset_)
                Case "3"
            End Select
            Return dataset_.KBN
        End Function
    End Class
End Namespace
