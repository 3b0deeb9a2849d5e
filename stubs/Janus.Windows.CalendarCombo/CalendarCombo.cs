// Stands in for Janus.Windows.CalendarCombo: a date (or time) box that may also hold no date, built on the
// Windows Forms DateTimePicker. BindableValue is the date, or DBNull when the box is empty.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Janus.Windows.CalendarCombo
{
    public enum VisualStyle { Standard = 0, OfficeXP = 1, Office2003 = 2, VS2005 = 3, Office2007 = 4, Office2010 = 5, Windows7 = 6 }

    public enum DateFormat { Short = 0, Long = 1, Time = 2, Custom = 3, DayMonthYear = 4, HHmm = 5, DateTime = 6 }

    /// <summary>How typed dates are checked; kept as a setting.</summary>
    public enum MaskedValidation
    {
        None = 0, Standard, Enabled, Loose, Strict, Strong, Full, Partial, Minimum, Month, Date, DateTime,
        CompleteData, IncompleteAllowed, HighlightInvalidField, ReportError, SelectOnError, ShowErrorAsTooltip, True
    }

    /// <summary>The settings of the drop-down month calendar.</summary>
    [TypeConverter(typeof(ExpandableObjectConverter))]
    public class DropDownCalendarSettings
    {
        public DateTime FirstMonth { get; set; }
        public string Name { get; set; }
        public bool Visible { get; set; } = true;
        public VisualStyle VisualStyle { get; set; }
    }

    public class CalendarCombo : DateTimePicker
    {
        private bool mIsNull;
        private bool mReadOnly;
        private DateFormat mDateFormat;
        private string mCustomFormat;
        private bool mSetting;
        private DateTime mLast;

        public CalendarCombo()
        {
            ApplyFormat();
            mLast = base.Value;
        }

        public event EventHandler BindableValueChanged;

        public DropDownCalendarSettings DropDownCalendar { get; } = new DropDownCalendarSettings();
        /// <summary>
        /// In this stub these settings are only stored and change nothing on screen, while the
        /// Janus control uses them for its look and for the drop-down's null and today buttons.
        /// </summary>
        public MaskedValidation MaskedValidation { get; set; }
        public VisualStyle VisualStyle { get; set; }
        public bool Nullable { get; set; }
        public bool ShowNullButton { get; set; }
        public string NullButtonText { get; set; }
        public bool ShowTodayButton { get; set; } = true;
        public string TodayButtonText { get; set; }
        public int MinuteIncrement { get; set; } = 1;

        public bool ShowDropDown
        {
            get { return !ShowUpDown; }
            set { ShowUpDown = !value; }
        }

        public bool ReadOnly
        {
            get { return mReadOnly; }
            set { mReadOnly = value; }
        }

        public DateFormat DateFormat
        {
            get { return mDateFormat; }
            set { mDateFormat = value; ApplyFormat(); }
        }

        public new string CustomFormat
        {
            get { return mCustomFormat; }
            set { mCustomFormat = value; if (!string.IsNullOrEmpty(value)) mDateFormat = DateFormat.Custom; ApplyFormat(); }
        }

        /// <summary>True when the box holds no date.</summary>
        public bool IsNullDate
        {
            get { return mIsNull; }
            set
            {
                if (mIsNull == value) return;
                mIsNull = value;
                ApplyFormat();
                OnBindableValueChanged(EventArgs.Empty);
            }
        }

        public new DateTime Value
        {
            get { return base.Value; }
            set
            {
                bool wasNull = mIsNull;
                mIsNull = false;
                mSetting = true;
                try { base.Value = Clamp(value); }
                finally { mSetting = false; }
                ApplyFormat();
                if (wasNull) OnBindableValueChanged(EventArgs.Empty);
                mLast = base.Value;
            }
        }

        /// <summary>The date, or DBNull when the box is empty; setting Nothing or DBNull empties it.</summary>
        [Bindable(true)]
        public object BindableValue
        {
            get { return mIsNull ? (object)DBNull.Value : base.Value; }
            set
            {
                if (value == null || value is DBNull) { IsNullDate = true; return; }
                DateTime d = value is DateTime ? (DateTime)value : Convert.ToDateTime(value);
                bool changed = mIsNull || d != base.Value;
                Value = d;
                if (changed) OnBindableValueChanged(EventArgs.Empty);
            }
        }

        public override string Text
        {
            get { return mIsNull ? "" : base.Text; }
            set
            {
                if (string.IsNullOrEmpty(value)) { if (Nullable) IsNullDate = true; return; }
                base.Text = value;
            }
        }

        private DateTime Clamp(DateTime d)
        {
            if (d < MinDate) return MinDate;
            if (d > MaxDate) return MaxDate;
            return d;
        }

        private void ApplyFormat()
        {
            bool was = mSetting;
            mSetting = true; // a change of format may raise ValueChanged: it is no edit of the value
            try { ApplyFormatCore(); }
            finally { mSetting = was; }
        }

        // The picker stays in Custom format and only its pattern changes: under Mono a change of Format
        // makes a data binding read the source again, which would undo a value just set.
        private void ApplyFormatCore()
        {
            var dtf = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat;
            string pattern;
            if (mIsNull) pattern = " ";
            else switch (mDateFormat)
            {
                case DateFormat.Long: pattern = dtf.LongDatePattern; break;
                case DateFormat.Time: pattern = dtf.LongTimePattern; break;
                case DateFormat.DayMonthYear: pattern = "dd/MM/yyyy"; break;
                case DateFormat.HHmm: pattern = "HH:mm"; break;
                case DateFormat.DateTime: pattern = "dd/MM/yyyy HH:mm"; break;
                case DateFormat.Custom: pattern = string.IsNullOrEmpty(mCustomFormat) ? dtf.ShortDatePattern : mCustomFormat; break;
                default: pattern = dtf.ShortDatePattern; break;
            }
            if (Format != DateTimePickerFormat.Custom) Format = DateTimePickerFormat.Custom;
            if (base.CustomFormat != pattern) base.CustomFormat = pattern;
        }

        protected override void OnValueChanged(EventArgs e)
        {
            if (mSetting && base.Value == mLast) return;
            if (mReadOnly && !mSetting && base.Value != mLast) { mSetting = true; try { base.Value = mLast; } finally { mSetting = false; } return; }
            bool wasNull = mIsNull;
            if (!mSetting && mIsNull) { mIsNull = false; ApplyFormat(); }
            mLast = base.Value;
            base.OnValueChanged(e);
            OnBindableValueChanged(e);
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            if (mReadOnly) { e.Handled = true; e.SuppressKeyPress = true; return; }
            if (Nullable && (e.KeyCode == Keys.Delete || e.KeyCode == Keys.Back)) { IsNullDate = true; e.Handled = true; return; }
            base.OnKeyDown(e);
        }

        protected virtual void OnBindableValueChanged(EventArgs e)
        {
            var h = BindableValueChanged;
            if (h != null) h(this, e);
        }
    }
}
