// Stand-in for DevExpress.XtraScheduler: only the time interval the date helpers of Xtenssions use.
using System;

namespace DevExpress.XtraScheduler
{
    public class TimeInterval
    {
        public TimeInterval() { }
        public TimeInterval(DateTime start, DateTime end) { Start = start; End = end; }
        public DateTime Start { get; set; }
        public DateTime End { get; set; }
        public bool Contains(DateTime date) => date >= Start && date <= End;
    }
}
