' Fills three on-screen lists of order buttons or labels, for orders that are cooking, ready, and
' taken, from unclosed rows of OrderH, or places a caller-supplied list of order strings on
' controls. Each list is first cleared and hidden by InitControlList, then filled in query order
' until either the rows or the controls run out. Option Compare Text makes string comparisons such
' as the gvCustApp check and the empty-Remark test ignore case.
Option Compare Text
Module bmACDS
    ''' <summary>
    ''' The take list is optional; when it is omitted, only the cooking and ready lists are
    ''' refreshed.
    ''' </summary>
    Sub ScanOrder(pCookingControls As List(Of Control), pReadyControls As List(Of Control), Optional pTakeControls As List(Of Control) = Nothing)
        On Error GoTo ErrHandle
        Dim xRS As FitsRS
        Dim xI As Integer
        Dim xTblName As String, xTblSeq As Integer, xRemark As String

        'cooking
        InitControlList(pCookingControls)
        '使用桌號的店家，bmBK3的設定使用
        '在api order時，必須將桌號存到此欄位
        goFC.SQL = "Select OrderPID, TblName, TblSeq, Remark from OrderH " &
                   " where storeid <> '可取餐' " &
                   "    and storeid <> '已取餐' " &
                   "    and opdate is null" &
                   "    and billtime = '' " &
                   " order by rno "
        xRS = goFC.Execute()

        ' xI indexes both the current row and the control that receives it, so the first row lands
        ' on control 0.
        xI = 0
        Do While Not xRS.EOF
            xTblName = xRS("TblName")
            xTblSeq = xRS("TblSeq")
            xRemark = xRS("Remark")
            ' For LY9Y the label is the table name plus a sequence: with TblName "A" and TblSeq 7
            ' and an empty Remark it gives "A007", and with Remark "X12345" it gives "A345".
            If gvCustApp = "LY9Y" Then
                If xRemark = "" Then
                    pCookingControls(xI).Text = xTblName & Format(xTblSeq, "000")
                Else
                    pCookingControls(xI).Text = xTblName & Right(xRemark, 3)
                End If
            Else
                pCookingControls(xI).Text = xRS("OrderPID")
            End If
            pCookingControls(xI).Visible = True
            pCookingControls(xI).Tag = ""
            ' Stopping here before MoveNext means rows beyond the last control are never shown.
            If xI >= pCookingControls.Count - 1 Then Exit Do
            xI += 1
            xRS.MoveNext()
        Loop


        'ready
        InitControlList(pReadyControls)
        ' Ready orders are those whose storeid is exactly '可取餐', still without opdate or billtime,
        ' in rno order.
        goFC.SQL = "Select OrderPID, TblName, TblSeq, Remark from OrderH " &
                   " where storeid = '可取餐'" &
                   "    and opdate is null" &
                   "    and billtime = '' " &
                   " order by rno "
        xRS = goFC.Execute()
        xI = 0
        Do While Not xRS.EOF
            xTblName = xRS("TblName")
            xTblSeq = xRS("TblSeq")
            xRemark = xRS("Remark")
            If gvCustApp = "LY9Y" Then
                If xRemark = "" Then
                    pReadyControls(xI).Text = xTblName & Format(xTblSeq, "000")
                Else
                    pReadyControls(xI).Text = xTblName & Right(xRemark, 3)
                End If
            Else
                pReadyControls(xI).Text = xRS("OrderPID")
            End If
            pReadyControls(xI).Visible = True
            ' The Tag carries the status of the list the control belongs to, so a handler can tell
            ' a ready control from a cooking one, whose Tag is empty.
            pReadyControls(xI).Tag = "可取餐"
            If xI >= pReadyControls.Count - 1 Then Exit Do
            xI += 1
            xRS.MoveNext()
        Loop


        If pTakeControls IsNot Nothing Then
            'take
            InitControlList(pTakeControls)
            ' Unlike the other two queries, this one has no billtime filter and sorts by upddate
            ' descending, so the most recently updated taken orders fill the first controls.
            goFC.SQL = "Select OrderPID, TblName, TblSeq, Remark from OrderH " &
                       " where storeid = '已取餐'" &
                       "    and opdate is null " &
                       " order by upddate desc "
            xRS = goFC.Execute()
            xI = 0
            Do While Not xRS.EOF
                xTblName = xRS("TblName")
                xTblSeq = xRS("TblSeq")
                xRemark = xRS("Remark")
                If gvCustApp = "LY9Y" Then
                    If xRemark = "" Then
                        pTakeControls(xI).Text = xTblName & Format(xTblSeq, "000")
                    Else
                        pTakeControls(xI).Text = xTblName & Right(xRemark, 3)
                    End If
                Else
                    pTakeControls(xI).Text = xRS("OrderPID")
                End If
                pTakeControls(xI).Visible = True
                pTakeControls(xI).Tag = "已取餐"
                If xI >= pTakeControls.Count - 1 Then Exit Do
                xI += 1
                xRS.MoveNext()
            Loop
        End If

        ' Lets the form repaint the updated controls before returning.
        DoEvents()
        On Error Resume Next
        Exit Sub
' ErrorProc records the failure, and Resume Next continues with the statement after the one that
' failed, so one bad row or control does not abort the refresh.
ErrHandle:
        ErrorProc("bmACDS.ScanOrder")
        Resume Next
    End Sub

    ''' <summary>
    ''' When there are more controls than orders, the extra controls stay blank and hidden from the
    ''' reset at the start.
    ''' </summary>
    Sub DisplayControls(pControls As List(Of Control), pOrders As List(Of String))
        On Error GoTo ErrHandle
        Dim xCtl As Control
        Dim xI As Integer
        InitControlList(pControls)
        For xI = 0 To pControls.Count - 1
            xCtl = pControls(xI)
            If xI > pOrders.Count - 1 Then Exit For
            xCtl.Text = pOrders(xI)
            xCtl.Visible = True
            DoEvents()
        Next
        On Error Resume Next
        Exit Sub
ErrHandle:
        ErrorProc("bmACDS.DisplayButtons")
        Resume Next
    End Sub

    ''' <summary>
    ''' Blanks and hides every control, so the fill routines only need to set the controls that get
    ''' data.
    ''' </summary>
    Sub InitControlList(pList As List(Of Control))
        On Error GoTo ErrHandle
        Dim xCtl As Control
        For Each xCtl In pList
            xCtl.Text = ""
            xCtl.Visible = False
        Next
        On Error Resume Next
        Exit Sub
ErrHandle:
        ErrorProc("bmACDS.InitButtonList")
        Resume Next
    End Sub
End Module
