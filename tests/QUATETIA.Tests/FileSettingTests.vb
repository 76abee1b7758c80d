''' <summary>
''' Checks the three FileSetting lookups against the test database by turning each result into one
''' "Doc_Type/Doc_Kind Doc_Kind_Name Case_Type" string per row and comparing them in order. The code
''' and kind lookups take a comma-separated list that may be padded, quoted with doubled quotes
''' inside, or hold empty entries, while the case-type lookup takes the case type alone. The last
''' test points |DataDirectory| at an empty folder to see the lookup throw a DbException without
''' leaving a database file there.
''' </summary>
Public Class FileSettingTests

    ''' <summary>Each row as "Doc_Type/Doc_Kind Doc_Kind_Name Case_Type".</summary>
    Friend Shared Function Rows(ByVal table As DataTable) As String()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Doc_Type") & "/" & r("Doc_Kind") & " " & r("Doc_Kind_Name") & " " & r("Case_Type"))).ToArray()
    End Function

    <Fact>
    Public Sub CodeLookupReturnsFileType0And1RowsOfTheParsedCodesInDocOrder()
        ' The list mixes padded, quoted, doubled-quote and empty entries, and only the three
        ' expected rows may come back, in this order.
        Dim table = FileSetting.GetDataBySetup_Type1("01", " '8471300000', 'X''1', , 8528590000 ")

        Assert.Equal({"01/02 切結書 01", "02/01 型式試驗報告 01", "02/02 產品照片 01"}, Rows(table))
        Assert.Equal("技術文件", table.Rows(1)("Doc_Type_Name"))
    End Sub

    <Fact>
    Public Sub CodeLookupWithNoCodesGivesAnEmptyTable()
        Assert.Equal(0, FileSetting.GetDataBySetup_Type1("01", " , ").Rows.Count)
        Assert.Equal(0, FileSetting.GetDataBySetup_Type1("01", Nothing).Rows.Count)
    End Sub

    <Fact>
    Public Sub ProductKindLookupReturnsFileType0And1RowsOfTheParsedKinds()
        Assert.Equal({"02/01 型式試驗報告 01", "02/02 產品照片 01"}, Rows(FileSetting.GetDataBySetup_Type2("01", "A1 ,'B''2'")))
        Assert.Equal({"01/01 申請書 02"}, Rows(FileSetting.GetDataBySetup_Type2("02", "A1")))
    End Sub

    <Fact>
    Public Sub CaseTypeLookupReturnsItsSetupType0Rows()
        Assert.Equal({"01/01 申請書 01", "01/02 切結書 01"}, Rows(FileSetting.GetDataBySetup_Type3("01")))
        Assert.Equal({"02/01 型式試驗報告 02"}, Rows(FileSetting.GetDataBySetup_Type3("02")))
    End Sub

    <Fact>
    Public Sub MissingDataFileRaisesTheError()
        Dim empty = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
        AppDomain.CurrentDomain.SetData("DataDirectory", empty.FullName)
        Try
            Assert.ThrowsAny(Of Common.DbException)(Function() FileSetting.GetDataBySetup_Type3("01"))
            Assert.Empty(empty.GetFiles())
        Finally
            ' Reset so that later tests resolve |DataDirectory| to the application's base folder
            ' again.
            AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
            empty.Delete()
        End Try
    End Sub

End Class
