Option Strict On
Option Explicit On

Imports System.Xml
Imports System.CodeDom.Compiler

Namespace util
Public Class ReadResource

    ''' <summary>
    ''' Holds the document from the most recent read; each call replaces it.
    ''' </summary>
    Private resourceXmlDoc As XmlDocument
    Private resourceXmlReader As XmlReader

    ''' <summary>
    ''' XMLファイル読込み
    ''' </summary>
    ''' <param name="fileName">ファイル名</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function read(ByVal fileName As String) As XmlDocument

        '１、XMLドキュメントを作成
        resourceXmlDoc = New XmlDataDocument()
        ' With no resolver, Load does not fetch external resources such as DTDs or entities
        ' referenced by the file.
        resourceXmlDoc.XmlResolver = Nothing
        '２、XMLファイル読み込み
        resourceXmlDoc.PreserveWhitespace = True
        ' Load throws if the file is missing or the XML is malformed; whitespace nodes are kept
        ' because PreserveWhitespace is set.
        resourceXmlDoc.Load(fileName)

        Return resourceXmlDoc
    End Function

End Class
End Namespace
