' Stand-in for Binarymission's BinarySuperToolTip (WinFormControls.ToolTips) and BinaryPointTip
' (WinFormControls): plain ToolTips. A super tool tip's body text is shown as the control's tip;
' its other per-control settings and the point tip's looks have no effect.
Namespace Binarymission.WinFormControls.ToolTips

    Public Enum DrawingStyle
        SolidColor
    End Enum

    Public Enum ColorScheme
        ToolTipText
    End Enum

    Public Class BinarySuperToolTip
        Inherits ToolTip

        Public Sub SetBinarySuperToolTipBodyText(control As Control, text As String)
            SetToolTip(control, text)
        End Sub

        Public Sub SetBinarySuperToolTipBackgroundDrawingGradientEndColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipBackgroundDrawingGradientStartColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipBackgroundDrawingSolidColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipBackgroundDrawingStyle(control As Control, value As DrawingStyle)
        End Sub
        Public Sub SetBinarySuperToolTipBodyFooterSeparatingLineDepth(control As Control, value As Single)
        End Sub
        Public Sub SetBinarySuperToolTipBodyImageTransparencyColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipBodyTextFont(control As Control, value As Font)
        End Sub
        Public Sub SetBinarySuperToolTipBodyTextForeColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipBorderColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipBorderColourAroundImage(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipBuiltInColorScheme(control As Control, value As ColorScheme)
        End Sub
        Public Sub SetBinarySuperToolTipCustomSize(control As Control, value As Size)
        End Sub
        Public Sub SetBinarySuperToolTipDrawBorder(control As Control, value As Boolean)
        End Sub
        Public Sub SetBinarySuperToolTipDrawBorderAroundBodyImage(control As Control, value As Boolean)
        End Sub
        Public Sub SetBinarySuperToolTipDrawFooterIcon(control As Control, value As Boolean)
        End Sub
        Public Sub SetBinarySuperToolTipDrawLineSeparatingBodyAndFooterArea(control As Control, value As Boolean)
        End Sub
        Public Sub SetBinarySuperToolTipDrawTitleIcon(control As Control, value As Boolean)
        End Sub
        Public Sub SetBinarySuperToolTipFooterTextFont(control As Control, value As Font)
        End Sub
        Public Sub SetBinarySuperToolTipFooterTextForeColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipGradientDrawingOrientationAngle(control As Control, value As Single)
        End Sub
        Public Sub SetBinarySuperToolTipLineColorOnTopOfFooterArea(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipTitleTextFont(control As Control, value As Font)
        End Sub
        Public Sub SetBinarySuperToolTipTitleTextForeColor(control As Control, value As Color)
        End Sub
        Public Sub SetBinarySuperToolTipUseCustomSizing(control As Control, value As Boolean)
        End Sub
    End Class

End Namespace

Namespace Binarymission.WinFormControls

    Public Class BinaryPointTip
        Inherits ToolTip

        Public Sub New(container As IContainer)
            MyBase.New(container)
        End Sub

        Public Property AutomaticMultiLineSupport As Boolean
        Public Property BalloonEdgeCurveFactor As Integer
        Public Property BorderColor As Color
        Public Property CustomWidth As Integer
        Public Property Image As Image
        ''' <summary>
        ''' PointTipText is only stored in this stub and nothing passes it to the inherited ToolTip,
        ''' so it is never shown, whereas the Binarymission point tip displays its text.
        ''' </summary>
        Public Property PointTipText As String
        Public Property ShadowOffset As Point
        Public Property ShowDelay As Single
        Public Property TextForeColor As Color
        Public Property TitleForeColor As Color
        Public Property TitleWillBeBold As Boolean
        Public Property TitleWillBeUnderlined As Boolean
        Public Property ToolTipTextFont As Font
    End Class

End Namespace
