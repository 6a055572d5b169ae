// Stand-in for the Infragistics WinForms controls: the enumerations their callers name,
// with the members the callers use (read off Back end's own files).

namespace Infragistics.Win
{
    public enum Alpha { Default, Disabled, Opaque, Transparent, UseAlphaLevel }
    public enum AlphaBlendMode { Default, Disabled, Off, On, Optimized, Standard }
    public enum BackHatchStyle { ShingleDown }
    public enum ButtonDisplayStyle { Always, Never, OnMouseEnter }
    public enum ColorRenderMode { Color }
    public enum ConversionDirection { DisplayToEditor, EditorToDisplay, EditorToOwner, OwnerToEditor }
    public enum DefaultableBoolean { Default, True, False }
    public enum DropDownListAlignment { Left }
    public enum DropDownStyle { DropDown, DropDownList }
    public enum GradientAlignment { BackwardDiagonal, Element }
    public enum GradientStyle { BackwardDiagonal, Elliptical, ForwardDiagonal, Horizontal, HorizontalBump, None, Rectangular, Vertical, VerticalBump }
    public enum HAlign { Default, Center, Left, Right }
    public enum HeaderStyle { Standard, WindowsXPCommand, XPThemed }
    public enum ImageBackgroundStyle { Centered, Stretched, Tiled }
    public enum ShowInkButton { WhenInkAvailable }
    public enum TextRenderingMode { Default, GDI, GdiPlus, ClearType, ClearTypeGridFit, SystemDrawing }
    public enum TextTrimming { EllipsisCharacter, None }
    public enum UIElementBorderStyle { CustomSolid, Dashed, Dotted, Etched, FloatingSolid, Inset, InsetSoft, None, Raised, RaisedSoft, Rounded1, Solid, ThickSoft, ThickSolid }
    public enum UIElementButtonStyle { ButtonSoft, Flat, FlatBorderless, WindowsXPCommandButton }
    public enum UIElementInputType { MouseOrTouch }
    public enum VAlign { Default, Bottom, Middle, Top }
    public enum ValueListDisplayStyle { DisplayText, DisplayTextAndDataValue, DisplayTextAndPicture }
}

namespace Infragistics.Win.Layout
{
    public enum GridBagLayoutAllowMoving { None }
    public enum GridBagLayoutAllowSpanSizing { None }
}

namespace Infragistics.Win.UltraWinGrid
{
    public enum Activation { AllowEdit, ActivateOnly, Disabled, NoEdit }
    public enum AllowAddNew { Default, Yes, No, TemplateOnBottom }
    public enum AllowColMoving { NotAllowed, WithinBand }
    public enum AllowColSizing { Free, None, Synchronized }
    public enum AllowColSwapping { NotAllowed }
    public enum AllowGroupMoving { NotAllowed }
    public enum AllowGroupSwapping { NotAllowed }
    public enum AllowMultiCellOperation { None, Default }
    public enum AllowRowSummaries { BasedOnDataType, False }
    public enum AutoFitStyle { ExtendLastColumn, None, ResizeAllColumns }
    public enum ButtonDisplayStyle { Always, Never, OnMouseEnter }
    public enum CardStyle { VariableHeight }
    public enum CellClickAction { Default, CellSelect, Edit, EditAndSelectText, RowSelect }
    public enum ColumnAutoSizeMode { AllRowsInBand, None, VisibleRows }
    public enum ColumnSizingArea { EntireColumn }
    public enum ColumnStyle { Default, Button, DropDownList, DropDownValidate, Image }
    public enum EmptyRowStyle { AlignWithDataRows, ExtendFirstCell, ExtendRowSelector, PrefixWithEmptyCell }
    public enum FilterComparisionOperator { Contains, DoesNotContain, DoesNotEndWith, DoesNotStartWith, EndsWith, Equals, GreaterThan, GreaterThanOrEqualTo, LessThan, LessThanOrEqualTo, Like, Match, NotEquals, NotLike, StartsWith }
    public enum FilterOperatorDefaultValue { Equals }
    public enum FixedHeaderIndicator { Button }
    public enum FixedRowIndicator { None }
    public enum FixedRowSortOrder { FixOrder, Sorted }
    public enum FixedRowStyle { Bottom }
    public enum GroupByBoxStyle { Compact }
    public enum GroupByRowExpansionStyle { Disabled, DoubleClick, ExpansionIndicatorAndDoubleClick }
    public enum GroupByRowInitialExpansionState { Collapsed, Expanded }
    public enum GroupBySummaryDisplayStyle { SummaryCells }
    public enum HeaderClickAction { Select, SortMulti, SortSingle }
    public enum HeaderPlacement { FixedOnTop, OncePerGroupedRowIsland }
    public enum LabelPosition { Left }
    public enum NewBandLoadStyle { Show, Hide }
    public enum NewColumnLoadStyle { Show, Hide }
    public enum RefreshRow { FireInitializeRow, RefreshDisplay, ReloadData }
    public enum RowConnectorStyle { None, Solid }
    public enum RowFilterAction { AppearanceAndRowHiding, HideFilteredOutRows }
    public enum RowFilterMode { AllRowsInBand }
    public enum RowLayoutSizing { None }
    public enum ColScrollAction { PageLeft, PageRight }
    public enum RowScrollAction { Bottom, First, Last, LastRow, LastRowInGrid, LineDown, LineUp, PageDown, PageUp, Top }
    public enum RowSelectorHeaderStyle { ColumnChooserButton, None, SeparateElement }
    public enum RowSizing { AutoFixed, Fixed, Free, AutoFree }
    public enum RowSizingArea { RowSelectorsOnly }
    public enum ScrollBounds { ScrollToFill, ScrollToLastItem }
    public enum ScrollStyle { Deferred, Immediate }
    public enum Scrollbars { Default, Automatic, Horizontal, None, Vertical }
    public enum SelectType { Extended, ExtendedAutoDrag, None, Single, SingleAutoDrag }
    public enum ShowExpansionIndicator { CheckOnExpand, Never }
    public enum SortIndicator { None, Ascending, Descending }
    [System.Flags] public enum SummaryDisplayAreas { None = 0, Bottom = 1, BottomFixed = 2, InGroupByRows = 4, GroupByRowsFooter = 8 }
    public enum SummaryPosition { Default, Center, Left, Right }
    public enum SummaryType { Average, Count, Maximum, Minimum, Sum }
    public enum TabNavigation { NextControl, NextControlOnLastCell }
    public enum TipStyle { Hide }
    public enum UltraComboStyle { DropDown, DropDownList }
    public enum UltraComboAction { CloseDropdown, Dropdown }
    public enum UltraGridAction { AboveCell, AboveRow, AddNewRow, BelowCell, BelowRow, CommitRow, DeactivateCell, DeleteRows, DeleteSelectedRows, EnterEditMode, ExitEditMode, FirstCellInGrid, NextCell, NextCellByTabAcrossRows, PrevCellByTabAcrossRows, UndoRow }
    public enum UpdateMode { OnUpdate }
    public enum ViewStyle { MultiBand, SingleBand }
    public enum ViewStyleBand { Horizontal, OutlookGroupBy, Vertical }
}


