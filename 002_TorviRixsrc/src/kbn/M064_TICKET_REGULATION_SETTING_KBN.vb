' Builds the option lists for ticket regulation settings: whether an entry adds or replaces, the
' cabin class and the fare type. Each method creates a new KbnDataSet and passes an optional blank
' entry when allflg is True. It then passes each code and label to SetKbnUtil.setKbn, feeding the
' returned dataset into the next call, and returns the KBN table. Two of the methods choose labels
' by lang, while setFARE_TYPE always uses one fixed set.
Imports TorviRix.src.kbn.KbnDataSetTableAdapters
Imports TorviRix.src.util

Namespace kbn

    Public Class M064_TICKET_REGULATION_SETTING_KBN
        ''' <summary>
        ''' One SetKbnUtil is created per instance and shared by all three methods.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil()

        ''' <summary>
        ''' ADD_REPLACE_KBN
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setADD_REPLACE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Codes 01 and 02 are the same in both languages, and any other lang passes no coded
            ' entry.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("01", "追加", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "置換", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("01", "ADD", KbnDS)
                    KbnDS = kbnUtil.setKbn("02", "REPLACE", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' CLASS_KBN
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <param name="lang"></param>
        ''' <returns></returns>
        Public Function setCLASS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' These codes are single letters, C, F, P and Y, passed alphabetically, and the lang
            ' "1" labels are written in half-width katakana.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("C", "ﾋﾞｼﾞﾈｽ", KbnDS)
                    KbnDS = kbnUtil.setKbn("F", "ﾌｧｰｽﾄ", KbnDS)
                    KbnDS = kbnUtil.setKbn("P", "ﾌﾟﾚﾐｱﾑ", KbnDS)
                    KbnDS = kbnUtil.setKbn("Y", "ｴｺﾉﾐｰ", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("C", "BUSINESS", KbnDS)
                    KbnDS = kbnUtil.setKbn("F", "FIRST", KbnDS)
                    KbnDS = kbnUtil.setKbn("P", "PREMIUM", KbnDS)
                    KbnDS = kbnUtil.setKbn("Y", "ECONOMY", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

        ''' <summary>
        ''' FARE_TYPE
        ''' </summary>
        ''' <param name="RT_CD"></param>
        ''' <param name="allflg"></param>
        ''' <returns></returns>
        Public Function setFARE_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' With no lang parameter, every caller gets the same three labels for codes 01 to 03;
            ' with allflg True the blank entry comes first, making four calls.
            KbnDS = kbnUtil.setKbn("01", "IT", KbnDS)
            KbnDS = kbnUtil.setKbn("02", "PEX", KbnDS)
            KbnDS = kbnUtil.setKbn("03", "LOW FARE", KbnDS)
            Return KbnDS.KBN
        End Function

    End Class

End Namespace
