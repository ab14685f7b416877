Option Compare Text
''' <summary>
''' Settings of the stores that show table numbers instead of OrderPID.
''' </summary>
Module bmBK3
    ''' <summary>
    ''' The customer's application; LY9Y shows table numbers.
    ''' </summary>
    Public gvCustApp As String = ""

    Sub initBK3()
        gvCustApp = getIni("CustApp")
    End Sub
End Module
