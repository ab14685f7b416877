Option Compare Text
Namespace My
    
    Partial Friend Class MyApplication
        
        Public Demo As Boolean = False
        Public TakeOrders As New List(Of String)
        Public CookingOrders As New List(Of String)
        Public ReadyOrders As New List(Of String)
        
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            On Error GoTo ErrHandle
            Dim xC As String
            InitGlobal("", App.Path)
            Demo = (getIni("Demo") = "Y")

            If Demo Then
                CookingOrders.Add("Table01-2")
                CookingOrders.Add("Table02-2")
                CookingOrders.Add("Table03-2")
                CookingOrders.Add("Table04-2")
                CookingOrders.Add("Table05-2")

                ReadyOrders.Add("Table01-1")
                ReadyOrders.Add("Table02-1")
                ReadyOrders.Add("Table03-1")
                ReadyOrders.Add("Table04-1")

            Else
                xC = getIni("GCNT")
                If xC = "" Then
                    frmMsg.ShowMsg(_T("未設定連線字串,無法作業"))
                    End
                End If

                goFC = New FitsConnection(xC)
                If Not goFC.IsOpen Then
                    frmMsg.ShowMsg(_T("無法連接到資料庫,請檢查"))
                    End
                End If
            End If


            Select Case UCase(getIni("Mode"))
                Case "C"
                    Application.MainForm = fmControl
                Case Else
                    Application.MainForm = fmDisplay
            End Select

            On Error Resume Next

            Exit Sub
ErrHandle:
            ErrorProc("MyApplication_Startup")
            Resume Next
        End Sub

    End Class
End Namespace
