' Stand-in for ComponentOne's C1SizerLight, which no package registry here serves. It keeps the
' members that ACDS calls: at EndInit it records the control's client size and every child's
' bounds and font size; when the control is resized it scales them by the new size over the old.
Public Class C1SizerLight
    Inherits Component
    Implements ISupportInitialize

    Private mControl As Control
    Private mSize As Size
    Private mBounds As New Dictionary(Of Control, Rectangle)
    Private mFontSizes As New Dictionary(Of Control, Single)

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Sub SetAutoResize(ByVal control As Control, ByVal value As Boolean)
        If mControl IsNot Nothing Then RemoveHandler mControl.Resize, AddressOf Control_Resize
        mControl = If(value, control, Nothing)
        If value Then AddHandler control.Resize, AddressOf Control_Resize
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
        If mControl Is Nothing Then Return
        mSize = mControl.ClientSize
        Record(mControl)
    End Sub

    Private Sub Record(ByVal parent As Control)
        For Each xChild As Control In parent.Controls
            mBounds(xChild) = xChild.Bounds
            mFontSizes(xChild) = xChild.Font.Size
            Record(xChild)
        Next
    End Sub

    Private Sub Control_Resize(ByVal sender As Object, ByVal e As EventArgs)
        Dim xNow As Size = mControl.ClientSize
        ' A minimized window has no client area to scale to.
        If mSize.Width = 0 OrElse mSize.Height = 0 OrElse xNow.Width = 0 OrElse xNow.Height = 0 Then Return
        Dim xW As Single = xNow.Width / mSize.Width, xH As Single = xNow.Height / mSize.Height
        mControl.SuspendLayout()
        For Each xPair As KeyValuePair(Of Control, Rectangle) In mBounds
            Dim xR As Rectangle = xPair.Value, xFont As Font = xPair.Key.Font
            xPair.Key.Bounds = New Rectangle(CInt(xR.X * xW), CInt(xR.Y * xH), CInt(xR.Width * xW), CInt(xR.Height * xH))
            xPair.Key.Font = New Font(xFont.FontFamily, mFontSizes(xPair.Key) * Math.Min(xW, xH), xFont.Style, xFont.Unit, xFont.GdiCharSet)
        Next
        mControl.ResumeLayout()
    End Sub
End Class
