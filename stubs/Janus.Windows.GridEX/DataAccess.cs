// Stand-in helpers for the Janus GridEX data layer: reading and writing members of bound items
// (DataRowView, DataRow, plain objects) and comparing values for sorting, filtering and look-ups.
using System;
using System.Collections;
using System.ComponentModel;
using System.Data;
using System.Globalization;
using System.Windows.Forms;

namespace Janus.Windows.GridEX
{
    internal static class DataAccess
    {
        public static IList GetList(object dataSource, string dataMember)
        {
            if (dataSource == null) return null;
            try { return ListBindingHelper.GetList(dataSource, string.IsNullOrEmpty(dataMember) ? null : dataMember) as IList; }
            catch (ArgumentException) { return ListBindingHelper.GetList(dataSource) as IList; }
        }

        public static PropertyDescriptorCollection GetProperties(IList list)
        {
            if (list == null) return PropertyDescriptorCollection.Empty;
            if (list is ITypedList tl) return tl.GetItemProperties(null);
            if (list.Count > 0 && list[0] != null) return TypeDescriptor.GetProperties(list[0]);
            return ListBindingHelper.GetListItemProperties(list);
        }

        public static object GetValue(object item, string member)
        {
            if (item == null || string.IsNullOrEmpty(member)) return null;
            switch (item)
            {
                case DataRowView drv:
                    if (drv.Row.Table.Columns.Contains(member))
                    {
                        var dc = drv.Row.Table.Columns[member];
                        if (drv.Row.RowState == DataRowState.Deleted) return drv.Row[dc, DataRowVersion.Original];
                        if (drv.Row.RowState == DataRowState.Detached && !drv.Row.HasVersion(DataRowVersion.Proposed) && !drv.Row.HasVersion(DataRowVersion.Default)) return DBNull.Value;
                        return drv[member];
                    }
                    break;
                case DataRow dr:
                    if (dr.Table.Columns.Contains(member)) return dr.RowState == DataRowState.Deleted ? dr[member, DataRowVersion.Original] : dr[member];
                    return null;
                case IDictionary d:
                    return d.Contains(member) ? d[member] : null;
            }
            var pd = TypeDescriptor.GetProperties(item).Find(member, true);
            return pd?.GetValue(item);
        }

        public static void SetValue(object item, string member, object value)
        {
            if (item == null || string.IsNullOrEmpty(member)) return;
            switch (item)
            {
                case DataRowView drv:
                    var dc = drv.Row.Table.Columns[member];
                    drv[member] = ToColumnValue(value, dc.DataType);
                    return;
                case DataRow dr:
                    dr[member] = ToColumnValue(value, dr.Table.Columns[member].DataType);
                    return;
                case IDictionary d:
                    d[member] = value; return;
            }
            var pd = TypeDescriptor.GetProperties(item).Find(member, true);
            if (pd != null && !pd.IsReadOnly) pd.SetValue(item, ChangeType(value, pd.PropertyType));
        }

        public static Type GetMemberType(IList list, string member)
        {
            var pd = GetProperties(list).Find(member ?? "", true);
            return pd?.PropertyType;
        }

        static object ToColumnValue(object value, Type t)
        {
            if (value == null || value is DBNull) return DBNull.Value;
            if (value is string s && s.Length == 0 && t != typeof(string)) return DBNull.Value;
            return ChangeType(value, t);
        }

        public static object ChangeType(object value, Type t)
        {
            if (value == null || value is DBNull || t == null) return value;
            var u = Nullable.GetUnderlyingType(t) ?? t;
            if (u.IsInstanceOfType(value)) return value;
            try
            {
                if (u.IsEnum) return Enum.ToObject(u, Convert.ChangeType(value, Enum.GetUnderlyingType(u), CultureInfo.CurrentCulture));
                if (u == typeof(Guid)) return new Guid(value.ToString());
                if (value is string str && (u == typeof(bool)))
                    return str == "1" || string.Equals(str, "true", StringComparison.OrdinalIgnoreCase);
                return Convert.ChangeType(value, u, CultureInfo.CurrentCulture);
            }
            catch (Exception) when (value is string) { return value; }
        }

        static bool IsNumber(object o)
        {
            return o is byte || o is sbyte || o is short || o is ushort || o is int || o is uint || o is long || o is ulong || o is float || o is double || o is decimal || o is Enum;
        }

        public static bool IsEmpty(object o) { return o == null || o is DBNull || (o is string s && s.Length == 0); }

