// Stand-in for the Visual Basic 6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
// which is not on this machine: only the members that RXMODEL calls. The Support module's members
// are reached unqualified through the VB6 namespace, as in the library.
namespace Microsoft.VisualBasic.Compatibility.VB6
{
    using System;
    using System.Windows.Forms;
    using Microsoft.VisualBasic.CompilerServices;

    public enum FormShowConstants
    {
        Modeless = 0,
        Modal = 1,
    }

    [StandardModule]
    public static class Support
    {
        // One twip is 1/1440 inch; the screen's resolution gives the twips per pixel.
        private static float DpiX
        {
            get { using (var g = System.Drawing.Graphics.FromHwnd(IntPtr.Zero)) return g.DpiX; }
        }

        private static float DpiY
        {
            get { using (var g = System.Drawing.Graphics.FromHwnd(IntPtr.Zero)) return g.DpiY; }
        }

        public static double TwipsToPixelsX(double x) { return x * DpiX / 1440.0; }
        public static double TwipsToPixelsY(double y) { return y * DpiY / 1440.0; }
        public static double PixelsToTwipsX(double x) { return x * 1440.0 / DpiX; }
        public static double PixelsToTwipsY(double y) { return y * 1440.0 / DpiY; }

        /// <summary>
        /// VB6's Format: a numeric string is formatted as the number it holds; the format styles
        /// the program uses are those of Strings.Format.
        /// </summary>
        public static string Format(object expression, string style = "")
        {
            if (expression is string s && Information.IsNumeric(s))
                expression = Conversions.ToDouble(s);
            return Strings.Format(expression, style);
        }

        /// <summary>Shows a form the VB6 way: 1 (Modal) as a dialog, anything else modeless.</summary>
        public static void ShowForm(Form form, int modal = 0, Form ownerForm = null)
        {
            if (modal == (int)FormShowConstants.Modal)
                form.ShowDialog(ownerForm);
            else
                form.Show();
        }
    }

    /// <summary>VB6's fixed-length string: Value always holds exactly the given number of characters.</summary>
    public class FixedLengthString
    {
        private readonly int length;
        private string value;

        public FixedLengthString(int maxChars) : this(maxChars, null) { }

        public FixedLengthString(int maxChars, string initialValue)
        {
            length = maxChars;
            Value = initialValue;
        }

        public string Value
        {
            get { return value; }
            set
            {
                string v = value ?? "";
                this.value = v.Length >= length ? v.Substring(0, length) : v.PadRight(length);
            }
        }

        public override string ToString() { return value; }
    }
}
