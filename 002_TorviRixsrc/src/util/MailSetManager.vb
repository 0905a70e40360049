Namespace util
Public Class MailSetManager

    ''' <summary>
    ''' +→半角スペース
    ''' </summary>
    ''' <param name="strBody"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function body(ByVal strBody As String) As String

        strBody = strBody.Replace("+", " ")

        Return strBody

    End Function

    ''' <summary>
    ''' +→半角スペース
    ''' </summary>
    ''' <param name="strSubject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function subject(ByVal strSubject As String) As String

        strSubject = strSubject.Replace("+", " ")

        Return strSubject

    End Function


End Class
End Namespace
