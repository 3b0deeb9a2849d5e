// Stand-in for the Janus GridEX enumerations (Janus.Windows.GridEX namespace): only the members the program names.
namespace Janus.Windows.GridEX
{
    /// <summary>
    /// Declares plain enums whose member order sets their underlying values. The exceptions are
    /// InheritableBoolean, TriState and the first sixteen ConditionOperator members, which carry
    /// explicit numbers. The ConditionOperator members after NotIsNull continue from 15, so In,
    /// NotIn and Like are 16, 17 and 18.
    /// </summary>
    public enum InheritableBoolean { Default = 0, True = 1, False = 2 }
    public enum TriState { Empty = 0, True = 1, False = 2 }
    public enum VisualStyle { Standard, Office2003, Office2007, VS2005, Office2010 }
    public enum TextAlignment { Default, Near, Center, Far, Empty }
    public enum BorderStyle { Default, None, Flat, Sunken, Raised, SunkenLight3D, RaisedLight3D }
    public enum SelectionMode { SingleSelection, MultipleSelection, RowSelection }
    public enum SortOrder { None, Ascending, Descending }
    public enum EditType { Default, NoEdit, TextBox, Combo, DropDownList, MultiColumnCombo, MultiColumnDropDown, CalendarCombo, CalendarDropDown, CheckBox, Custom, AutoComplete, AutoCompleteCombo, Calendar, MaskEdit, IntegerUpDown, Spin }
    public enum ColumnType { Text, CheckBox, Image, ImageAndText, Link }
    public enum AggregateFunction { None, Sum, Count, Average, Min, Max, ValueCount }
    public enum NumericEditValueType { Double, Decimal, Int16, Int32, Int64, Integer, Long, Currency, CurrencyEU, DoubleValue, DecimalValue, Int16Value, Int32Value, Int64Value }
    public enum NumericEditFormatMask { General, Currency, Percent, Percentage, PercentN, D, Numeric, None }
    public enum NumericEditNullBehavior { ZeroValue, AllowDBNull, ConvertEmptyToNull, AllowNothing }
    public enum UpdateMode { CellUpdate, RowUpdate }
    public enum NewRowPosition { TopRow, BottomRow }
    public enum EnterKeyBehavior { None, NextCell, NextRow, SameCellOrMoveToNextRecord, ColumnOrRowEdit }
    public enum TabKeyBehavior { ControlNavigation, ColumnNavigation, NextCell, ControlNextControl }
    public enum CellToolTip { Default, None, AllCells, TruncatedText, UseRowToolTip, ColumnHeaderAndInnerCell, Data, Errors, Key, ShowVisibleColumnsOnly, CellToolTip, CellHeaderDataTooltip, ShowAlways }
    public enum ColumnAutoSizeMode { Default, None, AllCells, DataBoundWidths, DataCellsWithHeaders, DisplayedDataAndHeader, DisplayedCellsAndHeader, ColumnHeader }
    public enum ColumnCompareTarget { Default, Value, Text, Ordinal }
    public enum GroupInterval { Default, Value, Text, Date, DateMonth, DateYear, Alphabetical, Ordinal }
    public enum GroupRowVisualStyle { Default, Outlook, Outlook2003, OutlookGroup, Borderless, UseControlStyle, UseFormatStyle }
    public enum GroupTotals { Default, Never, Always, ExpandedGroup, ExpandedRows, ShowInGroupColumnOnly }
    public enum CellLayoutMode { Default, UseColumnSets, UseColumns }
    public enum CellButtonDisplayMode { Default, Always, CurrentCell, CurrentCellOvered, CurrentRow }
    public enum ButtonAppearance { Default, Regular, Flat, Popup }
    public enum ButtonStyle { NoButton, DropDownList, Ellipsis, ButtonCell }
    public enum ComboStyle { Combo, DropDownList }
    public enum UpDownStyle { Default, VisualStudio2005, Office2007 }
    public enum GridLines { Default, None, Horizontal, Vertical, Both }
    public enum ConditionOperator { Equal = 0, NotEqual = 1, GreaterThan = 2, LessThan = 3, GreaterThanOrEqualTo = 4, LessThanOrEqualTo = 5, Between = 6, NotBetween = 7, Contains = 8, NotContains = 9, BeginsWith = 10, EndsWith = 11, IsEmpty = 12, NotIsEmpty = 13, IsNull = 14, NotIsNull = 15, In, NotIn, Like }
    public enum FormatMode { UseStringFormat, UseIFormattable }
    public enum LogicalOperator { None, And, Or }
    public enum RowType { Record, NewRecord, GroupHeader, GroupFooter, TotalRow, EmptyRow }
    public enum RowCheckState { Unchecked, Checked, Indeterminate }
}
