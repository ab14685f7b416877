Option Compare Text

Public Class frmMsg

    ''' <summary>
    ''' Shows psMsg in a modal box until OK is pressed.
    ''' </summary>
    Public Shared Sub ShowMsg(ByVal psMsg As String)
        Using xForm As New frmMsg
            xForm.lblMsg.Text = psMsg
            xForm.ShowDialog()
        End Using
    End Sub

End Class
