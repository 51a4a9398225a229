' Stand-in for Binarymission's BinaryTextComboBox (WinFormControls.ComboBoxControls): a ComboBox
' that draws its own items when the designer sets an owner-draw mode; the multi-column drop-down,
' filter, grouping, animation and colour properties are kept and have no effect.
Namespace Binarymission.WinFormControls.ComboBoxControls

    Public Enum MultiColumnDroplistWindowAnimationStyle
        [Default]
        ByDefaultAccordingToOs
        Roll
        Blend
        Blend_from_center
        BottomToTop
        EaseOut
        SlideDown
        SlideHorVerAnimation
        SlideVerticalPositive
        AnimateSlideInRightAndBlend
        DrawControlSurfaceWhichCanBeAWindowDom
    End Enum

    Public Enum HeaderImageType
        DefaultImage
        DefaultHeaderImage
        Bitmap
        BitmapImage
        AssignedBitmap
        Image
        HorizontalImage
        Icon
        UseIcon
        RegularWindowFormIcon
    End Enum

    Public Enum DropDownWindowDisplayOrientation
        [Default]
        Auto
        Automatic
        SystemDetermined
        Bottom
        BottomLeft
        BottomRight
        RightBottom
        Center
        MoveDown
        FullScreenCoverage
        OrientationDownStartingFromLeft
        WindowExpandsEitherToTheLeftOrTheRight
    End Enum

    ''' <summary>Header and footer settings of the multi-column drop-down window.</summary>
    Public Class MultiColumnDropDownWindowConfiguration
        Public Property ColumnHeaderFont As Font
        Public Property ColumnHeaderForeColor As Color
        Public Property DrawFooter As Boolean
        Public Property FooterCaptionFont As Font
        Public Property FooterSurfaceHeight As Integer
        Public Property FooterText As String
        Public Property HeaderAndFooterTextForeColor As Color
        Public Property HeaderBitmap As Bitmap
        Public Property HeaderCaptionFont As Font
        Public Property HeaderControlRenderingEndColor As Color
        Public Property HeaderControlRenderingStartColor As Color
        Public Property HeaderIcon As Icon
        Public Property HeaderImageType As HeaderImageType
        Public Property HeaderSurfaceHeight As Integer
        Public Property HeaderText As String
        Public Property NoDataToDisplayMessageText As String
    End Class

    ''' <summary>Captions of the multi-column view's menus and filter window.</summary>
    Public Class MultiColumnViewUIElementsText
        Public Property ContextMenuItemEnableDataGroupingText As String
        Public Property ContextMenuItemEnableFilterOptionsText As String
        Public Property ContextMenuItemExportDataToCSV As String
        Public Property ContextMenuItemShowCommandBarText As String
        Public Property WindowComboBoxItemBuiltInFilter As String
        Public Property WindowComboBoxItemCustomExpression As String
        Public Property WindowComboBoxItemFilterOnThisColumn As String
        Public Property WindowItemEnableGrouping As String
        Public Property WindowItemFilterDataWhileTheUserTypesExpression As String
        Public Property WindowItemFilterExpression As String
        Public Property WindowItemFilterExpressionType As String
        Public Property WindowItemFilterExpressionTypeComboBoxTooltip As String
        Public Property WindowItemFilteringStatusPart As String
        Public Property WindowItemGroupOnThisColumn As String
        Public Property WindowItemHideFilterAndGroupingOptions As String
        Public Property WindowItemShowFilterAndGroupingOptions As String
        Public Property WindowItemUseFilterToRetrieveData As String
        Public Property WindowStatusBarCustomExpressionErrorMessage As String
        Public Property WindowTaskStatusMessageForCSVExportSuccessful As String
    End Class

    Public Class BinaryTextComboBox
        Inherits ComboBox

        Public Property AlphaBlendFactorForControlPainting As Integer
        Public Property AlphaBlendFactorForDropDownPressedColor As Integer
        Public Property AlphaBlendFactorForItemSelectionColor As Integer
        Public Property AlphaBlendingfactorForFilterAndGroupingPanelBackColor As Integer
        Public Property AnimateDropDownWindow As Boolean
        Public Property AutoComplete As Boolean
        Public Property AutoCompleteBasedOnCompleteMatchWithAnItemInTheList As Boolean
        Public Property AutoCompleteIsCaseSensitive As Boolean
        Public Property AutoCompleteStyleForMultiColumnModeIsMultiColumn As Boolean
        Public Property BusyIndicatorText As String
        Public Property ColumnsToDisplay As String()
        Public Property ColumnWidths As Integer()
        Public Property ComboBoxIsReadOnly As Boolean
        Public Property ControlArrowColor As Color
        Public Property CSVFileSaveAs As String
        Public Property CustomComparerImplementor As System.Collections.IComparer
        Public Property CustomControlBorderColor As Color
        Public Property CustomDropDownWindowLocationPoint As Point
        Public Property CustomPaintingColor As Color
        Public Property DataMember As String
        Public Property DataSourceViewCustomSortingExpression As String
        Public Property DesiredFilterColumn As Integer
        Public Property DrawTheControlBasedOnWindowsOS As Boolean
        Public Property DropDownWindowBackgroundColor As Color
        Public Property DropDownWindowDisplayOrientation As DropDownWindowDisplayOrientation
        Public Property DropStyleIsMultiColumn As Boolean
        Public Property EnableAlphaBlendingForFilterAndGroupingPanelBackColor As Boolean
        Public Property EnableDrawingHeaderFooterWhenInMultiColumnMode As Boolean
        Public Property EnforceItemsInList As Boolean
        Public Property FilterAndGroupingPanelBackColor As Color
        Public Property FilteringIsON As Boolean
        Public Property GroupItemsWhenInMultiColumnDisplayMode As Boolean
        Public Property GroupMultiColumnDisplayModeDataBasedOnThisColumn As Integer
        Public Property HeadersToDisplay As String()
        Public Property KeepBindingContextInSyncWithParent As Boolean
        Public Property KeepTheFilterAndGroupingViewsCollapsedAtStartUp As Boolean
        Public Property MultiColumnDropDownSize As Size
        Public ReadOnly Property MultiColumnDropDownWindowConfigurationData As New MultiColumnDropDownWindowConfiguration
        Public Property MultiColumnDropListBackColor As Color
        Public Property MultiColumnDropListFont As Font
        Public Property MultiColumnDropListForeColor As Color
        Public Property MultiColumnDropListGridLines As Boolean
        Public Property MultiColumnDropListHoverSelection As Boolean
        Public Property MultiColumnDroplistWindowAnimationStyle As MultiColumnDroplistWindowAnimationStyle
        Public Property MultiColumnDropListWindowIsResizable As Boolean
        Public Property MultiColumnViewBusyProcessingText As String
        Public Property MultiColumnViewNoDataFoundText As String
        Public Property MultiColumnViewSortingGlyphColor As Color
        Public ReadOnly Property MultiColumnViewUIElementsTextProvider As New MultiColumnViewUIElementsText
        Public Property SelectedIndexFromDropList As Integer
        Public Property ShouldAllowDragDropOfColumns As Boolean
        Public Property ShowBorderAlways As Boolean
        Public Property ShowDropDownMultiColumnWindowAfterAdjustingForVirtualAvaliableScreenSpace As Boolean
        Public Property ShowEmptyDropListViewWhenThereAreNoData As Boolean
        Public Property ShowFilterOptionsInMultiColumnMode As Boolean
        Public Property SizeForMultiColumnAutoCompleteSuggestionDropDownWindow As Size
        Public Property TableToLoad As Object

        ' The designer files set DrawMode.OwnerDrawFixed; draw each item's text as a plain ComboBox would.
        Protected Overrides Sub OnDrawItem(e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace
