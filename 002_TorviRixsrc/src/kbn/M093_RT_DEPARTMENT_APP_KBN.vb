Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn

    Public Class M093_RT_DEPARTMENT_APP_KBN

        ''' <summary>
        ''' setAPP_KBN adds every row through this one utility instance.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        ' APP_KBN
        Public Function setAPP_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' Each call starts from a new dataset, so two calls give two separate tables.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' This call runs before the language rows, so the blank entry comes first whenever
                ' allflg is True.
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' For lang "3" or any unmatched value no rows are added, leaving only the blank row
            ' when allflg is set.
            Select Case lang

                'japanese
                Case "1"
                    ' Codes here are single digits from "1" to "5", not the two-digit form used in
                    ' other lists, so a caller passing "01" matches no entry.
                    mKbnDS = kbnUtil.setKbn("1", "メールワイズ", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "共有フォルダ", mKbnDS)
                    ' Codes "3" to "5" have the same label in both branches, so only "1" and "2"
                    ' change when the language switches.
                    mKbnDS = kbnUtil.setKbn("3", "USAEL GDS", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("4", "USAEL GDS (PV)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("5", "GOOGLE API KEY", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("1", "Mailwise", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "ShareFolder", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("3", "USAEL GDS", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("4", "USAEL GDS (PV)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("5", "GOOGLE API KEY", mKbnDS)

                Case "3"
            End Select

            ' A Nothing lang matches neither string case, so the result is the same as for lang
            ' "3".
            Return mKbnDS.KBN
        End Function
    End Class
End Namespace
