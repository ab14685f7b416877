''' <summary>
''' The rules that the jobs rest on.
''' </summary>
Public Class RuleTests
    Inherits TestDb

    Private Shared Function NewLabels(piCount As Integer) As List(Of Control)
        ' Bare labels stand in for a form's columns, since ScanOrder takes lists of controls.
        Return Enumerable.Range(0, piCount).Select(Function(i) CType(New Label, Control)).ToList()
    End Function

    <Fact>
    Public Sub IniReadsValueAfterFirstEqualsAndEmptyWhenMissing()
        ' The fresh temporary folder has no ini yet.
        Assert.Equal("", getIni("GCNT"))
        IO.File.WriteAllLines(IO.Path.Combine(mDir, "ACDS.ini"), {"GCNT=Host=db;Database=x", "Demo=Y"})
        ' Keys match without case, and the value keeps everything after the first "=", including
        ' later ones.
        Assert.Equal("Host=db;Database=x", getIni("gcnt"))
        Assert.Equal("", getIni("Mode"))
    End Sub

    <Fact>
    Public Sub LY9YShowsTableNameWithSeqOrLastThreeOfRemark()
        IO.File.WriteAllLines(IO.Path.Combine(mDir, "ACDS.ini"), {"CustApp=LY9Y"})
        bmBK3.initBK3()
        ' AddOrder sets TblName to T. Seq 7 is padded to T007, while a remark gives its last three
        ' characters, T123.
        AddOrder("A1", piTblSeq:=7)
        AddOrder("A2", piTblSeq:=8, psRemark:="XX123")
        Dim xCooking = NewLabels(2), xReady = NewLabels(1)
        ScanOrder(xCooking, xReady)
        Assert.Equal({"T007", "T123"}, xCooking.Select(Function(c) c.Text))
    End Sub

    <Fact>
    Public Sub ColumnShowsTheFirstTenOrders()
        ' Twelve orders but ten labels. The labels take P1 to P10 in insert order, so label 9
        ' shows P10.
        For xI = 1 To 12
            AddOrder("P" & xI)
        Next
        Dim xCooking = NewLabels(10), xReady = NewLabels(10)
        ScanOrder(xCooking, xReady)
        Assert.All(xCooking, Sub(c) Assert.True(c.Visible))
        Assert.Equal("P10", xCooking(9).Text)
    End Sub

    <Fact>
    Public Sub QuotStrDoublesInnerQuotes()
        Assert.Equal("'O''Neil'", QuotStr("O'Neil", False))
        ' The server's round trip turns the doubled quote back into one.
        Dim xRS As FitsRS = goFC.Execute("select " & QuotStr("O'Neil", False) & " as v")
        Assert.Equal("O'Neil", xRS("v"))
    End Sub

    <Fact>
    Public Sub RecordsetReadsNullAsEmptyAndNamesWithoutCase()
        ' null::text reads as "", and 5 is an int4, which DataType reports as Numeric.
        Dim xRS As FitsRS = goFC.Execute("select null::text as Remark, 5 as n")
        Assert.Equal("", xRS("REMARK"))
        Assert.Equal(FitsDataType.Numeric, xRS.DataType(xRS.IndexOf("N")))
        Assert.Equal(-1, xRS.IndexOf("nothere"))
    End Sub

    <Fact>
    Public Sub ExecuteRunsSqlWhenGivenNoneAndCountsUpdatedRows()
        AddOrder("A1")
        AddOrder("A2")
        ' Execute with no argument runs this SQL property.
        goFC.SQL = "select count(*) as n from OrderH"
        Dim xRS As FitsRS = goFC.Execute()
        Assert.Equal("2", xRS("n"))
        Dim xCount As Integer
        ' An update returns no rows, so the result is at EOF, and the ByRef count receives
        ' RecordsAffected.
        Assert.True(goFC.Execute("update OrderH set storeid = '可取餐'", xCount).EOF)
        Assert.Equal(2, xCount)
    End Sub

    <Fact>
    Public Sub UnreachableDatabaseLeavesIsOpenFalseAndExecuteLogsNoRows()
        ' Port 1 with a 2-second timeout makes the open fail quickly, and the constructor catches
        ' it.
        Dim xFC As New FitsConnection("Host=localhost;Port=1;Username=acds;Password=acds;Database=acds_test;Timeout=2")
        Assert.False(xFC.IsOpen)
        Assert.False(New FitsConnection("not a connection string").IsOpen)
        ' With no open connection Execute catches the error, logs to ACDS.log in the test folder
        ' and gives an empty recordset.
        Assert.True(xFC.Execute("select 1").EOF)
        Assert.Contains("FitsConnection.Execute", IO.File.ReadAllText(IO.Path.Combine(mDir, "ACDS.log")))
    End Sub
End Class
