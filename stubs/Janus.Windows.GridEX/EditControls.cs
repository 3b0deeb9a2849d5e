// Stand-in for the Janus GridEX edit controls (Janus.Windows.GridEX.EditControls): EditBox over TextBox
// (with an optional button), NumericEditBox over TextBox (typed numeric Value, format masks),
// IntegerUpDown over NumericUpDown, MaskedEditBox over MaskedTextBox.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Globalization;
using System.Windows.Forms;
using GBorderStyle = Janus.Windows.GridEX.BorderStyle;

namespace Janus.Windows.GridEX.EditControls
{
    /// <summary>
    /// Wraps the Windows Forms text, masked and up-down boxes so they take the Janus enums.
    /// EditHelpers maps TextAlignment and BorderStyle onto the Windows Forms values that each
    /// setter writes through. EditBox rebuilds its docked button whenever ButtonStyle, ButtonText,
    /// ImageList or ButtonImageIndex is set, and raises ButtonClick only while the box is enabled.
    /// NumericEditBox coerces strings and numbers to the kind ValueType names. It shows plain edit
    /// text while focused and masked text otherwise, and a flag stops its own text writes from
    /// being parsed back. IntegerUpDown narrows NumericUpDown to int, and MaskedEditBox reports an
    /// empty Text until something is typed.
    /// </summary>
    public enum EditButtonStyle { NoButton, Ellipsis, Combo, Image, TextButton, CustomButton, DropDown }

    internal static class EditHelpers
    {
        internal static HorizontalAlignment ToHorizontal(TextAlignment a)
        {
            switch (a) { case TextAlignment.Far: return HorizontalAlignment.Right; case TextAlignment.Center: return HorizontalAlignment.Center; default: return HorizontalAlignment.Left; }
        }
        internal static System.Windows.Forms.BorderStyle ToWinForms(GBorderStyle b)
        {
            return b == GBorderStyle.None ? System.Windows.Forms.BorderStyle.None : b == GBorderStyle.Flat ? System.Windows.Forms.BorderStyle.FixedSingle : System.Windows.Forms.BorderStyle.Fixed3D;
        }
    }

    /// <summary>A text box with the Janus look settings and an optional button at its right edge.</summary>
    public class EditBox : TextBox
    {
        /// <summary>Scroll settings the designer writes (held).</summary>
        public Size AutoScrollMargin { get; set; }
        public Size AutoScrollMinSize { get; set; }
        readonly Button button;
        public EditBox()
        {
            button = new Button { Dock = DockStyle.Right, Width = 20, Visible = false, TabStop = false, Cursor = Cursors.Default, FlatStyle = FlatStyle.Flat };
            button.FlatAppearance.BorderSize = 0;
            button.Click += (s, e) => { if (Enabled) OnButtonClick(EventArgs.Empty); };
            Controls.Add(button);
        }

        /// <summary>
        /// VisualStyle, ControlStyle and ButtonFont are only held in this stub and change nothing
        /// that is drawn, unlike the Janus box, which paints itself by its visual style.
        /// </summary>
        public VisualStyle VisualStyle { get; set; } = VisualStyle.Office2007;
        public bool ControlStyle { get; set; }
        public Font ButtonFont { get; set; }
        TextAlignment textAlignment = TextAlignment.Near;
        public TextAlignment TextAlignment { get { return textAlignment; } set { textAlignment = value; TextAlign = EditHelpers.ToHorizontal(value); } }
        GBorderStyle borderStyle = GBorderStyle.Default;
        public new GBorderStyle BorderStyle { get { return borderStyle; } set { borderStyle = value; base.BorderStyle = EditHelpers.ToWinForms(value); } }
        EditButtonStyle buttonStyle = EditButtonStyle.NoButton;
        public EditButtonStyle ButtonStyle { get { return buttonStyle; } set { buttonStyle = value; UpdateButton(); } }
        string buttonText = "";
        public string ButtonText { get { return buttonText; } set { buttonText = value ?? ""; UpdateButton(); } }
        ImageList imageList;
        public ImageList ImageList { get { return imageList; } set { imageList = value; UpdateButton(); } }
        int buttonImageIndex = -1;
        public int ButtonImageIndex { get { return buttonImageIndex; } set { buttonImageIndex = value; UpdateButton(); } }
        public Image ButtonImage { get { return button.Image; } set { button.Image = value; } }
        public bool ButtonEnabled { get { return button.Enabled; } set { button.Enabled = value; } }
        public bool HideSelection2 { get; set; }

