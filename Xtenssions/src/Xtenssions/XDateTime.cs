using System;

namespace Xtenssions
{
    /// <summary>
    /// Week and month bounds of a date (its day, without the time): weeks run Monday to Sunday,
    /// months from the 1st to their last day.
    /// </summary>
    public static class XDateTime
    {
        public static DateTime xGetFirstDayOfWeek(this DateTime d)
        {
            return d.Date.AddDays(-(((int)d.DayOfWeek + 6) % 7));
        }

        public static DateTime xGetLastDayOfWeek(this DateTime d)
        {
            return d.xGetFirstDayOfWeek().AddDays(6);
        }

        public static DateTime xGetFirstDayOfMonth(this DateTime d)
        {
            return d.Date.AddDays(1 - d.Day);
        }

        public static DateTime xGetLastDayOfMonth(this DateTime d)
        {
            return d.xGetFirstDayOfMonth().AddMonths(1).AddDays(-1);
        }
    }
}
