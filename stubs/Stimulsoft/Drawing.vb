' Stand-in for the reporting engine's drawing values. A renderer is not rebuilt here: these
' only carry what the reports set, and the stand-in renderer reads the places and alignments.
Namespace Base.Drawing

    Public Structure RectangleD
        Public X As Double
        Public Y As Double
        Public Width As Double
        Public Height As Double

        Public Sub New(ByVal x As Double, ByVal y As Double, ByVal width As Double, ByVal height As Double)
            Me.X = x
            Me.Y = y
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Structure SizeD
        ''' <summary>
        ''' Width and height are dropped here, unlike the engine's SizeD, which keeps them.
        ''' </summary>
        Public Sub New(ByVal width As Double, ByVal height As Double)
        End Sub
    End Structure

    Public Enum StiBorderSides
        None = 0
        Top = 2
        Bottom = 8
    End Enum

    Public Enum StiPenStyle
        Solid
        Dash
        Dot
        [Double]
        None
    End Enum

    Public Enum StiTextHorAlignment
        Left
        Center
        Right
    End Enum

    Public Enum StiVertAlignment
        Center
    End Enum

    Public MustInherit Class StiBrush
    End Class

    Public Class StiSolidBrush
        Inherits StiBrush

        Public Sub New(ByVal color As System.Drawing.Color)
        End Sub
    End Class

    Public Class StiBorder
        ''' <summary>
        ''' Every argument is dropped here, unlike the engine's StiBorder, which keeps them.
        ''' </summary>
        Public Sub New(ByVal side As StiBorderSides, ByVal color As System.Drawing.Color, ByVal size As Double, ByVal style As StiPenStyle, ByVal dropShadow As Boolean, ByVal shadowSize As Double, ByVal shadowBrush As StiBrush)
        End Sub
    End Class

    Public Class StiTextOptions
        Public Sub New(ByVal rightToLeft As Boolean, ByVal lineLimit As Boolean, ByVal wordWrap As Boolean, ByVal angle As Single, ByVal hotkeyPrefix As System.Drawing.Text.HotkeyPrefix, ByVal trimming As System.Drawing.StringTrimming)
        End Sub
    End Class

End Namespace
