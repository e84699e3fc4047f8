// Stand-in for the DevExpress calendar hit and special-date arguments that the DateNavigator raises (see README.md).
using System;
using System.Drawing;

namespace DevExpress.XtraEditors.Calendar {
    public partial class SpecialCalendarDateEventArgs : EventArgs {
        public SpecialCalendarDateEventArgs(DateTime date) { Date = date; }
        public DateTime Date { get; }
        public bool IsSpecial { get; set; }
    }
    public delegate void SpecialCalendarDateEventHandler(object sender, SpecialCalendarDateEventArgs e);
    public partial class CalendarHitInfo {
        public CalendarHitInfo(Point point, bool isInCell, DateTime date) { HitPoint = point; IsInCell = isInCell; HitDate = date; }
        public Point HitPoint { get; }
        public bool IsInCell { get; }
        public DateTime HitDate { get; }
    }
}
