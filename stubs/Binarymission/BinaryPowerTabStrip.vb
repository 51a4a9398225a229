' Stand-in for Binarymission's BinaryPowerTabStrip and BinaryPowerTabPage (WinFormControls.TabControls):
' a TabControl and its TabPages; switching tabs also raises the new page's TabPageChanged.
' Rendering, colour, drag-and-drop and close-button properties are kept and have no effect.
Namespace Binarymission.WinFormControls.TabControls

    Public Enum TabPagesRenderingLocation
        [Default]
        Top
        TopLeft
        TopOrRight
        RenderTabPagesAtTheBottomOfTheTabStrip
    End Enum

    Public Enum Styles
        Normal
        X_P
        WindowsXP
        WindowsXPRenderingFirstColor
        Style3
        BlueThemeHot
        Excel
        Opera
        Office2003Style
        Office2007
        MicrosoftOffice2007VistaStyleLight
    End Enum

    Public Class BinaryPowerTabStrip
        Inherits TabControl

        Public Event Scroll As ScrollEventHandler

        Public Property AutoScroll As Boolean
        Public Property CustomEndColor As Color
        Public Property CustomStartColor As Color
        Public Property DrawBorderAroundTabStrip As Boolean
        Public Property DrawTabPageOnTopOfEachOther As Boolean
        Public Property EmptySpaceLengthBeforeTheFirstTabPage As Integer
        Public Property EnableAutomaticUpdateOfTabPagesHeaderSize As Boolean
        Public Property EnableControlledLayoutRendering As Boolean
        Public Property EnableDragAndDropOfTabPages As Boolean
        Public Property EnableTabPageLevelCloseButtonRendering As Boolean
        Public Property ExtendedWindowsXPRenderingFirstColor As Color
        Public Property ExtendedWindowsXPRenderingSecondColor As Color
        Public Property IsBackgroundTransparant As Boolean
        Public Property KeepShowingTooltipEvenWhenMousePointerIsMoving As Boolean
        Public Property NewlyAddedPagesAreLocatedAtLeftCorner As Boolean
        Public Property PreventInvalidation As Boolean
        Public Property RenderFullTextForTabPageHeader As Boolean
        Public Property SelectedPageHeaderTextIsRenderedBold As Boolean
        Public Property ShowCloseWindowButton As Boolean
        Public Property ShowToolTip As Boolean
        Public Property TabPageBorderColor As Color
        Public Property TabPageCloseButtonMouseEnterColor As Color
        Public Property TabPageCloseButtonRectangleBorderColor As Color
        Public Property TabPageCloseButtonRectangleFillColor As Color
        Public Property TabPageCurrentSelectionIndicatorEndColor As Color
        Public Property TabPageCurrentSelectionIndicatorStartColor As Color
        Public Property TabPageHeaderDrawingGradientOrientation As Drawing2D.LinearGradientMode
        Public Property TabPageHeaderForeColor As Color
        Public Property TabPageHeaderHeight As Integer
        Public Property TabPageHeaderShowsSideBar As Boolean
        Public Property TabPageHeaderTextFontOverridesControlDefault As Boolean
        Public Property TabPageHeaderWidth As Integer
        Public Property TabPagesCloseButtonColor As Color
        Public Property TabPagesHaveGapBetweenThem As Boolean
        Public Property TabPageSideBarFillColor As Color
        Public Property TabPagesOverFlowMenuDropDownColor As Color
        Public Property TabPagesOverFlowMenuGlyphActiveRectangleBorderColor As Color
        Public Property TabPagesOverFlowMenuGlyphActiveRectangleFillColor As Color
        Public Property TabPagesRenderingLocation As TabPagesRenderingLocation
        Public Property TabRenderingStyle As Styles
        Public ReadOnly Property ToolTipConfiguration As New ToolTip
        Public Property UseTabCurrentSelectionIndicatorColor As Boolean

        Public Property SelectedTabPage As BinaryPowerTabPage
            Get
                Return TryCast(SelectedTab, BinaryPowerTabPage)
            End Get
            Set(value As BinaryPowerTabPage)
                SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            Dim page = SelectedTabPage
            If page IsNot Nothing Then page.RaiseTabPageChanged()
        End Sub
    End Class

    Public Class BinaryPowerTabPage
        Inherits TabPage

        Public Event TabPageChanged As EventHandler

        Public Property BorderColor As Color
        Public Property CustomEndColor As Color
        Public Property CustomStartColor As Color
        Public Property HeaderTextFont As Font
        Public Property Image As Image
        Public Property IsBackgroundTransparant As Boolean
        Public Property TabPageContentIsDirty As Boolean
        Public Property TabPageHeaderForeColor As Color
        Public Property TabPageSideBarFillColor As Color

        ''' <summary>True while this page is its strip's selected page; setting it to True selects it.</summary>
        Public Property CurrentlySelected As Boolean
            Get
                Dim strip = TryCast(Parent, TabControl)
                Return strip IsNot Nothing AndAlso strip.SelectedTab Is Me
            End Get
            Set(value As Boolean)
                Dim strip = TryCast(Parent, TabControl)
                If value AndAlso strip IsNot Nothing Then strip.SelectedTab = Me
            End Set
        End Property

        Friend Sub RaiseTabPageChanged()
            RaiseEvent TabPageChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
