// Stand-in for the Infragistics WinForms controls, written for this program. This file: the enums
// of the grid namespace that the designers and the code name.
using System;

namespace Infragistics.Win.UltraWinGrid
{
    public enum Activation { AllowEdit, ActivateOnly, NoEdit, Disabled }

    public enum AllowAddNew
    {
        Default, No, Yes, TemplateOnBottom, TemplateOnTop, TemplateOnTopWithTabRepeat, FixedAddRowOnTop, FixedAddRowOnBottom
    }

    public enum AllowRowSummaries { Default, False, True }

    public enum AutoFitStyle { None, ResizeAllColumns }

    public enum ButtonDisplayStyle { Default, OnMouseEnter, Always }

    public enum CellClickAction { Default, Edit, RowSelect, CellSelect, EditAndSelectText }

    public enum ColumnStyle
    {
        Default, Edit, Button, CheckBox, DropDown, DropDownList, Date, DateTime, Double, Integer, Currency, CurrencyPositive
    }

    public enum HeaderClickAction { Default, Select, SortSingle, SortMulti }

    public enum RowConnectorStyle { Default, None, Solid }

    public enum RowSelectorHeaderStyle { Default, None, SeparateElement }

    public enum RowSelectorNumberStyle { None, RowIndex }

    public enum RowSizing { Default, Fixed, Free, AutoFixed, AutoFree }

    public enum RowSizingArea { Default, EntireRow }

    public enum ScrollBounds { ScrollToLastItem, ScrollToFill }

    public enum ScrollStyle { Deferred, Immediate }

    public enum SelectType { Default, None, Single, Extended }

    public enum SortIndicator { None, Ascending, Descending }

    [Flags]
    public enum SummaryDisplayAreas { Default = 0, None = 1, Top = 2, Bottom = 4, BottomFixed = 8 }

    public enum UpdateMode { OnCellChange, OnCellChangeOrLostFocus, OnRowChange, OnRowChangeOrLostFocus, OnUpdate }

    public enum ViewStyle { SingleBand, MultiBand }

    public enum ViewStyleBand { Vertical, Horizontal, OutlookGroupBy }

    public enum UltraGridAction { EnterEditMode, ExitEditMode, CommitRow }

    [Flags]
    public enum RowPropertyCategories { None = 0, Appearances = 1 }
}
