' Plain stand-in for the report library's printing types (DevExpress.XtraPrinting): only what the
' report's designer file sets. Nothing is drawn with them.
Namespace DevExpress.XtraPrinting

    <Flags()>
    Public Enum BorderSide
        None = 0
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum TextAlignment
        TopLeft
        MiddleLeft
        MiddleCenter
        MiddleRight
    End Enum

    Public Class PaddingInfo
        Public ReadOnly Left, Right, Top, Bottom As Integer
        Public ReadOnly Dpi As Single

        Public Sub New(ByVal left As Integer, ByVal right As Integer, ByVal top As Integer, ByVal bottom As Integer, ByVal dpi As Single)
            Me.Left = left : Me.Right = right : Me.Top = top : Me.Bottom = bottom : Me.Dpi = dpi
        End Sub
    End Class

End Namespace
