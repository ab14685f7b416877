Option Compare Text
''' <summary>
''' The rows of one query, read whole. Values are kept as text, NULL as ""; field names match
''' without regard to case.
''' </summary>
Public Class FitsRS
    Implements IRecordSetBase

    ''' <summary>
    ''' Both arrays start empty, so a recordset built from Nothing has FieldCount 0. Because mRows
    ''' is also empty, EOF and IsNull are both True at once.
    ''' </summary>
    Private mNames As String() = {}
    Private mTypes As Type() = {}
    Private mRows As New List(Of String())
    ''' <summary>
    ''' Index of the current row, starting at 0, so the first row is current without a MoveFirst
    ''' call. The value mRows.Count means past the last row, which is how EOF is defined.
    ''' </summary>
    Private mPos As Integer

    ''' <summary>
    ''' Reads every row of pReader; Nothing gives a recordset with no fields and no rows.
    ''' </summary>
    Friend Sub New(ByVal pReader As Data.Common.DbDataReader)
        Dim xI As Integer, xRow As String()
        If pReader Is Nothing Then Return
        ' With zero fields the upper bound is -1, which ReDim turns into empty arrays.
        ReDim mNames(pReader.FieldCount - 1)
        ReDim mTypes(pReader.FieldCount - 1)
        For xI = 0 To pReader.FieldCount - 1
            mNames(xI) = pReader.GetName(xI)
            mTypes(xI) = pReader.GetFieldType(xI)
        Next
        ' Every row is copied here, so the reader can be disposed as soon as the constructor
        ' returns, as Execute does. Convert.ToString gives the text, so a count(*) of 2 reads back
        ' as "2".
        Do While pReader.Read()
            ReDim xRow(pReader.FieldCount - 1)
            For xI = 0 To xRow.Length - 1
                xRow(xI) = If(pReader.IsDBNull(xI), "", Convert.ToString(pReader.GetValue(xI)))
            Next
            mRows.Add(xRow)
        Loop
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Integer) As String Implements IRecordSetBase.Item
        Get
            ' Reading at EOF, or with an Index past the last field, throws, so callers must check
            ' EOF first.
            Return mRows(mPos)(Index)
        End Get
    End Property

    Default Public ReadOnly Property Item(ByVal FieldName As String) As String Implements IRecordSetBase.Item
        Get
            ' Names compare case-insensitively through IndexOf. An unknown name gives -1, which
            ' the Integer Item cannot index.
            Return Item(IndexOf(FieldName))
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean Implements IRecordSetBase.EOF
        Get
            Return mPos >= mRows.Count
        End Get
    End Property

    Public Function MoveNext() As Boolean Implements IRecordSetBase.MoveNext
        ' Position stops at mRows.Count. With 2 rows, calls from 0 return True (now at 1), then
        ' False (at 2), then stay at 2 and keep returning False.
        If mPos < mRows.Count Then mPos += 1
        Return Not EOF
    End Function

    Public Function MovePrevious() As Boolean Implements IRecordSetBase.MovePrevious
        ' From EOF this steps back onto the last row. It returns False, without moving, only at
        ' the first row.
        If mPos = 0 Then Return False
        mPos -= 1
        Return True
    End Function

    Public Function MoveLast() As Boolean Implements IRecordSetBase.MoveLast
        ' Max keeps the position at 0 on an empty set, so EOF is True and the result is False.
        ' With 3 rows the position becomes 2.
        mPos = Math.Max(mRows.Count - 1, 0)
        Return Not EOF
    End Function

    Public Function MoveFirst() As Boolean Implements IRecordSetBase.MoveFirst
        mPos = 0
        Return Not EOF
    End Function

    Public ReadOnly Property FieldCount As Integer Implements IRecordSetBase.FieldCount
        Get
            Return mNames.Length
        End Get
    End Property

    Public ReadOnly Property DataType(ByVal Index As Integer) As FitsDataType Implements IRecordSetBase.DataType
        Get
            ' The TypeCode range SByte..Decimal covers every integer type plus Single, Double and
            ' Decimal. So int4 (Int32) is Numeric, while Boolean falls to Unknown.
            Select Case Type.GetTypeCode(mTypes(Index))
                Case TypeCode.SByte To TypeCode.Decimal
                    Return FitsDataType.Numeric
                Case TypeCode.DateTime
                    Return FitsDataType.DateTime
                Case TypeCode.String, TypeCode.Char
                    Return FitsDataType.Text
                Case Else
                    Return FitsDataType.Unknown
            End Select
        End Get
    End Property

    ''' <summary>
    ''' The field's position, -1 for an unknown name.
    ''' </summary>
    Public ReadOnly Property IndexOf(ByVal psFieldName As String) As Integer Implements IRecordSetBase.IndexOf
        Get
            ' Option Compare Text makes = ignore case, so "N" finds "n". FindIndex returns the
            ' first match when names repeat, and -1 when there is no match.
            Return Array.FindIndex(mNames, Function(x) x = psFieldName)
        End Get
    End Property

    ''' <summary>
    ''' True when the query gave no rows.
    ''' </summary>
    Public ReadOnly Property IsNull As Boolean Implements IRecordSetBase.IsNull
        Get
            ' Depends only on the row count, not on the current position.
            Return mRows.Count = 0
        End Get
    End Property

    Public Function WriteToFile(ByVal psFileName As String, Optional ByVal psTableName As String = "", Optional ByVal pbAppend As Boolean = False, Optional ByVal pbQuot As Boolean = True, Optional ByVal psSeparator As String = ",") As Boolean Implements IRecordSetBase.WriteToFile
        Return WriteToFile(psFileName, Text.Encoding.Default, psTableName, pbAppend, pbQuot, psSeparator)
    End Function

    ''' <summary>
    ''' Writes psTableName, when given, as the first line and then a line for each row.
    ''' </summary>
    Public Function WriteToFile(ByVal psFileName As String, ByVal pEncoding As System.Text.Encoding, Optional ByVal psTableName As String = "", Optional ByVal pbAppend As Boolean = False, Optional ByVal pbQuot As Boolean = True, Optional ByVal psSeparator As String = ",") As Boolean Implements IRecordSetBase.WriteToFile
        Try
            ' A False pbAppend replaces the file. On append, the table-name line is written again
            ' before the new rows.
            Using xWriter As New IO.StreamWriter(psFileName, pbAppend, pEncoding)
                If psTableName <> "" Then xWriter.WriteLine(psTableName)
                For Each xRow As String() In mRows
                    ' Writes every row in read order, whatever the current position, with no line
                    ' of field names.
                    xWriter.WriteLine(LineOf(xRow, pbQuot, psSeparator))
                Next
            End Using
            Return True
        Catch
            ' Any failure to open or write is logged and reported as False, not raised.
            ErrorProc("FitsRS.WriteToFile")
            Return False
        End Try
    End Function

    Public Function WriteToLine(Optional ByVal pbQuot As Boolean = True, Optional ByVal psSeparator As String = ",") As String Implements IRecordSetBase.WriteToLine
        ' Only the current row is written, so the position must not be at EOF.
        Return LineOf(mRows(mPos), pbQuot, psSeparator)
    End Function

    Public Function WriteToCSV(ByVal psFileName As String, Optional ByVal psTableName As String = "", Optional ByVal pbAppend As Boolean = False) As Boolean Implements IRecordSetBase.WriteToCSV
        ' Uses quoting, a comma separator and Encoding.Default, the defaults of the shorter
        ' overload.
        Return WriteToFile(psFileName, psTableName, pbAppend)
    End Function

    Private Function LineOf(ByVal pRow As String(), ByVal pbQuot As Boolean, ByVal psSeparator As String) As String
        Dim xQuot As String = If(pbQuot, """", "")
        ' The row {"A1", "", "5"} gives "A1","","5" with quoting and A1,,5 without.
        Return xQuot & Join(pRow, xQuot & psSeparator & xQuot) & xQuot
    End Function
End Class
