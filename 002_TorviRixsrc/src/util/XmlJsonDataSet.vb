' Converts data between XML text, JSON text and DataSet, using Json.NET for XML and JSON and
' DataSet.ReadXml and GetXml for DataSet. DataSetToJson goes from DataSet to XML and then to JSON
' through XmlToJson. JsonToDataset goes the other way, through JsonToXml and then the same ReadXml
' steps that XmlToDataset uses. The class keeps no state, so the methods can be called in any
' order.
Imports System.IO
Imports System.Xml.Linq
Imports Newtonsoft.Json

Namespace util
''' <summary>
''' Xmlをjsonに・・・
''' </summary>
''' <remarks></remarks>
Public Class XmlJsonDataSet

    ''' <summary>
    ''' XmlをJsonに変換して返す
    ''' </summary>
    ''' <param name="XmlFile">X-mlファイル</param>
    ''' <returns>Jsonファイル</returns>
    ''' <remarks></remarks>
    Public Function XmlToJson(XmlFile As String) As String
        Dim node = XDocument.Parse(XmlFile)
        Dim text = JsonConvert.SerializeXNode(node, Formatting.Indented)
        Return text
    End Function


    ''' <summary>
    ''' JsonをXmlに変換して返す
    ''' </summary>
    ''' <param name="JsonFile">Jsonファイル</param>
    ''' <returns>Xmlファイル</returns>
    ''' <remarks></remarks>
    Public Function JsonToXml(JsonFile As String) As String
        Dim doc As XDocument
        ' The JSON is placed under an element named "root" so the XML has a single root element
        ' even when the JSON has several top-level properties.
        doc = JsonConvert.DeserializeXNode(JsonFile, "root")
        Return doc.ToString
    End Function

    ''' <summary>
    ''' XmlをDatasetに変換して返す
    ''' </summary>
    ''' <param name="XmlFile">Xmlファイル</param>
    ''' <returns>Datasetデータセット</returns>
    ''' <remarks></remarks>
    Public Function XmlToDataset(XmlFile As String) As DataSet
        ' V18変換
        Dim dsData As New DataSet
        Dim reader As TextReader = New StringReader(XmlFile)
        dsData.ReadXml(reader)
        ' Relations that ReadXml inferred from nested elements are removed, so the tables are
        ' returned without parent–child links.
        dsData.Relations.Clear()

        Return dsData
    End Function

    ''' <summary>
    ''' DatasetをJson形式に変換して返す
    ''' </summary>
    ''' <param name="dsData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function DataSetToJson(dsData As DataSet) As String
        ' V8へデータ変換するに必要な処理
        Dim sData As String = dsData.GetXml
        Dim jsonData As String = Me.XmlToJson(sData)

        Return jsonData

    End Function

    ''' <summary>
    ''' JsonファイルをDatasetに変換して返す
    ''' </summary>
    ''' <param name="JsonFile">Jsonファイル</param>
    ''' <returns>Datasetデータセット</returns>
    ''' <remarks></remarks>
    Public Function JsonToDataset(JsonFile As String) As DataSet
        Dim transferData As New DataSet
        ' The JSON is turned into XML first, so that ReadXml can infer the tables in the same way
        ' as in XmlToDataset.
        Dim xml As String = JsonToXml(JsonFile)
        Dim reader As TextReader = New StringReader(xml)
        transferData.ReadXml(reader)
        transferData.Relations.Clear()
        Return transferData
    End Function

End Class
End Namespace
