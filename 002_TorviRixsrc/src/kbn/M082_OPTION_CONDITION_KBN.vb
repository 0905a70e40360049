' Builds the default set of condition headings for an option, together with starter text for some
' of them, as a KbnDataSet.KBNDataTable. Unlike the other classification lists, the code slot
' carries the heading text and the label slot carries the default content, mostly empty. The pairs
' go through the shared kbnUtil.setKbn in display order, preceded by a blank pair when allflg is
' True.
Namespace kbn
''' <summary>
''' M082_OPTION_CONDITION_KBNクラス
''' </summary>
''' <remarks></remarks>
Public Class M082_OPTION_CONDITION_KBN

    ''' <summary>共通区分設定処理クラス</summary>
    Private kbnUtil As New util.SetKbnUtil

    ''' <summary>
    ''' TITLE区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>TITLE区分情報</returns>
    ''' <remarks></remarks>
    Public Function setTITLE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        Select Case lang
            Case "1"
                ' Default body for the last heading: a title line, a CR/LF break and one caution
                ' line, so the text spans two lines.
                Dim htmlTEXT As String = ""
                htmlTEXT = "＜ご参加の注意点＞" + vbCrLf +
                           "・貴重品はあまりお持ちになられないようにお願いします。"
                ' Each heading is passed as the code with an empty default text, except the
                ' belongings entry and the last entry, which get starter content.
                ret = kbnUtil.setKbn("出発時間", "", ret)
                ret = kbnUtil.setKbn("到着時間", "", ret)
                ret = kbnUtil.setKbn("催行曜日", "", ret)
                ret = kbnUtil.setKbn("開催場所", "", ret)
                ret = kbnUtil.setKbn("解散場所", "", ret)
                ret = kbnUtil.setKbn("食事条件", "", ret)
                ret = kbnUtil.setKbn("子供適用年齢", "", ret)
                ret = kbnUtil.setKbn("含まれるもの", "", ret)
                ret = kbnUtil.setKbn("持ち物", "特にございません", ret)
                ret = kbnUtil.setKbn("その他注意事項", htmlTEXT, ret)

            Case "2"
                ' Same ten headings in the same order as the lang "1" branch, with English text
                ' and the same two-line layout for the closing note.
                Dim htmlTEXT As String = ""
                htmlTEXT = "＜ATTENTION＞" + vbCrLf + "・PLEASE DON'T HAVE ARTICLE OF VALUE MUCH MORE."
                ret = kbnUtil.setKbn("DEP TIME", "", ret)
                ret = kbnUtil.setKbn("ARR TIME", "", ret)
                ret = kbnUtil.setKbn("CONDOCTS DAY", "", ret)
                ret = kbnUtil.setKbn("CONDUCTS PLACE", "", ret)
                ret = kbnUtil.setKbn("DISMISS PLACE", "", ret)
                ret = kbnUtil.setKbn("MEAL TERM", "", ret)
                ret = kbnUtil.setKbn("APPLIED CHILD AGE", "", ret)
                ret = kbnUtil.setKbn("INCLUDING", "", ret)
                ret = kbnUtil.setKbn("EFFECTS", "ESPCLY NONE", ret)
                ret = kbnUtil.setKbn("OTHER NOTE", htmlTEXT, ret)

            Case "3"

        End Select
        ' With allflg True, the table starts with the ("","") pair, then the ten heading pairs;
        ' lang "3" gives at most the blank pair.
        setTITLE = ret.KBN

    End Function

End Class
End Namespace
