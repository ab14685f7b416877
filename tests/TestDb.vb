''' <summary>
''' Puts the program in a known state for each test: its folder (ini and log) is a new temporary
''' one, goFC is open on the test database (ACDS_TEST_DB, else the one setup.sh makes) and OrderH
''' is empty. The tests share that state, so they run one at a time.
''' </summary>
<Collection("ACDS")>
Public MustInherit Class TestDb
    Private Shared ReadOnly mConnect As String = If(Environment.GetEnvironmentVariable("ACDS_TEST_DB"),
        "Host=localhost;Username=acds;Password=acds;Database=acds_test")
    Protected ReadOnly mDir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(mDir)
        InitGlobal("", mDir)
        gvCustApp = ""
        ACDS.My.Application.Demo = False
        goFC = New FitsConnection(mConnect)
        Assert.True(goFC.IsOpen)
        goFC.Execute("truncate OrderH restart identity")
    End Sub

    Protected Sub AddOrder(psOrderPID As String, Optional psStoreId As String = "", Optional piTblSeq As Integer = 0,
                           Optional psRemark As String = Nothing)
        Using xConn As New Npgsql.NpgsqlConnection(mConnect),
              xCmd As New Npgsql.NpgsqlCommand("insert into OrderH (OrderPID, TblName, TblSeq, Remark, storeid) values (@p, 'T', @s, @r, @st)", xConn)
            xConn.Open()
            xCmd.Parameters.AddWithValue("p", psOrderPID)
            xCmd.Parameters.AddWithValue("s", piTblSeq)
            xCmd.Parameters.AddWithValue("r", If(psRemark, CObj(DBNull.Value)))
            xCmd.Parameters.AddWithValue("st", psStoreId)
            xCmd.ExecuteNonQuery()
        End Using
    End Sub

    Protected Function StoreIdOf(psOrderPID As String) As String
        Using xConn As New Npgsql.NpgsqlConnection(mConnect),
              xCmd As New Npgsql.NpgsqlCommand("select storeid from OrderH where OrderPID = @p", xConn)
            xConn.Open()
            xCmd.Parameters.AddWithValue("p", psOrderPID)
            Return xCmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Raises the form's Timer1 tick, as its timer does every second.
    ''' </summary>
    Protected Shared Sub Tick(pTimer As Timer)
        GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pTimer, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' A tap on the control, as the user's click raises it.
    ''' </summary>
    Protected Shared Sub Tap(pControl As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pControl, {EventArgs.Empty})
    End Sub
End Class
