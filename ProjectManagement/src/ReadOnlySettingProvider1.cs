/*
 * One-way converter from a double to a boolean: 100 or above gives true and below gives false, so
 * 99.5 gives false.
 */
using System;
using System.Windows.Data;

namespace ProjectManagement
{
    public class ReadOnlySettingProvider1 : IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            // The cast throws unless value is a boxed double.
            var v = (double)value;
            if (v < 100) return false;
            return true;
        }

        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }
}
