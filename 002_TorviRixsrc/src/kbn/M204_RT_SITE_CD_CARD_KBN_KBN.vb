' Builds three fixed code/label tables, each in a fresh KbnDataSet grown through
' SetKbnUtil.setKbn, with a blank entry first when allflg is True. The card list and the
' settlement list ignore lang and always get their five entries. The certification list gets its
' single entry only for lang "1" or "2".
Imports TorviRix.src.util
Namespace kbn
Public Class M204_RT_SITE_CD_CARD_KBN_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil

    Function setCARD_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)
        ' Codes here are the two-digit strings 01 to 05, while setSETTLE_PROXY_COMPANY_KBN uses
        ' single digits 1 to 5. Anything matching stored values must use the same form as the list
        ' it reads.
        kbndr = kbnUtil.setKbn("01", "MASTER", kbndr)
        kbndr = kbnUtil.setKbn("02", "VISA", kbndr)
        kbndr = kbnUtil.setKbn("03", "JCB", kbndr)
        kbndr = kbnUtil.setKbn("04", "AMERICAN EXPRESS", kbndr)
        kbndr = kbnUtil.setKbn("05", "DINERS CLUB", kbndr)

        Return kbndr.KBN

    End Function
    Function setSETTLE_PROXY_COMPANY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)
        kbndr = kbnUtil.setKbn("1", "econtext", kbndr)
        kbndr = kbnUtil.setKbn("2", "GMO", kbndr)
        kbndr = kbnUtil.setKbn("3", "SMBC", kbndr)
        kbndr = kbnUtil.setKbn("4", "SMBC Station", kbndr)
        kbndr = kbnUtil.setKbn("5", "VeriTrans4G", kbndr)

        Return kbndr.KBN

    End Function

    Function setCERTIFIED_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbndr = kbnUtil.setKbn("1", "3Dセキュア", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("1", "3Dセキュア", kbndr)
            Case "3"
        End Select
        Return kbndr.KBN
    End Function
End Class
End Namespace