        void UpdateButton()
        {
            button.Visible = buttonStyle != EditButtonStyle.NoButton;
            button.Image = null; button.Text = "";
            switch (buttonStyle)
            {
                case EditButtonStyle.Ellipsis: button.Text = "..."; break;
                case EditButtonStyle.Combo: case EditButtonStyle.DropDown: button.Text = "▾"; break;
                case EditButtonStyle.TextButton: case EditButtonStyle.CustomButton: button.Text = buttonText; button.Width = Math.Max(20, TextRenderer.MeasureText(buttonText, Font).Width + 6); break;
                case EditButtonStyle.Image:
                    if (imageList != null && buttonImageIndex >= 0 && buttonImageIndex < imageList.Images.Count) button.Image = imageList.Images[buttonImageIndex];
                    break;
            }
        }

        public event EventHandler ButtonClick;
        protected virtual void OnButtonClick(EventArgs e) { ButtonClick?.Invoke(this, e); }
    }

    /// <summary>A text box for numbers: Value is typed by ValueType, shown with FormatMask and DecimalDigits.</summary>
    public class NumericEditBox : TextBox
    {
        /// <summary>Scroll settings the designer writes (held).</summary>
        public Size AutoScrollMargin { get; set; }
        public Size AutoScrollMinSize { get; set; }
        object value = 0m;
        bool updating;
        public NumericEditBox() { TextAlign = HorizontalAlignment.Right; textAlignment = TextAlignment.Far; ShowValue(); }

        /// <summary>
        /// As in EditBox, VisualStyle, ControlStyle and ButtonFont are only held here; the Janus
        /// control draws by its visual style.
        /// </summary>
        public VisualStyle VisualStyle { get; set; } = VisualStyle.Office2007;
        public bool ControlStyle { get; set; }
        public Font ButtonFont { get; set; }
        public bool AllowParentheses { get; set; }
        TextAlignment textAlignment;
        public TextAlignment TextAlignment { get { return textAlignment; } set { textAlignment = value; TextAlign = EditHelpers.ToHorizontal(value); } }
        GBorderStyle borderStyle = GBorderStyle.Default;
        public new GBorderStyle BorderStyle { get { return borderStyle; } set { borderStyle = value; base.BorderStyle = EditHelpers.ToWinForms(value); } }
        NumericEditValueType valueType = NumericEditValueType.Decimal;
        public NumericEditValueType ValueType { get { return valueType; } set { valueType = value; this.value = Coerce(this.value); ShowValue(); } }
        NumericEditFormatMask formatMask = NumericEditFormatMask.General;
        public NumericEditFormatMask FormatMask { get { return formatMask; } set { formatMask = value; ShowValue(); } }
        int decimalDigits = -1;
        public int DecimalDigits { get { return decimalDigits; } set { decimalDigits = value; ShowValue(); } }
        public NumericEditNullBehavior NullBehavior { get; set; } = NumericEditNullBehavior.ZeroValue;
        public string FormatString { get; set; }

        [Bindable(true)]
        public object Value
        {
            get { if (Focused && !updating) ParseText(false); return value; }
            set
            {
                var v = Coerce(value);
                bool changed = !Equals(v, this.value);
                this.value = v;
                ShowValue();
                if (changed) OnValueChanged(EventArgs.Empty);
            }
        }

        public event EventHandler ValueChanged;
        protected virtual void OnValueChanged(EventArgs e) { ValueChanged?.Invoke(this, e); }

        NumericEditValueType Kind
        {
            get
            {
                switch (valueType)
                {
                    case NumericEditValueType.DoubleValue: return NumericEditValueType.Double;
                    case NumericEditValueType.DecimalValue: return NumericEditValueType.Decimal;
                    case NumericEditValueType.Int16Value: return NumericEditValueType.Int16;
                    case NumericEditValueType.Int32Value: case NumericEditValueType.Integer: return NumericEditValueType.Int32;
                    case NumericEditValueType.Int64Value: case NumericEditValueType.Long: return NumericEditValueType.Int64;
                    default: return valueType;
                }
            }
        }
        bool IsInteger { get { var k = Kind; return k == NumericEditValueType.Int16 || k == NumericEditValueType.Int32 || k == NumericEditValueType.Int64; } }

        object Zero()
        {
            switch (Kind)
            {
                case NumericEditValueType.Double: return 0d;
                case NumericEditValueType.Int16: return (short)0;
                case NumericEditValueType.Int32: case NumericEditValueType.Integer: return 0;
                case NumericEditValueType.Int64: case NumericEditValueType.Long: return 0L;
                default: return 0m;
            }
        }

        object EmptyValue()
        {
            switch (NullBehavior)
            {
                case NumericEditNullBehavior.AllowDBNull: return DBNull.Value;
                case NumericEditNullBehavior.ConvertEmptyToNull: return DBNull.Value;
                case NumericEditNullBehavior.AllowNothing: return null;
                default: return Zero();
            }
        }

