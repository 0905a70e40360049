' Supplies the code lists for reservation messages: who the message is for, its read state, its
' direction, its in-house handling state and whether mail went out. Each method makes its own
' KbnDataSet, passes a blank code and label first when allflg is set, then passes the pairs for
' lang, reassigning dataset_ to each setKbn result before returning its KBN table. Only languages
' "1" (Japanese) and "2" (English) have labels; "3" and any other value leave the list holding at
' most the blank entry. RT_CD is accepted by every method but never read.
Option Strict On

Imports TorviRix.src.util

Namespace kbn
    Public Class T075_RES_MESSAGE_KBN

        Private kbnUtil As TorviRix.src.util.SetKbnUtil = New TorviRix.src.util.SetKbnUtil

        ''' <summary>
        ''' Audience codes are two digits wide, 01 to 05, so stored values must carry the leading
        ''' zero to match. The Japanese labels for 01 and 02 read B2C and B2B, where the English
        ''' ones read User and Agent.
        ''' </summary>
        Public Function SetMAKER_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet

            If allflg Then
                dataset_ = kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    dataset_ = kbnUtil.setKbn("01", "B2C", dataset_)
                    dataset_ = kbnUtil.setKbn("02", "B2B", dataset_)
                    dataset_ = kbnUtil.setKbn("03", "社内", dataset_)
                    dataset_ = kbnUtil.setKbn("04", "連絡先", dataset_)
                    dataset_ = kbnUtil.setKbn("05", "仕入先", dataset_)
                Case "2"
                    dataset_ = kbnUtil.setKbn("01", "User", dataset_)
                    dataset_ = kbnUtil.setKbn("02", "Agent", dataset_)
                    dataset_ = kbnUtil.setKbn("03", "InHouse", dataset_)
                    dataset_ = kbnUtil.setKbn("04", "Contact", dataset_)
                    dataset_ = kbnUtil.setKbn("05", "Supplier", dataset_)
                Case "3"

            End Select

            Return dataset_.KBN

        End Function

        ''' <summary>
        ''' Read state uses two-digit codes: 01 for unread and 02 for read.
        ''' </summary>
        Public Function SetSTS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet

            If allflg Then
                dataset_ = kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    dataset_ = kbnUtil.setKbn("01", "未読", dataset_)
                    dataset_ = kbnUtil.setKbn("02", "既読", dataset_)
                Case "2"
                    dataset_ = kbnUtil.setKbn("01", "Unread", dataset_)
                    dataset_ = kbnUtil.setKbn("02", "Read", dataset_)
                Case "3"

            End Select

            Return dataset_.KBN

        End Function

        ''' <summary>
        ''' Direction uses single-digit codes, 1 for send and 2 for receive, unlike the two-digit
        ''' read-state codes.
        ''' </summary>
        Public Function SetSEND_RECEIVE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet

            If allflg Then
                dataset_ = kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    dataset_ = kbnUtil.setKbn("1", "送信", dataset_)
                    dataset_ = kbnUtil.setKbn("2", "受信", dataset_)
                Case "2"
                    dataset_ = kbnUtil.setKbn("1", "Send", dataset_)
                    dataset_ = kbnUtil.setKbn("2", "Receive", dataset_)
                Case "3"

            End Select

            Return dataset_.KBN

        End Function

        ''' <summary>
        ''' In-house handling codes start at 0: 0 outstanding, 1 processing, 2 processed and 3 on
        ''' hold.
        ''' </summary>
        Public Function SetIN_HOUSE_STS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet

            If allflg Then
                dataset_ = kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    dataset_ = kbnUtil.setKbn("0", "未処理", dataset_)
                    dataset_ = kbnUtil.setKbn("1", "処理中", dataset_)
                    dataset_ = kbnUtil.setKbn("2", "処理済", dataset_)
                    dataset_ = kbnUtil.setKbn("3", "保留", dataset_)
                Case "2"
                    dataset_ = kbnUtil.setKbn("0", "Outstanding", dataset_)
                    dataset_ = kbnUtil.setKbn("1", "Processing", dataset_)
                    dataset_ = kbnUtil.setKbn("2", "Processed", dataset_)
                    dataset_ = kbnUtil.setKbn("3", "Hold", dataset_)
                Case "3"

            End Select

            Return dataset_.KBN

        End Function

        ''' <summary>
        ''' Mail flag 0 means not yet sent and 1 means sent. As with the other lists, lang "3"
        ''' yields no labelled entries.
        ''' </summary>
        Public Function SetMAIL_SEND_FLG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet

            If allflg Then
                dataset_ = kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    dataset_ = kbnUtil.setKbn("0", "未送信", dataset_)
                    dataset_ = kbnUtil.setKbn("1", "送信済", dataset_)
                Case "2"
                    dataset_ = kbnUtil.setKbn("0", "Unsent", dataset_)
                    dataset_ = kbnUtil.setKbn("1", "Sent", dataset_)
                Case "3"

            End Select

            Return dataset_.KBN

        End Function

    End Class
End Namespace
