' Supplies option lists for train reservations: a list of railway stations and a unit for a usage
' period. setSTATION is the only method that branches on RT_CD; it passes station names only for
' "RT31" and only for lang "1" or "2". setUSE_TERM_UNIT follows the usual pattern of an optional
' blank pair followed by language-specific coded pairs. Both build a fresh KbnDataSet through the
' shared kbnUtil.setKbn and return its KBN table.
Namespace kbn
''' <summary>
''' T043_RES_OPTION_TRAIN_KBNクラス
''' </summary>
''' <remarks></remarks>
Public Class T043_RES_OPTION_TRAIN_KBN

    ''' <summary>共通区分設定処理クラス</summary>
    Private kbnUtil As New util.SetKbnUtil

    ''' <summary>
    ''' STATION区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>STATION区分情報</returns>
    ''' <remarks></remarks>
    Public Function setSTATION(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh per call; when allflg is True the blank pair is passed before any station.
        Dim ret As New KbnDataSet

        ''全国(選択なし) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Only "RT31" produces stations. Any other RT_CD, including Nothing or an empty string,
        ' leaves the table empty or holding only the blank row, whatever lang is.
        Select Case RT_CD
            Case "RT31"
                Select Case lang
                    Case "1"
                        ' Every station entry uses an empty code, the same as the allflg row.
                        ' Entries differ only by their text, so anything reading a selection must
                        ' use the label, not the code.
                        ret = kbnUtil.setKbn("", "ローマ テルミニ駅", ret)
                        ret = kbnUtil.setKbn("", "フィレンツェ サンタ・マリア・ノヴェッラ駅", ret)
                        ret = kbnUtil.setKbn("", "ヴェネツィア サンタ・ルチア駅", ret)
                        ret = kbnUtil.setKbn("", "ヴェネツィア・メストレ駅", ret)
                        ret = kbnUtil.setKbn("", "ミラノ中央駅", ret)
                        ret = kbnUtil.setKbn("", "バルセロナ サンツ駅", ret)
                        ret = kbnUtil.setKbn("", "バルセロナ フランサ駅", ret)
                        ret = kbnUtil.setKbn("", "マドリッド アトーチャ駅", ret)
                        ret = kbnUtil.setKbn("", "グラナダ駅", ret)
                        ret = kbnUtil.setKbn("", "フランクフルト中央駅", ret)
                        ret = kbnUtil.setKbn("", "ミュンヘン中央駅", ret)
                        ret = kbnUtil.setKbn("", "ローテンブルグ駅", ret)
                        ret = kbnUtil.setKbn("", "ブリュッセル中央駅", ret)
                        ret = kbnUtil.setKbn("", "ブリュッセル南駅", ret)
                        ret = kbnUtil.setKbn("", "ブリュッセル北駅", ret)
                        ret = kbnUtil.setKbn("", "ブルージュ駅", ret)
                        ret = kbnUtil.setKbn("", "アムステルダム中央駅", ret)
                        ret = kbnUtil.setKbn("", "パリ北駅", ret)
                        ret = kbnUtil.setKbn("", "パリ リヨン駅", ret)
                        ret = kbnUtil.setKbn("", "パリ オーステリッツ駅", ret)
                        ret = kbnUtil.setKbn("", "パリ サン・ラザール駅", ret)
                        ret = kbnUtil.setKbn("", "パリ東駅", ret)
                        ' A row of dashes with an empty code acts as a visual divider between the
                        ' two groups. It is passed like a station, so it is also a selectable
                        ' entry carrying the same empty code.
                        ret = kbnUtil.setKbn("", "---------------------------", ret)
                        ret = kbnUtil.setKbn("", "インターラーケン東駅", ret)
                        ret = kbnUtil.setKbn("", "インターラーケン西駅", ret)
                        ret = kbnUtil.setKbn("", "ウィーン中央駅", ret)
                        ret = kbnUtil.setKbn("", "ウィーン西駅", ret)
                        ret = kbnUtil.setKbn("", "ウィーン ミッテ駅", ret)
                        ret = kbnUtil.setKbn("", "ウィーン マイドリング駅", ret)
                        ret = kbnUtil.setKbn("", "オスロ中央駅", ret)
                        ret = kbnUtil.setKbn("", "グリンデルヴァルト駅", ret)
                        ret = kbnUtil.setKbn("", "コペンハーゲン中央駅", ret)
                        ret = kbnUtil.setKbn("", "ストックホルム中央駅", ret)
                        ret = kbnUtil.setKbn("", "チューリッヒ中央駅", ret)
                        ret = kbnUtil.setKbn("", "ブダペスト東駅", ret)
                        ret = kbnUtil.setKbn("", "ブダペスト西駅", ret)
                        ret = kbnUtil.setKbn("", "ブダペスト南駅", ret)
                        ret = kbnUtil.setKbn("", "プラハ中央駅", ret)
                        ret = kbnUtil.setKbn("", "ヘルシンキ中央駅", ret)
                        ret = kbnUtil.setKbn("", "ロンドン ウォータールー駅", ret)
                        ret = kbnUtil.setKbn("", "ロンドン ウォータールー東駅", ret)
                        ret = kbnUtil.setKbn("", "ロンドン ヴィクトリア駅", ret)
                        ret = kbnUtil.setKbn("", "ロンドン パディントン駅", ret)
                        ret = kbnUtil.setKbn("", "ロンドン セント・パンクラス駅", ret)
                        ret = kbnUtil.setKbn("", "ロヴァニエミ駅", ret)

                    ' The English list has the same 45 entries in the same order as the Japanese
                    ' one: 22 stations, the divider, then 22 more. Position n names the same
                    ' station in both languages.
                    Case "2"
                        ret = kbnUtil.setKbn("", "ROME TERMINI ST.", ret)
                        ret = kbnUtil.setKbn("", "FIRENZE SANTA MARIA NOVELLA ST.", ret)
                        ret = kbnUtil.setKbn("", "VENEZIA SANTA LUCIA ST.", ret)
                        ret = kbnUtil.setKbn("", "VENEZIA MESTRE ST.", ret)
                        ret = kbnUtil.setKbn("", "MILANO CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "BARCELONA SANTS ST.", ret)
                        ret = kbnUtil.setKbn("", "BARCELONA FRANCA ST.", ret)
                        ret = kbnUtil.setKbn("", "MADRID ATOCHA ST.", ret)
                        ret = kbnUtil.setKbn("", "GRANADA ST.", ret)
                        ret = kbnUtil.setKbn("", "FRANKFURT CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "MUNCHEN CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "ROTHENBURG ST.", ret)
                        ret = kbnUtil.setKbn("", "BRUXELLES CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "BRUXELLES SOUTH ST.", ret)
                        ret = kbnUtil.setKbn("", "BRUXELLES NORTH ST.", ret)
                        ret = kbnUtil.setKbn("", "BRUGES ST.", ret)
                        ret = kbnUtil.setKbn("", "AMSTERDAM CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "PARIS NORTH ST.", ret)
                        ret = kbnUtil.setKbn("", "PARIS LYON ST.", ret)
                        ret = kbnUtil.setKbn("", "PARIS AUSTERLITZ ST.", ret)
                        ret = kbnUtil.setKbn("", "PARIS SAINT LAZARE ST.", ret)
                        ret = kbnUtil.setKbn("", "PARIS EAST ST.", ret)
                        ret = kbnUtil.setKbn("", "---------------------------", ret)
                        ret = kbnUtil.setKbn("", "INTERLAKEN EAST ST.", ret)
                        ret = kbnUtil.setKbn("", "INTERLAKEN WEST ST.", ret)
                        ret = kbnUtil.setKbn("", "WIEN CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "WIEN WEST ST.", ret)
                        ret = kbnUtil.setKbn("", "WIEN MITTE ST.", ret)
                        ret = kbnUtil.setKbn("", "WIEN MEIDLING ST.", ret)
                        ret = kbnUtil.setKbn("", "OSLO CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "GRINDELWALD ST.", ret)
                        ret = kbnUtil.setKbn("", "COPENHAGEN CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "STOCKHOLM CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "ZURICH CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "BUDAPEST ST.", ret)
                        ret = kbnUtil.setKbn("", "BUDAPEST WEST ST.", ret)
                        ret = kbnUtil.setKbn("", "BUDAPEST SOUTH ST.", ret)
                        ret = kbnUtil.setKbn("", "PRAHA CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "HELSINKI CENTRAL ST.", ret)
                        ret = kbnUtil.setKbn("", "RONDON WATERLOO ST.", ret)
                        ret = kbnUtil.setKbn("", "RONDON WATERLOO EAST ST.", ret)
                        ret = kbnUtil.setKbn("", "RONDON VICTORIA ST.", ret)
                        ret = kbnUtil.setKbn("", "RONDON PADDINGTON ST.", ret)
                        ret = kbnUtil.setKbn("", "RONDON St.PANCRAS ST.", ret)
                        ret = kbnUtil.setKbn("", "ROVANIEMI ST.", ret)

                    ' lang "3" or any other value adds no stations even for "RT31".
                    Case "3"
                End Select
        End Select
        ' Example: RT_CD "RT31", lang "1", allflg True gives 46 pairs, the blank row first; RT_CD
        ' "RT31", lang "3", allflg False gives none.
        setSTATION = ret.KBN

    End Function

    ''' <summary>
    ''' USE_TERM_UNIT区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>USE_TERM_UNIT区分情報</returns>
    ''' <remarks></remarks>
    Public Function setUSE_TERM_UNIT(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Independent of RT_CD; the unit list is the same for every caller.
        Dim ret As New KbnDataSet

        'すべて(選択無し) = "" : 1件
        If allflg = True Then
            ' Adds the empty selection so a caller can offer "no unit chosen"; without it, only
            ' the three units are offered.
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Codes "1" day, "2" month and "3" year are shared by both languages, so a stored code
        ' keeps its meaning when lang changes.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "日", ret)
                ret = kbnUtil.setKbn("2", "月", ret)
                ret = kbnUtil.setKbn("3", "年", ret)
            Case "2"
                ret = kbnUtil.setKbn("1", "DAY", ret)
                ret = kbnUtil.setKbn("2", "MONTH", ret)
                ret = kbnUtil.setKbn("3", "YEAR", ret)
            ' Any lang other than "1" or "2" passes no unit pairs.
            Case "3"
        End Select
        ' Example: lang "2", allflg False gives ("1","DAY"), ("2","MONTH"), ("3","YEAR").
        setUSE_TERM_UNIT = ret.KBN

    End Function


End Class
End Namespace
