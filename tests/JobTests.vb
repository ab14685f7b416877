''' <summary>
''' One test a job, through the forms as the program builds them.
''' </summary>
Public Class JobTests
    Inherits TestDb

    ''' <summary>
    ''' A1 cooking, B1 ready, C1 collected.
    ''' </summary>
    Private Sub AddOneOfEach()
        ' Orders use the storeid strings that the Control test below shows in the cooking, ready
        ' and take columns.
        AddOrder("A1")
        AddOrder("B1", "可取餐")
        AddOrder("C1", "已取餐")
    End Sub

    <Fact>
    Public Sub ControlShowsEachColumnFromOrderH()
        AddOneOfEach()
        Using xForm As New fmControl
            xForm.Show()
            ' The columns are filled only by the tick's scan, so each test ticks before reading
            ' captions.
            Tick(xForm.Timer1)
            Assert.Equal({"A1", "B1", "C1"}, {xForm.cmdCooking01.Text, xForm.cmdReady01.Text, xForm.cmdTake01.Text})
            Assert.True(xForm.cmdCooking01.Visible)
            Assert.False(xForm.cmdCooking02.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ControlTapMovesOrderOn()
        AddOneOfEach()
        Using xForm As New fmControl
            xForm.Show()
            Tick(xForm.Timer1)
            ' One tap in each column, checked below: the cooking order gets 可取餐, the ready order
            ' gets 已取餐, and the taken order goes back to 可取餐.
            Tap(xForm.cmdCooking01)
            Tap(xForm.cmdReady01)
            Tap(xForm.cmdTake01)
            Assert.Equal({"可取餐", "已取餐", "可取餐"}, {StoreIdOf("A1"), StoreIdOf("B1"), StoreIdOf("C1")})
            Assert.False(xForm.cmdCooking01.Visible)
            ' After the taps the timer must be running again.
            Assert.True(xForm.Timer1.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DisplayShowsCookingAndReady()
        AddOneOfEach()
        Using xForm As New fmDisplay
            xForm.Show()
            Tick(xForm.Timer1)
            Assert.Equal({"A1", "B1"}, {xForm.lblCooking01.Text, xForm.lblReady01.Text})
            ' There is one order per column, so each second label stays hidden.
            Assert.False(xForm.lblCooking02.Visible Or xForm.lblReady02.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DemoTapsMoveSampleOrdersWithoutDatabase()
        ' With no connection, any database use in demo mode would fail this test.
        goFC = Nothing
        ACDS.My.Application.Demo = True
        ACDS.My.Application.CookingOrders.Clear()
        ACDS.My.Application.ReadyOrders.Clear()
        ACDS.My.Application.TakeOrders.Clear()
        ACDS.My.Application.CookingOrders.AddRange({"T1", "T2"})
        Using xForm As New fmControl, xDisplay As New fmDisplay
            ' T1 is tapped from cooking to ready, then from ready to take, then from take back to
            ' ready. That leaves T2 cooking and T1 ready for the display's tick.
            Tick(xForm.Timer1)
            Tap(xForm.cmdCooking01)
            Tick(xForm.Timer1)
            Tap(xForm.cmdReady01)
            Assert.Equal({"T2"}, ACDS.My.Application.CookingOrders)
            Assert.Empty(ACDS.My.Application.ReadyOrders)
            Assert.Equal({"T1"}, ACDS.My.Application.TakeOrders)
            Tick(xForm.Timer1)
            Tap(xForm.cmdTake01)
            Tick(xDisplay.Timer1)
            Assert.Equal({"T2", "T1"}, {xDisplay.lblCooking01.Text, xDisplay.lblReady01.Text})
        End Using
    End Sub
End Class
