Option Compare Text

Public Class fmDisplay
    Private mCookingLabelList As New List(Of Control)
    Private mReadyLabelList As New List(Of Control)

    Public Sub New()

        ' 設計工具需要此呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
        bmBK3.initBK3()
        ' Labels are added 01 to 10, which matches their top-to-bottom placement in each panel.
        mCookingLabelList.AddRange({lblCooking01, lblCooking02, lblCooking03, lblCooking04, lblCooking05,
                                    lblCooking06, lblCooking07, lblCooking08, lblCooking09, lblCooking10})
        mReadyLabelList.AddRange({lblReady01, lblReady02, lblReady03, lblReady04, lblReady05,
                                  lblReady06, lblReady07, lblReady08, lblReady09, lblReady10})
        bmACDS.InitControlList(mCookingLabelList)
        bmACDS.InitControlList(mReadyLabelList)
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        On Error GoTo ErrorHandler
        ' The timer is off during the scan so a slow database read cannot overlap the next tick.
        Timer1.Enabled = False

        If My.Application.Demo Then
            DisplayControls(mCookingLabelList, My.Application.CookingOrders)
            DisplayControls(mReadyLabelList, My.Application.ReadyOrders)
        Else
            bmACDS.ScanOrder(mCookingLabelList, mReadyLabelList)
        End If

LabExit:
        On Error Resume Next
        Timer1.Enabled = True
        Exit Sub
ErrorHandler:
        Call ErrorProc("fmDisplay.Timer1_Tick")
        Resume LabExit
    End Sub
End Class
