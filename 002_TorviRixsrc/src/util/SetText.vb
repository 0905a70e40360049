' Builds tooltip text that lists reservation status codes with their Japanese descriptions, one
' code per line. Which list is used depends on the type code passed in: "WTB" and "RT01" get the
' full set, and every other value gets a shorter one.
Namespace util

    ''' <summary>
    ''' フォーム上に表示する文字列を生成する処理をまとめるクラス
    ''' </summary>
    ''' <remarks></remarks>
    Public Class SetText
        ''' <summary>
        ''' 予約ステータス区分のテキスト(ツールチップ表示用)を返す
        ''' </summary>
        ''' <param name="RT_CD">Airタイプコード</param>
        ''' <returns>テキスト(ツールチップ表示用)。</returns>
        ''' <remarks></remarks>
        Public Function SetRES_STATUS_KBN_TEXT(ByVal RT_CD As String) As String
            Dim tooltip_sb As New System.Text.StringBuilder

            Select Case RT_CD
                ' These two codes get 20 entries, including five statuses (IU, ID, IA, SN, TE)
                ' that the other list leaves out.
                Case "WTB", "RT01"
                    tooltip_sb.Append("IU : 情報のみ (予定日なし)" & vbCrLf)
                    tooltip_sb.Append("ID : 情報のみ (予定日あり)" & vbCrLf)
                    tooltip_sb.Append("IA : 情報のみ (来店予約あり)" & vbCrLf)
                    tooltip_sb.Append("SN : 接客済・検討中" & vbCrLf)
                    tooltip_sb.Append("ES : 見積中" & vbCrLf)
                    tooltip_sb.Append("RQ : リクエスト中" & vbCrLf)
                    tooltip_sb.Append("TE : 仮予約中" & vbCrLf)
                    tooltip_sb.Append("OK : 確保" & vbCrLf)
                    tooltip_sb.Append("WT : キャンセル待ち" & vbCrLf)
                    tooltip_sb.Append("FN : FNL済み" & vbCrLf)
                    tooltip_sb.Append("CX : キャンセル" & vbCrLf)
                    tooltip_sb.Append("DP : 一部入金" & vbCrLf)
                    tooltip_sb.Append("DM : 全額入金" & vbCrLf)
                    tooltip_sb.Append("DF : 一部入金かつAIRのみFNL済み (DP)" & vbCrLf)
                    tooltip_sb.Append("FA : 全額入金かつFNL済み (DP)" & vbCrLf)
                    tooltip_sb.Append("FR : ギブ一部未発送 (DP)" & vbCrLf)
                    tooltip_sb.Append("RR : Eチケットやギブ発送済み(全て完了)" & vbCrLf)
                    tooltip_sb.Append("RC : チャージありのキャンセル記録" & vbCrLf)
                    tooltip_sb.Append("CM : コミット" & vbCrLf)
                    tooltip_sb.Append("NG : NG記録" & vbCrLf)

                ' Any other code gets the remaining 15 entries in the same order, and so does
                ' Nothing, because VB compares a Nothing string as an empty string.
                Case Else
                    tooltip_sb.Append("ES : 見積中" & vbCrLf)
                    tooltip_sb.Append("RQ : リクエスト中" & vbCrLf)
                    tooltip_sb.Append("OK : 確保" & vbCrLf)
                    tooltip_sb.Append("WT : キャンセル待ち" & vbCrLf)
                    tooltip_sb.Append("FN : FNL済み" & vbCrLf)
                    tooltip_sb.Append("CX : キャンセル" & vbCrLf)
                    tooltip_sb.Append("DP : 一部入金" & vbCrLf)
                    tooltip_sb.Append("DM : 全額入金" & vbCrLf)
                    tooltip_sb.Append("DF : 一部入金かつAIRのみFNL済み (DP)" & vbCrLf)
                    tooltip_sb.Append("FA : 全額入金かつFNL済み (DP)" & vbCrLf)
                    tooltip_sb.Append("FR : ギブ一部未発送 (DP)" & vbCrLf)
                    tooltip_sb.Append("RR : Eチケットやギブ発送済み(全て完了)" & vbCrLf)
                    tooltip_sb.Append("RC : チャージありのキャンセル記録" & vbCrLf)
                    tooltip_sb.Append("CM : コミット" & vbCrLf)
                    tooltip_sb.Append("NG : NG記録" & vbCrLf)
            End Select

            ' Every entry ends with vbCrLf, so the returned text always ends with a line break.
            Return tooltip_sb.ToString()
        End Function
    End Class
End Namespace