        object Coerce(object v)
        {
            if (v == null || v is DBNull || (v is string s0 && s0.Trim().Length == 0)) return EmptyValue();
            try
            {
                if (v is string s)
                {
                    decimal d;
                    if (!TryParse(s, out d)) return EmptyValue();
                    v = d;
                }
                switch (Kind)
                {
                    case NumericEditValueType.Double: return Convert.ToDouble(v, CultureInfo.CurrentCulture);
                    case NumericEditValueType.Int16: return Convert.ToInt16(v, CultureInfo.CurrentCulture);
                    case NumericEditValueType.Int32: case NumericEditValueType.Integer: return Convert.ToInt32(v, CultureInfo.CurrentCulture);
                    case NumericEditValueType.Int64: case NumericEditValueType.Long: return Convert.ToInt64(v, CultureInfo.CurrentCulture);
                    default: return Convert.ToDecimal(v, CultureInfo.CurrentCulture);
                }
            }
            catch (Exception) { return EmptyValue(); }
        }

        static bool TryParse(string s, out decimal d)
        {
            var nf = CultureInfo.CurrentCulture.NumberFormat;
            s = s.Trim();
            bool neg = false;
            if (s.StartsWith("(") && s.EndsWith(")")) { neg = true; s = s.Substring(1, s.Length - 2); }
            s = s.Replace(nf.CurrencySymbol, "").Replace(nf.PercentSymbol, "").Replace("%", "").Replace("€", "").Trim();
            bool ok = decimal.TryParse(s, NumberStyles.Number | NumberStyles.AllowCurrencySymbol, CultureInfo.CurrentCulture, out d);
            if (neg) d = -d;
            return ok;
        }

        int Digits
        {
            get
            {
                if (IsInteger) return 0;
                if (decimalDigits >= 0) return decimalDigits;
                return formatMask == NumericEditFormatMask.Currency ? CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalDigits : CultureInfo.CurrentCulture.NumberFormat.NumberDecimalDigits;
            }
        }

        /// <summary>The text shown for the value when the box does not have the focus.</summary>
        string FormatValue(object v)
        {
            if (v == null || v is DBNull) return "";
            var d = Convert.ToDecimal(v, CultureInfo.CurrentCulture);
            if (!string.IsNullOrEmpty(FormatString)) return d.ToString(FormatString, CultureInfo.CurrentCulture);
            string s;
            switch (formatMask)
            {
                case NumericEditFormatMask.Currency: s = d.ToString("C" + Digits, CultureInfo.CurrentCulture); break;
                case NumericEditFormatMask.Percent: case NumericEditFormatMask.Percentage: case NumericEditFormatMask.PercentN:
                    s = d.ToString("N" + Digits, CultureInfo.CurrentCulture) + " %"; break;
                case NumericEditFormatMask.D: s = IsInteger ? d.ToString("0", CultureInfo.CurrentCulture) : d.ToString("F" + Digits, CultureInfo.CurrentCulture); break;
                case NumericEditFormatMask.None: s = d.ToString(CultureInfo.CurrentCulture); break;
                default: s = d.ToString("N" + Digits, CultureInfo.CurrentCulture); break;
            }
            if (AllowParentheses && d < 0 && s.StartsWith(CultureInfo.CurrentCulture.NumberFormat.NegativeSign)) s = "(" + s.Substring(1) + ")";
            return s;
        }

        string EditText(object v)
        {
            if (v == null || v is DBNull) return "";
            var d = Convert.ToDecimal(v, CultureInfo.CurrentCulture);
            return IsInteger ? d.ToString("0", CultureInfo.CurrentCulture) : d.ToString("0." + new string('#', Math.Max(Digits, 1) + 4), CultureInfo.CurrentCulture);
        }

        void ShowValue()
        {
            updating = true;
            try { base.Text = Focused ? EditText(value) : FormatValue(value); }
            finally { updating = false; }
        }

        void ParseText(bool raise)
        {
            var v = Coerce(base.Text);
            bool changed = !Equals(v, value);
            value = v;
            if (changed && raise) OnValueChanged(EventArgs.Empty);
        }

        public override string Text
        {
            get { return base.Text; }
            set { Value = value; }
        }

        protected override void OnTextChanged(EventArgs e)
        {
            if (!updating && Focused) { updating = true; try { ParseText(true); } finally { updating = false; } }
            base.OnTextChanged(e);
        }

        protected override void OnGotFocus(EventArgs e) { base.OnGotFocus(e); ShowValue(); SelectAll(); }
        protected override void OnLostFocus(EventArgs e) { ParseText(true); ShowValue(); base.OnLostFocus(e); }
        protected override void OnValidating(CancelEventArgs e) { ParseText(true); base.OnValidating(e); }

