' Builds the list of payment methods as code/label pairs, with a blank entry first when allflg is
' True. Lang "1" gives Japanese labels, and every other lang gives English ones, including
' Nothing, which Select Case compares as an empty string. RT_CD adds four more A-prefixed entries
' only when it equals "ASX".
Imports TorviRix.src.util
Namespace kbn
Public Class M205_RT_SITE_CD_CTRL_FLG_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil

    Function SetSYS_CTRL_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbndr = kbnUtil.setKbn("01", "振込", kbndr)
                kbndr = kbnUtil.setKbn("02", "カード", kbndr)
                kbndr = kbnUtil.setKbn("03", "コンビニ", kbndr)
                kbndr = kbnUtil.setKbn("04", "カード (メール)", kbndr)
                ' The extra entries come after codes 01 to 04 and are the same in both branches;
                ' only the four base labels change with lang.
                Select Case RT_CD
                    Case "ASX"
                        kbndr = kbnUtil.setKbn("A1", "ANA SKYコイン", kbndr)
                        kbndr = kbnUtil.setKbn("A2", "ANAご利用券", kbndr)
                        kbndr = kbnUtil.setKbn("A4", "ANA旅行券", kbndr)
                        kbndr = kbnUtil.setKbn("A7", "ANAギフトカード", kbndr)
                End Select
            Case Else
                kbndr = kbnUtil.setKbn("01", "Bank", kbndr)
                kbndr = kbnUtil.setKbn("02", "CreditCard", kbndr)
                kbndr = kbnUtil.setKbn("03", "ConvenienceStore", kbndr)
                kbndr = kbnUtil.setKbn("04", "CreditCard (Mail)", kbndr)
                Select Case RT_CD
                    Case "ASX"
                        kbndr = kbnUtil.setKbn("A1", "ANA SKYコイン", kbndr)
                        kbndr = kbnUtil.setKbn("A2", "ANAご利用券", kbndr)
                        kbndr = kbnUtil.setKbn("A4", "ANA旅行券", kbndr)
                        kbndr = kbnUtil.setKbn("A7", "ANAギフトカード", kbndr)
                End Select
        End Select


        Return kbndr.KBN

    End Function

End Class
End Namespace
