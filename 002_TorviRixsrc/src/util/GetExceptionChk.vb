Namespace util
    ''' <summary>
    ''' Writes one caught exception to an XML file.
    ''' </summary>
    Public Class GetExceptionChk
        ''' <summary>
        ''' 例外を潰す場合などに全て共通でこのメソッドを呼び出す
        ''' </summary>
        ''' <param name="actionId">ログインユーザーのパートナーサイトID</param>
        ''' <param name="part">使用されている画面・clas名</param>
        ''' <param name="method">使用されているメソッド名</param>
        ''' <param name="ex">Exceptionのクラスインスタンス</param>
        ''' <param name="path">例外ログ出力パス</param>
        ''' <remarks></remarks>
        Public Sub write(ByVal actionId As String, ByVal part As String, ByVal method As String, ByVal ex As Exception, ByVal path As String)
            'データセット生成
            Dim exDatasets As New ExceptionChkDataSet

            '例外データ登録
            Dim myrow As ExceptionChkDataSet.EXCEPTIONRow = exDatasets.EXCEPTION.NewRow
            myrow.ACTION_ID = actionId      'パートナーサイトID設定
            myrow.PART = part               '使用されている画面・class名称設定
            myrow.METHOD = method           '使用されているメソッド名称設定
            ' A null ex throws here.
            myrow.MESSAGE = ex.Message      'エラーメッセージ設定
            myrow.STACK_TRACE = ex.StackTrace '呼び出し履歴情報設定
            exDatasets.EXCEPTION.AddEXCEPTIONRow(myrow)

            'データセット書き出し
            exDatasets.WriteXml(path)   '例外情報書き出し
        End Sub
    End Class
End Namespace
