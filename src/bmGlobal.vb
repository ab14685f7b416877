Option Compare Text
''' <summary>
''' The program's folder, as App.Path gives it.
''' </summary>
Friend NotInheritable Class App
    Public Shared ReadOnly Property Path As String
        Get
            Return My.Application.Info.DirectoryPath
        End Get
    End Property
End Class

Module bmGlobal
    Private mPath As String = ""
    Private mIniName As String = "ACDS.ini"

    ''' <summary>
    ''' Keeps the folder where getIni reads the ini and ErrorProc writes ACDS.log; an empty
    ''' psIniName keeps the default ACDS.ini.
    ''' </summary>
    Sub InitGlobal(ByVal psIniName As String, ByVal psPath As String)
        mPath = psPath
        If psIniName <> "" Then mIniName = psIniName
    End Sub

    ''' <summary>
    ''' The value of the line KEY=value in the ini, "" when the key or the file is missing.
    ''' </summary>
    Function getIni(ByVal psKey As String) As String
        Dim xFile As String = IO.Path.Combine(mPath, mIniName)
        Dim xLine As String, xI As Integer
        If Not IO.File.Exists(xFile) Then Return ""
        For Each xLine In IO.File.ReadAllLines(xFile)
            xI = InStr(xLine, "=")
            If xI > 0 AndAlso Trim(Left(xLine, xI - 1)) = psKey Then Return Trim(Mid(xLine, xI + 1))
        Next
        Return ""
    End Function

    ''' <summary>
    ''' The program's text in its one language.
    ''' </summary>
    Function _T(ByVal psText As String) As String
        Return psText
    End Function

    ''' <summary>
    ''' Appends the current error to ACDS.log; the caller's Resume goes on as written.
    ''' </summary>
    Sub ErrorProc(ByVal psProcName As String)
        IO.File.AppendAllText(IO.Path.Combine(mPath, "ACDS.log"),
            Format(Now, "yyyy/MM/dd HH:mm:ss") & vbTab & psProcName & vbTab & Err.Number & vbTab & Err.Description & vbCrLf)
    End Sub

    Sub DoEvents()
        System.Windows.Forms.Application.DoEvents()
    End Sub
End Module