        protected override void OnKeyPress(KeyPressEventArgs e)
        {
            var nf = CultureInfo.CurrentCulture.NumberFormat;
            char c = e.KeyChar;
            if (!char.IsControl(c) && !char.IsDigit(c))
            {
                string cs = c.ToString();
                bool ok = cs == nf.NegativeSign || (!IsInteger && (cs == nf.NumberDecimalSeparator || cs == nf.CurrencyDecimalSeparator)) || cs == nf.NumberGroupSeparator || (AllowParentheses && (c == '(' || c == ')'));
                if (!IsInteger && c == '.' && nf.NumberDecimalSeparator == ",") { e.KeyChar = ','; ok = true; }
                if (!ok) e.Handled = true;
            }
            base.OnKeyPress(e);
        }
    }

    /// <summary>An up-down box for whole numbers.</summary>
    public class IntegerUpDown : NumericUpDown
    {
        // Mono docks its text box (Fill) before its spinner (Right), so the box runs under the spinner and a number aligned
        // right loses its last digits there: the spinner docks first (Windows docks neither).
        public IntegerUpDown() { DecimalPlaces = 0; Minimum = int.MinValue; Maximum = int.MaxValue; base.Value = 0; if (Controls.Count > 0 && Controls[0].Dock == DockStyle.Right) Controls[0].SendToBack(); }
        /// <summary>
        /// VisualStyle, UpDownStyle and ControlStyle are only held in this stub, which keeps the
        /// look of NumericUpDown, unlike the Janus control, which paints its box and buttons by
        /// these styles.
        /// </summary>
        public VisualStyle VisualStyle { get; set; } = VisualStyle.Office2007;
        public UpDownStyle UpDownStyle { get; set; }
        public bool ControlStyle { get; set; }
        TextAlignment textAlignment = TextAlignment.Far;
        public TextAlignment TextAlignment { get { return textAlignment; } set { textAlignment = value; TextAlign = EditHelpers.ToHorizontal(value); } }
        GBorderStyle borderStyle = GBorderStyle.Default;
        public new GBorderStyle BorderStyle { get { return borderStyle; } set { borderStyle = value; base.BorderStyle = EditHelpers.ToWinForms(value); } }
        [Bindable(true)]
        public new int Value
        {
            get { return (int)Math.Round(base.Value); }
            set { base.Value = Math.Max(Minimum, Math.Min(Maximum, value)); }
        }
        public new int Maximum { get { return (int)base.Maximum; } set { base.Maximum = value; } }
        public new int Minimum { get { return (int)base.Minimum; } set { base.Minimum = value; } }
        public new int Increment { get { return (int)base.Increment; } set { base.Increment = value; } }
        /// <summary>The number as text; an empty text (a null column bound to Text) keeps the number shown, as the box always holds one.</summary>
        public override string Text
        {
            get { return base.Text; }
            set { if (!string.IsNullOrEmpty(value)) base.Text = value; }
        }
        /// <summary>The value for data binding: a null (DBNull) column shows the lowest value the box allows from 0.</summary>
        [Bindable(true)]
        public object BindableValue
        {
            get { return Value; }
            set { Value = value == null || value is DBNull ? Math.Max(Minimum, 0) : Convert.ToInt32(value); }
        }
        public event EventHandler BindableValueChanged;
        protected override void OnValueChanged(EventArgs e)
        {
            base.OnValueChanged(e);
            var h = BindableValueChanged;
            if (h != null) h(this, e);
        }
    }

    /// <summary>A text box that accepts input by a mask (0 digit, 9 optional digit, A alphanumeric, L letter…).</summary>
    public class MaskedEditBox : MaskedTextBox
    {
        public MaskedEditBox() { TextMaskFormat = MaskFormat.IncludeLiterals; }
        public VisualStyle VisualStyle { get; set; } = VisualStyle.Office2007;
        public bool ControlStyle { get; set; }
        public Font ButtonFont { get; set; }
        TextAlignment textAlignment = TextAlignment.Near;
        public TextAlignment TextAlignment { get { return textAlignment; } set { textAlignment = value; TextAlign = EditHelpers.ToHorizontal(value); } }
        GBorderStyle borderStyle = GBorderStyle.Default;
        public new GBorderStyle BorderStyle { get { return borderStyle; } set { borderStyle = value; base.BorderStyle = EditHelpers.ToWinForms(value); } }
        bool HasInput { get { return MaskedTextProvider == null ? base.Text.Length > 0 : MaskedTextProvider.AssignedEditPositionCount > 0; } }
        /// <summary>The text with the mask's literals; empty while nothing has been typed.</summary>
        public override string Text { get { return HasInput ? base.Text : ""; } set { base.Text = value; } }
        /// <summary>True when nothing has been typed or every required position of the mask is filled.</summary>
        public bool IsTextValid { get { return !HasInput || MaskCompleted; } }
    }
}
