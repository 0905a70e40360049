Imports System.IO
Imports System.Text.RegularExpressions
Imports TorviRix.src.dto

''' <summary>XML/JSON/DataSet, DTOs, SELECT text, language labels and the exception log.</summary>
Public Class DataTests
    Inherits TestBase

    ''' <summary>
    ''' One converter instance is shared by the tests of this class.
    ''' </summary>
    Private ReadOnly conv As New XmlJsonDataSet

    ''' <summary>
    ''' Removes all whitespace, so the indentation and line breaks the converters emit do not
    ''' matter.
    ''' </summary>
    Private Shared Function Flat(text As String) As String
        Return Regex.Replace(text, "\s", "")
    End Function

    <Fact>
    Public Sub XmlAndJsonConvertEachWay()
        Assert.Equal("{""root"":{""a"":""1""}}", Flat(conv.XmlToJson("<root><a>1</a></root>")))
        ' The JSON number 1 comes back as element text "1"; property order is kept.
        Assert.Equal("<root><a>1</a><b>x</b></root>", Flat(conv.JsonToXml("{""a"":1,""b"":""x""}")))
    End Sub

    <Fact>
    Public Sub DataSetGoesThroughJsonAndBackWithoutRelations()
        Dim json = conv.DataSetToJson(SetOf(Table("T", "A,B", {"1", "x"}, {"2", "y"})))

        Dim back = conv.JsonToDataset(json)
        ' The nested element U becomes its own table U with column C.
        Dim xml = conv.XmlToDataset("<ds><T><A>1</A><U><C>c</C></U></T></ds>")

        Assert.Equal({"1x", "2y"}, back.Tables("T").AsEnumerable().Select(Function(r) r("A") & r("B")))
        Assert.Empty(back.Relations)
        Assert.Equal("c", xml.Tables("U").Rows(0)("C"))
        Assert.Empty(xml.Relations)
        ' An unclosed root must surface as XmlException rather than as an empty result.
        Assert.Throws(Of Xml.XmlException)(Function() conv.XmlToJson("<root>"))
    End Sub

    <Fact>
    Public Sub ResourceXmlIsReadWithItsWhitespaceAndPagesTakeOnlyTheSourceRows()
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllText(file, "<r>" & vbLf & " <a>1</a></r>")
        Dim page = Table("P", "A", {"old"})

        Dim doc = New ReadResource().read(file)
        Call New DataSetManager().ImportData(page, Table("S", "A", {"1"}, {"2"}))
        IO.File.Delete(file)

        ' The whitespace between <r> and <a> must survive as the first child's text, so read must
        ' preserve whitespace.
        Assert.Equal(vbLf & " ", doc.DocumentElement.FirstChild.Value)
        Assert.Equal({"1", "2"}, page.AsEnumerable().Select(Function(r) r("A")))
        Call New DataSetManager().ImportData(page, Nothing)
        Assert.Empty(page.Rows)
        Assert.ThrowsAny(Of Exception)(Sub() Call New DataSetManager().ImportData(Table("P", "A:I"), Table("S", "A", {"x"})))
    End Sub

    <Fact>
    Public Sub RateRowsBecomeDtosAndBackWithNullsKept()
        ' The second row mixes DBNull and an unparsable "abc" to test the fallbacks: text becomes
        ' Nothing, SEQ becomes 0 and the nullable CURR_RATE has no value.
        Dim rows = Table("M", "RT_CD,SEQ,CURR_RATE,FROM_TERM:T", {"RT01", "3", "1.5", #7/1/2024#}, {DBNull.Value, "abc", DBNull.Value, DBNull.Value})

        Dim dtos = DTOUtil.getListFromDateTable_RATE(rows)
        Dim back = DTOUtil.getListFromDateTable_RATE(DTOUtil.getDataTableFromListDTO(dtos))

        Assert.Equal("RT01", dtos(0).RT_CD)
        Assert.Equal(3, dtos(0).SEQ)
        Assert.Equal(1.5D, dtos(0).CURR_RATE)
        Assert.Equal(#7/1/2024#, dtos(0).FROM_TERM)
        Assert.Null(dtos(0).DEPARTMENT_CD)
        Assert.Null(dtos(1).RT_CD)
        Assert.Equal(0, dtos(1).SEQ)
        Assert.False(dtos(1).CURR_RATE.HasValue)
        Assert.Equal(3, back(0).SEQ)
        Assert.Equal(1.5D, back(0).CURR_RATE)
        Assert.False(back(1).CURR_RATE.HasValue)
        ' An empty list gives a table with no columns at all.
        Assert.Empty(DTOUtil.getDataTableFromListDTO(New List(Of DTO_RATE)).Columns)
    End Sub

    <Fact>
    Public Sub PackageDtosReadFlagsAndCountsAndWriteTheirOwnColumns()
        ' BASE_FLG reads "true" as True but "1" as False; an empty MIN_NUM gives Nothing rather
        ' than 0.
        Dim prices = DTOUtil.getListFromDateTable_PACKAGE_PRICE_NM(Table("P", "BASE_FLG,MIN_NUM", {"true", "2"}, {"1", ""}))
        Dim oil = DTOUtil.getListFromDateTable_PACKAGE_OIL(Table("O", "IN_OUT_FLG:B,ADT_TARIFF_MIN:I", {True, 500}))
        Dim tickets = DTOUtil.getDataTableFromListDTO(New List(Of DTO_PACKAGE_TICKET) From {New DTO_PACKAGE_TICKET With {.RT_CD = "RT01", .SEQ = 1}})

        Assert.Equal({True, False}, prices.Select(Function(p) p.BASE_FLG.Value))
        Assert.Equal(New Integer?() {2, Nothing}, prices.Select(Function(p) p.MIN_NUM))
        Assert.True(oil(0).IN_OUT_FLG)
        Assert.Equal(500, oil(0).ADT_TARIFF_MIN)
        Assert.Equal("RT01", DTOUtil.getListFromDateTable_PACKAGE_TICKET(tickets)(0).RT_CD)
        Assert.Equal(1, tickets.Rows(0)("SEQ"))
        ' Converting the oil list back yields one row per DTO.
        Assert.Equal(1, DTOUtil.getDataTableFromListDTO(oil).Rows.Count)
    End Sub

    <Fact>
    Public Sub RowSetsCompareByTheirSharedColumns()
        Dim a = Table("A", "K,V:T", {"x", #7/1/2024 10:00#}, {"y", #7/2/2024#}).Select()
        Dim b = Table("B", "K,V:T,EXTRA", {"Y", #7/2/2024#, "e"}, {"X", #7/1/2024 18:30#, "f"}).Select()
        Dim c = Table("C", "K", {"x"}, {"z"}).Select()

        Assert.Equal("DataRow():一致", DTOUtil.isEqualDataRowsResultMessage(a, b))
        Assert.Equal("DataRow():不一致", DTOUtil.isEqualDataRowsResultMessage(a, c))
        Assert.Equal("DataRow():不一致", DTOUtil.isEqualDataRowsResultMessage(a, c.Take(1).ToArray()))
        Assert.Equal("DataRow():データ0件", DTOUtil.isEqualDataRowsResultMessage({}, c))
        Assert.Equal("DataRow():一致", DTOUtil.isEqualDataRowsResultMessage({}, {}))
        ' DBNull against a date counts as a mismatch.
        Assert.Equal("DataRow():不一致", DTOUtil.isEqualDataRowsResultMessage(a.Take(1).ToArray(), Table("N", "K,V:T", {"x", DBNull.Value}).Select()))
    End Sub

    <Fact>
    Public Sub SelectTextTurnsFilledColumnsIntoConditions()
        ' Column D is empty, so it stays in the column list but gets no condition.
        Dim row = Table("X", "A,B,C,D", {"x'y", "ab%", ">5", ""}).Rows(0)
        Dim text As New MakeSelectText

        ' The quote in x'y is doubled, a value containing % switches to LIKE, a leading > becomes
        ' the operator, and the clause ends with a trailing space.
        Assert.Equal("SELECT A,B,C,D FROM M001 WHERE A = 'x''y' AND B LIKE 'ab%' AND C > '5' ", text.start(row, "M001"))
        ' startJoin prefixes every column, in both the list and the conditions, with the table
        ' text.
        Assert.Equal("SELECT T.A,T.B,T.C,T.D FROM T WHERE T.A = 'x''y' AND T.B LIKE 'ab%' AND T.C > '5' ", text.startJoin(row, "T"))
        ' With no filled column the statement has no WHERE and no trailing space.
        Assert.Equal("SELECT A FROM M001", text.start(Table("X", "A", {""}).Rows(0), "M001"))
    End Sub

    ' ConvertUtil reads XML_PATH + folderPath; on this host XML_PATH is the default Windows folder,
    ' which Mono takes as a name relative to the current directory.
    Private Const LangFolder As String = "C:\Project\src\LorsarixRR\TorviRix\TorviRix\lang\"

    <Fact>
    Public Sub LabelsComeFromTheFirstLabelRowOrFallBack()
        ' GetFullPath resolves the Windows-style folder against the current directory, which is
        ' where ConvertUtil will look.
        Dim file = Path.GetFullPath(LangFolder & "label_test.xml")
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        IO.File.WriteAllText(file, "<LANG><LABEL><BTN_OK>OK</BTN_OK></LABEL><LABEL><BTN_OK>NG</BTN_OK></LABEL></LANG>")
        IO.File.WriteAllText(file & ".none", "<LANG><OTHER><A>1</A></OTHER></LANG>")
        Try
            Dim labels As New ConvertUtil("label_test.xml", "1")

            ' Only the first LABEL element is used: its OK wins over the second one's NG.
            Assert.Equal("OK", labels.SetLang("BTN_OK", "base"))
            Assert.Equal("base", labels.SetLang("BTN_NG", "base"))
            ' A file without any LABEL element fails with NullReferenceException on lookup, not at
            ' construction.
            Assert.Throws(Of NullReferenceException)(Function() New ConvertUtil("label_test.xml.none", "1").SetLang("A", "base"))
            ' A missing file fails already in the constructor.
            Assert.ThrowsAny(Of IOException)(Function() New ConvertUtil("missing.xml", "1"))
        Finally
            IO.File.Delete(file)
            IO.File.Delete(file & ".none")
        End Try
    End Sub

    <Fact>
    Public Sub CaughtExceptionIsWrittenToTheLog()
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml")
        Dim caught As Exception = Nothing
        ' The exception is actually thrown so that its StackTrace is filled; a merely constructed
        ' exception has none to log.
        Try
            Throw New InvalidOperationException("broken")
        Catch ex As Exception
            caught = ex
        End Try

        ' The last argument is the log path; the XML written must load into ExceptionChkDataSet.
        Call New GetExceptionChk().write("RT01", "RR001", "Load", caught, file)
        Dim log As New ExceptionChkDataSet
        log.ReadXml(file)
        IO.File.Delete(file)

        Dim row = log.EXCEPTION(0)
        Assert.Equal({"RT01", "RR001", "Load", "broken"}, {row.ACTION_ID, row.PART, row.METHOD, row.MESSAGE})
        Assert.Contains("CaughtExceptionIsWrittenToTheLog", row.STACK_TRACE)
        Assert.Throws(Of NullReferenceException)(Sub() Call New GetExceptionChk().write("RT01", "RR001", "Load", Nothing, file))
        Assert.False(IO.File.Exists(file))
    End Sub

End Class
