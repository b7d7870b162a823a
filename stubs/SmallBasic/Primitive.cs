// Stand-in for Small Basic's Primitive, which no registry serves: only what the Sploosh game calls.
// A value is text, a number written as text, or an array of values keyed by text.
using System.Collections.Generic;
using System.Globalization;
using System.Linq;

namespace Microsoft.SmallBasic.Library
{
    public struct Primitive
    {
        private readonly string text;
        private readonly Dictionary<string, Primitive> items;

        private Primitive(string text, Dictionary<string, Primitive> items)
        {
            this.text = text;
            this.items = items;
        }

        public static implicit operator Primitive(string text) => new Primitive(text, null);

        public static implicit operator Primitive(decimal number) => new Primitive(number.ToString(CultureInfo.InvariantCulture), null);

        internal static Primitive FromBoolean(bool value) => value ? "True" : "False";

        private bool TryGetNumber(out decimal number) =>
            decimal.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, out number);

        public override string ToString() => text ?? "";

        /// <summary>Adds two numbers; anything else is joined as text.</summary>
        public static Primitive operator +(Primitive left, Primitive right) =>
            left.TryGetNumber(out var a) && right.TryGetNumber(out var b) ? a + b : (Primitive)(left.ToString() + right.ToString());

        public static Primitive operator -(Primitive left, Primitive right)
        {
            left.TryGetNumber(out var a);
            right.TryGetNumber(out var b);
            return a - b;
        }

        /// <summary>Two numbers compare by value, anything else as text.</summary>
        public static Primitive operator ==(Primitive left, Primitive right) =>
            FromBoolean(left.TryGetNumber(out var a) && right.TryGetNumber(out var b) ? a == b : left.ToString() == right.ToString());

        public static Primitive operator !=(Primitive left, Primitive right) =>
            FromBoolean(!ConvertToBoolean(left == right));

        public static Primitive operator <=(Primitive left, Primitive right)
        {
            left.TryGetNumber(out var a);
            right.TryGetNumber(out var b);
            return FromBoolean(a <= b);
        }

        public static Primitive operator >=(Primitive left, Primitive right) => right <= left;

        public static bool ConvertToBoolean(Primitive value) =>
            string.Equals(value.ToString(), "True", System.StringComparison.OrdinalIgnoreCase);

        /// <summary>The value under index, or empty text where the array holds none.</summary>
        public static Primitive GetArrayValue(Primitive array, Primitive index) =>
            array.items != null && array.items.TryGetValue(index.ToString(), out var value) ? value : "";

        /// <summary>A copy of array with value set under index; the array passed in is left as it was.</summary>
        public static Primitive SetArrayValue(Primitive value, Primitive array, Primitive index)
        {
            var items = array.items == null ? new Dictionary<string, Primitive>() : new Dictionary<string, Primitive>(array.items);
            items[index.ToString()] = value;
            return new Primitive(null, items);
        }

        internal bool HoldsValue(Primitive value) => items != null && items.Values.Any(item => ConvertToBoolean(item == value));
    }
}
