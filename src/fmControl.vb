' Runs an order-status board with three rows of ten buttons for cooking, ready and taken orders.
' Clicking any button moves its order one step, and a timer then redraws every row. In demo mode
' the orders live in collections on My.Application; otherwise a click updates the orderh table and
' bmACDS.ScanOrder does the redraw. Option Compare Text makes the Select Case on button Tags
' ignore case.
Option Compare Text

Public Class fmControl
    Private Const Status_Ready As String = "可取餐"
    Private Const Status_Cooking As String = ""
    Private Const Status_Take As String = "已取餐"
    Private mCookingButtonList As New List(Of Control)
    Private mReadyButtonList As New List(Of Control)
    Private mTakeButtonList As New List(Of Control)

    Private Sub cmdExit_Click(sender As Object, e As EventArgs) Handles cmdExit.Click
        End
    End Sub

    Private Sub InitForm()

        On Error GoTo ErrorHandler
        ' Each list is filled in designer order, 01 to 10, and the shared code relies on that
        ' order for slot positions.
        mCookingButtonList.Add(cmdCooking01)
        mCookingButtonList.Add(cmdCooking02)
        mCookingButtonList.Add(cmdCooking03)
        mCookingButtonList.Add(cmdCooking04)
        mCookingButtonList.Add(cmdCooking05)
        mCookingButtonList.Add(cmdCooking06)
        mCookingButtonList.Add(cmdCooking07)
        mCookingButtonList.Add(cmdCooking08)
        mCookingButtonList.Add(cmdCooking09)
        mCookingButtonList.Add(cmdCooking10)

        mReadyButtonList.Add(cmdReady01)
        mReadyButtonList.Add(cmdReady02)
        mReadyButtonList.Add(cmdReady03)
        mReadyButtonList.Add(cmdReady04)
        mReadyButtonList.Add(cmdReady05)
        mReadyButtonList.Add(cmdReady06)
        mReadyButtonList.Add(cmdReady07)
        mReadyButtonList.Add(cmdReady08)
        mReadyButtonList.Add(cmdReady09)
        mReadyButtonList.Add(cmdReady10)

        mTakeButtonList.Add(cmdTake01)
        mTakeButtonList.Add(cmdTake02)
        mTakeButtonList.Add(cmdTake03)
        mTakeButtonList.Add(cmdTake04)
        mTakeButtonList.Add(cmdTake05)
        mTakeButtonList.Add(cmdTake06)
        mTakeButtonList.Add(cmdTake07)
        mTakeButtonList.Add(cmdTake08)
        mTakeButtonList.Add(cmdTake09)
        mTakeButtonList.Add(cmdTake10)

        ' The lists are handed to bmACDS before click handlers are attached. An error here sends
        ' control to ErrorProc, and any lists after that point stay unlinked.
        bmACDS.InitControlList(mCookingButtonList)
        bmACDS.InitControlList(mReadyButtonList)
        bmACDS.InitControlList(mTakeButtonList)

        ' All thirty buttons share one click handler, which works out the button's row from its
        ' Tag.
        LinkEvent(mCookingButtonList)
        LinkEvent(mReadyButtonList)
        LinkEvent(mTakeButtonList)

LabExit:
        On Error Resume Next
        Exit Sub
ErrorHandler:
        Call ErrorProc("fmControl.InitForm")
        Resume LabExit
    End Sub

    Sub LinkEvent(pList As List(Of Control))
        Dim mButton As Control
        For Each mButton In pList
            AddHandler mButton.Click, AddressOf cmdButton_Click
        Next
    End Sub

    Private Sub cmdButton_Click(sender As Object, e As EventArgs)
        On Error GoTo ErrorHandler
        ' The timer is paused so a Tick cannot redraw the buttons while this order is being moved.
        Timer1.Enabled = False

        Dim mButton As Button = TryCast(sender, Button)

        ' Ready and Take buttons carry Tags equal to Status_Ready and Status_Take in the
        ' designer. Cooking buttons have no Tag, so they fall to Case Else.
        Dim mState As String = mButton.Tag
        Dim mUpdStatus As String
        Dim mOrderPid As String = mButton.Text

        mUpdStatus = ""
        ' Ready goes to Take, and Take goes back to Ready. Any other Tag, such as a cooking
        ' button's, goes to Ready. For example, clicking a Ready button showing "A12" sets the
        ' status to Status_Take, and demo mode moves "A12" from ReadyOrders to TakeOrders.
        Select Case mState
            Case Status_Take
                mUpdStatus = Status_Ready
                If My.Application.Demo Then
                    My.Application.ReadyOrders.Add(mOrderPid)
                    My.Application.TakeOrders.Remove(mOrderPid)
                End If
            Case Status_Ready
                mUpdStatus = Status_Take
                If My.Application.Demo Then
                    My.Application.TakeOrders.Add(mOrderPid)
                    My.Application.ReadyOrders.Remove(mOrderPid)
                End If
            Case Else
                mUpdStatus = Status_Ready
                If My.Application.Demo Then
                    My.Application.ReadyOrders.Add(mOrderPid)
                    My.Application.CookingOrders.Remove(mOrderPid)
                End If
        End Select
        If Not My.Application.Demo Then
            With FitsDB.goFC
                ' The new status is written to the storeid column, and only for rows whose opdate
                ' is still null.
                .SQL = "update orderh set storeid = " & QuotStr(mUpdStatus, False) & _
                "  , upddate = " & FitsDB.goFC.GetDateString() & _
                "  where opdate is null and orderpid = " & QuotStr(mOrderPid, False)
                .Execute("", 0)
            End With
        End If

        ' The button is cleared and hidden right away, and the next Tick fills the rows again from
        ' the current data.
        mButton.Text = ""
        mButton.Visible = False

        DoEvents()
LabExit:
        On Error Resume Next
        ' The timer is re-enabled here on both the normal path and the error path.
        Timer1.Enabled = True
        Exit Sub
ErrorHandler:
        Call ErrorProc("fmControl.cmdButton_Click")
        Resume LabExit
    End Sub

    Public Sub New()

        ' 設計工具需要此呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        bmBK3.initBK3()
        Call InitForm()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error GoTo ErrorHandler
        ' The timer is stopped during the redraw so a slow refresh cannot overlap the next Tick.
        Timer1.Enabled = False


        If My.Application.Demo Then
            DisplayControls(mCookingButtonList, My.Application.CookingOrders)
            DisplayControls(mReadyButtonList, My.Application.ReadyOrders)
            DisplayControls(mTakeButtonList, My.Application.TakeOrders)
        Else
            bmACDS.ScanOrder(mCookingButtonList, mReadyButtonList, mTakeButtonList)
        End If


LabExit:
        On Error Resume Next
        Timer1.Enabled = True
        Exit Sub
ErrorHandler:
        Call ErrorProc("fmControl.Timer1_Tick")
        Resume LabExit
    End Sub
End Class
