' Stand-in for the printing types of the commercial DevExpress XtraReports engine: only what the
' report's layout uses.
Namespace DevExpress.XtraPrinting

    ''' <summary>Space inside a control. The plain HTML print draws no padding, so it keeps none.</summary>
    Public Structure PaddingInfo
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
        End Sub
    End Structure

    Public Enum TextAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomRight
    End Enum

    <Flags>
    Public Enum BorderSide
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = Left Or Top Or Right Or Bottom
    End Enum

End Namespace