        public static bool ValuesEqual(object a, object b)
        {
            if (IsEmpty(a) && IsEmpty(b)) return (a == null || a is DBNull) == (b == null || b is DBNull) || a is string || b is string;
            if (a == null || b == null || a is DBNull || b is DBNull) return false;
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a) == Convert.ToDecimal(b);
            if (a.Equals(b)) return true;
            if (IsNumber(a) && b is string || IsNumber(b) && a is string)
            {
                decimal da, db;
                return decimal.TryParse(Convert.ToString(a, CultureInfo.CurrentCulture), out da) && decimal.TryParse(Convert.ToString(b, CultureInfo.CurrentCulture), out db) && da == db;
            }
            return string.Equals(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCulture);
        }

        /// <summary>Orders values: nulls first, numbers by value, dates, then text (culture, ignoring case).</summary>
        public static int CompareValues(object a, object b)
        {
            bool na = a == null || a is DBNull, nb = b == null || b is DBNull;
            if (na || nb) return na == nb ? 0 : (na ? -1 : 1);
            if (IsNumber(a) && IsNumber(b)) return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b));
            if (a is DateTime da && b is DateTime db) return da.CompareTo(db);
            if (a is string sa && b is string sb) return string.Compare(sa, sb, StringComparison.CurrentCultureIgnoreCase);
            if (a.GetType() == b.GetType() && a is IComparable ca) return ca.CompareTo(b);
            return string.Compare(Convert.ToString(a, CultureInfo.CurrentCulture), Convert.ToString(b, CultureInfo.CurrentCulture), StringComparison.CurrentCultureIgnoreCase);
        }
    }

    internal static class GridEXConditions
    {
        static object Coerce(object target, object v)
        {
            if (v == null || v is DBNull || target == null || target is DBNull) return v;
            if (target.GetType() == v.GetType()) return v;
            return DataAccess.ChangeType(v, target.GetType());
        }

        public static bool Compare(object value, ConditionOperator op, object v1, object v2)
        {
            v1 = Coerce(value, v1); v2 = Coerce(value, v2);
            string s = Convert.ToString(value, CultureInfo.CurrentCulture) ?? "";
            string s1 = Convert.ToString(v1, CultureInfo.CurrentCulture) ?? "";
            switch (op)
            {
                case ConditionOperator.Equal: return DataAccess.ValuesEqual(value, v1);
                case ConditionOperator.NotEqual: return !DataAccess.ValuesEqual(value, v1);
                case ConditionOperator.GreaterThan: return !IsNull(value) && DataAccess.CompareValues(value, v1) > 0;
                case ConditionOperator.GreaterThanOrEqualTo: return !IsNull(value) && DataAccess.CompareValues(value, v1) >= 0;
                case ConditionOperator.LessThan: return !IsNull(value) && DataAccess.CompareValues(value, v1) < 0;
                case ConditionOperator.LessThanOrEqualTo: return !IsNull(value) && DataAccess.CompareValues(value, v1) <= 0;
                case ConditionOperator.Between: return !IsNull(value) && DataAccess.CompareValues(value, v1) >= 0 && DataAccess.CompareValues(value, v2) <= 0;
                case ConditionOperator.NotBetween: return IsNull(value) || DataAccess.CompareValues(value, v1) < 0 || DataAccess.CompareValues(value, v2) > 0;
                case ConditionOperator.Contains: return s.IndexOf(s1, StringComparison.CurrentCultureIgnoreCase) >= 0;
                case ConditionOperator.NotContains: return s.IndexOf(s1, StringComparison.CurrentCultureIgnoreCase) < 0;
                case ConditionOperator.BeginsWith: return s.StartsWith(s1, StringComparison.CurrentCultureIgnoreCase);
                case ConditionOperator.EndsWith: return s.EndsWith(s1, StringComparison.CurrentCultureIgnoreCase);
                case ConditionOperator.Like: return LikeOperator(s, s1);
                case ConditionOperator.IsEmpty: return DataAccess.IsEmpty(value);
                case ConditionOperator.NotIsEmpty: return !DataAccess.IsEmpty(value);
                case ConditionOperator.IsNull: return IsNull(value);
                case ConditionOperator.NotIsNull: return !IsNull(value);
                case ConditionOperator.In:
                case ConditionOperator.NotIn:
                    bool found = false;
                    if (v1 is IEnumerable en && !(v1 is string)) { foreach (var o in en) if (DataAccess.ValuesEqual(value, Coerce(value, o))) { found = true; break; } }
                    else found = DataAccess.ValuesEqual(value, v1);
                    return op == ConditionOperator.In ? found : !found;
            }
            return false;
        }

        static bool IsNull(object o) { return o == null || o is DBNull; }

        static bool LikeOperator(string s, string pattern)
        {
            var rx = "^" + System.Text.RegularExpressions.Regex.Escape(pattern).Replace("%", ".*").Replace("\\*", ".*").Replace("_", ".").Replace("\\?", ".") + "$";
            return System.Text.RegularExpressions.Regex.IsMatch(s, rx, System.Text.RegularExpressions.RegexOptions.IgnoreCase);
        }
    }
}
