' Builds an escaped contains-pattern from a search string and collects messages while skipping
' duplicates.
Imports System
Imports System.Linq
Imports System.Text.RegularExpressions

Namespace util
    Public Class WebDataCheck

        Public Function EscapeString(ByRef str As String) As String
            'エスケープ箇所
            str = "%" & Regex.Replace(str, "[_%\[#]", "#$0") & "%"
            Return ""
        End Function

        ''' <summary>メッセージを作成します。</summary>
        ''' <param name="msg">メッセージ文字列を格納</param>
        ''' <param name="str">追加するメッセージ</param>
        Public Sub createMsg(ByRef msg As String, str As String)
            '重複しているエラーは格納しないように　#13409
            If msg.Contains(str) Then
                Exit Sub
            End If
            msg = msg & str + "\n"
        End Sub
    End Class
End Namespace
