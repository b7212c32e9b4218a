/*
 * One-way converter from a TimeSpan to its total hours as a double, so 1 day 6 hours gives 30;
 * ConvertBack throws.
 */
using System;
using System.Windows.Data;

namespace ProjectManagement
{
    public class TimeSpanToHoursConverter1 : IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            return ((TimeSpan)value).TotalHours;
        }


        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }
}
