// Stands in for DevExpress XtraScheduler's SchedulerControl, written from the program's calls: a plain
// day view of its storage's appointments (days across, half-hour slots down) that selects the slot or
// appointment clicked and offers a menu the program fills.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraScheduler.Drawing;

namespace DevExpress.XtraScheduler
{
    public enum SchedulerViewType { Day }

    public enum UsedAppointmentType { None }

    public enum AllowDisplayAppointmentForm { Always }

    public enum AllowDisplayAppointmentDependencyForm { Always }

    /// <summary>
    /// Numbered as Microsoft.VisualBasic.FirstDayOfWeek: a file that imports this namespace passes
    /// FirstDayOfWeek.Monday to Weekday (frmFlightTracker_XP.ButtonsTimersAndAIAircraft.vb).
    /// </summary>
    public enum FirstDayOfWeek { Monday = 2 }

    public delegate void CustomDrawObjectEventHandler(object sender, CustomDrawObjectEventArgs e);

    public delegate void PopupMenuShowingEventHandler(object sender, PopupMenuShowingEventArgs e);

    public partial class CustomDrawObjectEventArgs : EventArgs
    {
        public CustomDrawObjectEventArgs(object objectInfo) { ObjectInfo = objectInfo; }

        public object ObjectInfo { get; private set; }
    }

    public partial class PopupMenuShowingEventArgs : EventArgs
    {
        public PopupMenuShowingEventArgs(SchedulerPopupMenu menu) { Menu = menu; }

        public SchedulerPopupMenu Menu { get; private set; }
    }

    /// <summary>The scheduler's right-click menu.</summary>
    public partial class SchedulerPopupMenu : ContextMenuStrip { }

    public partial class SchedulerMenuItem : ToolStripMenuItem
    {
        public SchedulerMenuItem(string caption, EventHandler click) : base(caption, null, click) { }
    }

    public partial class TimeRuler { }

    public partial class SchedulerViewBase
    {
        public bool Enabled { get; set; } = true;
    }

    public partial class DayView : SchedulerViewBase
    {
        public DayView()
        {
            TimeRulers = new Collection<TimeRuler>();
        }

        public int DayCount { get; set; } = 1;
        public bool ShowAllDayArea { get; set; } = true;
        public bool ShowMoreButtons { get; set; } = true;
        public bool VisibleTimeSnapMode { get; set; }
        public Collection<TimeRuler> TimeRulers { get; private set; }
    }

    public partial class WorkWeekView : DayView { }

    public partial class WeekView : SchedulerViewBase { }

    public partial class MonthView : SchedulerViewBase { }

    public partial class TimeScale
    {
        public TimeScale(string displayFormat) { DisplayFormat = displayFormat; }

        public string DisplayFormat { get; set; }
    }

    public partial class TimeScaleHour : TimeScale
    {
        public TimeScaleHour() : base("h tt") { }
    }

    public partial class TimelineView : SchedulerViewBase
    {
        /// <summary>Coarsest first: year, quarter, month, week, day, hour (index 5, where the program reads it), quarter-hour.</summary>
        public TimelineView()
        {
            Scales = new Collection<TimeScale>
            {
                new TimeScale("yyyy"), new TimeScale("MMM yyyy"), new TimeScale("MMMM"), new TimeScale("d MMM"),
                new TimeScale("ddd d"), new TimeScaleHour(), new TimeScale("HH:mm")
            };
        }

        public Collection<TimeScale> Scales { get; private set; }
    }

    public partial class SchedulerViewRepository
    {
        public DayView DayView { get; } = new DayView();
        public WorkWeekView WorkWeekView { get; } = new WorkWeekView();
        public WeekView WeekView { get; } = new WeekView();
        public MonthView MonthView { get; } = new MonthView();
        public TimelineView TimelineView { get; } = new TimelineView();
    }

    public partial class SchedulerOptionsCustomization
    {
        /// <summary>
        /// Nothing in this stub reads these flags; the control offers no dragging, resizing,
        /// in-place editing or appointment form, so appointments can only be selected.
        /// </summary>
        public UsedAppointmentType AllowAppointmentCopy { get; set; }
        public UsedAppointmentType AllowAppointmentCreate { get; set; }
        public UsedAppointmentType AllowAppointmentDelete { get; set; }
        public UsedAppointmentType AllowAppointmentDrag { get; set; }
        public UsedAppointmentType AllowAppointmentDragBetweenResources { get; set; }
        public UsedAppointmentType AllowAppointmentEdit { get; set; }
        public UsedAppointmentType AllowAppointmentResize { get; set; }
        public UsedAppointmentType AllowInplaceEditor { get; set; }
        public bool AllowAppointmentMultiSelect { get; set; } = true;
        public AllowDisplayAppointmentForm AllowDisplayAppointmentForm { get; set; }
        public AllowDisplayAppointmentDependencyForm AllowDisplayAppointmentDependencyForm { get; set; }
    }

    public partial class SchedulerOptionsRangeControl
    {
        public DateTime RangeMinimum { get; set; }
        public DateTime RangeMaximum { get; set; }
    }

    public partial class SchedulerOptionsView
    {
        public FirstDayOfWeek FirstDayOfWeek { get; set; }
    }

    public partial class SchedulerControl : Control, ISupportInitialize
    {
        private static readonly TimeSpan Slot = TimeSpan.FromMinutes(30);
        private static readonly Color[] StatusColors =
        {
            Color.LightSkyBlue, Color.LightGreen, Color.Khaki, Color.LightGray, Color.LightPink, Color.Plum
        };
        private const int HeaderHeight = 20;

        private SchedulerStorage storage;
        private DateTime start = DateTime.Today;
        private readonly List<Appointment> selected = new List<Appointment>();
        private readonly SchedulerPopupMenu popupMenu = new SchedulerPopupMenu();

        public SchedulerControl()
        {
            Views = new SchedulerViewRepository();
            OptionsCustomization = new SchedulerOptionsCustomization();
            OptionsRangeControl = new SchedulerOptionsRangeControl();
            OptionsView = new SchedulerOptionsView();
            SelectedInterval = new TimeInterval(start, Slot);
            BackColor = Color.White;
            DoubleBuffered = true;
            ResizeRedraw = true;
        }

        public event CustomDrawObjectEventHandler CustomDrawDayHeader;
        public event PopupMenuShowingEventHandler PopupMenuShowing;
        public event EventHandler SelectionChanged;

        public SchedulerViewRepository Views { get; private set; }
        public TimelineView TimelineView { get { return Views.TimelineView; } }
        public SchedulerViewType ActiveViewType { get; set; }
        public SchedulerOptionsCustomization OptionsCustomization { get; private set; }
        public SchedulerOptionsRangeControl OptionsRangeControl { get; private set; }
        public SchedulerOptionsView OptionsView { get; private set; }

        /// <summary>The storage whose appointments are shown (Storage is the same).</summary>
        public SchedulerStorage DataStorage
        {
            get { return storage; }
            set
            {
                if (storage != null) storage.Changed -= OnStorageChanged;
                storage = value;
                if (storage != null) storage.Changed += OnStorageChanged;
                Invalidate();
            }
        }

        public SchedulerStorage Storage { get { return DataStorage; } set { DataStorage = value; } }

        /// <summary>The first day shown; the selection moves to its first slot.</summary>
        public DateTime Start
        {
            get { return start; }
            set
            {
                start = value.Date;
                SelectedInterval = new TimeInterval(start, Slot);
                Invalidate();
            }
        }

        public TimeInterval SelectedInterval { get; private set; }

        public IList<Appointment> SelectedAppointments { get { return selected.AsReadOnly(); } }

        private int DayCount { get { return Math.Max(1, Views.DayView.DayCount); } }

        public void RefreshData() { Invalidate(); }

        /// <summary>Selects the appointment that starts last before the current selection.</summary>
        public void SelectPrevAppointment()
        {
            if (storage == null) return;
            DateTime from = selected.Count > 0 ? selected[0].Start : SelectedInterval.Start;
            Appointment prev = null;
            foreach (Appointment a in storage.Appointments)
                if (a.Start < from && (prev == null || a.Start > prev.Start)) prev = a;
            if (prev == null) return;
            Select(new TimeInterval(prev.Start, prev.Duration), prev);
        }

        private void Select(TimeInterval interval, Appointment appointment)
        {
            SelectedInterval = interval;
            selected.Clear();
            if (appointment != null) selected.Add(appointment);
            Invalidate();
            SelectionChanged?.Invoke(this, EventArgs.Empty);
        }

        private void OnStorageChanged(object sender, EventArgs e)
        {
            selected.RemoveAll(a => !storage.Appointments.Contains(a));
            Invalidate();
        }

        public void BeginInit() { }
        public void EndInit() { Invalidate(); }

        protected override void Dispose(bool disposing)
        {
            if (disposing) popupMenu.Dispose();
            base.Dispose(disposing);
        }

        private Rectangle Grid
        {
            get
            {
                int ruler = Views.DayView.TimeRulers.Count > 0 ? 45 : 0;
                return new Rectangle(ruler, HeaderHeight, Math.Max(1, Width - ruler - 1), Math.Max(1, Height - HeaderHeight - 1));
            }
        }

        private RectangleF Place(DateTime from, TimeSpan length)
        {
            Rectangle grid = Grid;
            float dayWidth = grid.Width / (float)DayCount;
            float minuteHeight = grid.Height / 1440f;
            int day = (from.Date - start).Days;
            // The height is cut at midnight of the start day and nothing is drawn on the next
            // day's column, whereas the library splits such an appointment over every day it
            // spans.
            double minutes = Math.Min(length.TotalMinutes, 1440 - from.TimeOfDay.TotalMinutes);
            return new RectangleF(grid.Left + day * dayWidth, grid.Top + (float)from.TimeOfDay.TotalMinutes * minuteHeight,
                                  dayWidth, Math.Max(2, (float)minutes * minuteHeight));
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Graphics g = e.Graphics;
            Rectangle grid = Grid;
            float dayWidth = grid.Width / (float)DayCount;
            float slotHeight = grid.Height / 48f;

            for (int slot = 0; slot <= 48; slot++)
            {
                float y = grid.Top + slot * slotHeight;
                g.DrawLine(slot % 2 == 0 ? Pens.Silver : Pens.Gainsboro, grid.Left, y, grid.Right, y);
                if (slot % 2 == 0 && slot < 48 && grid.Left > 0 && slotHeight * 2 >= Font.Height)
                    g.DrawString((slot / 2).ToString("00") + ":00", Font, Brushes.Black, 2, y);
            }

            RectangleF sel = Place(SelectedInterval.Start, SelectedInterval.Duration);
            using (Brush b = new SolidBrush(Color.FromArgb(80, SystemColors.Highlight)))
                g.FillRectangle(b, sel);

            for (int d = 0; d < DayCount; d++)
            {
                DateTime day = start.AddDays(d);
                float x = grid.Left + d * dayWidth;
                g.DrawLine(Pens.Silver, x, 0, x, grid.Bottom);
                DayHeader header = new DayHeader(new TimeInterval(day, TimeSpan.FromDays(1)), day.ToString("dd MMMM"));
                // The handler gets only the DayHeader here, with no Graphics or Handled flag as
                // the library's custom draw arguments have, so all it can do is change the caption
                // that is then drawn.
                CustomDrawDayHeader?.Invoke(this, new CustomDrawObjectEventArgs(header));
                g.DrawString(header.Caption, Font, Brushes.Black, new RectangleF(x + 2, 2, dayWidth - 4, HeaderHeight - 2));
            }

            if (storage == null) return;
            foreach (Appointment a in storage.Appointments)
            {
                // AllDay is not read: an all-day appointment is drawn at its start time in the
                // grid, not in an all-day area as in the library, and overlapping appointments are
                // drawn over each other at full day width rather than side by side.
                if (a.Start < start || a.Start >= start.AddDays(DayCount)) continue;
                RectangleF r = Place(a.Start, a.Duration);
                r.Inflate(-2, 0);
                // Colours come from StatusId modulo six rather than from storage status colours as
                // in the library: StatusId 7 gives index 1, light green.
                using (Brush b = new SolidBrush(StatusColors[Math.Abs(a.StatusId) % StatusColors.Length]))
                    g.FillRectangle(b, r);
                g.DrawRectangle(selected.Contains(a) ? Pens.Black : Pens.Gray, r.X, r.Y, r.Width, r.Height);
                g.DrawString(a.Subject, Font, Brushes.Black, r);
            }
        }

        /// <summary>Selects the appointment or half-hour slot under the mouse; the right button then shows the menu.</summary>
        protected override void OnMouseDown(MouseEventArgs e)
        {
            Rectangle grid = Grid;
            if (grid.Contains(e.Location))
            {
                Appointment hit = null;
                if (storage != null)
                    foreach (Appointment a in storage.Appointments)
                        if (a.Start >= start && a.Start < start.AddDays(DayCount) && Place(a.Start, a.Duration).Contains(e.Location))
                            hit = a;
                if (hit != null)
                    Select(new TimeInterval(hit.Start, hit.Duration), hit);
                else
                {
                    int day = Math.Min(DayCount - 1, (int)((e.X - grid.Left) / (grid.Width / (float)DayCount)));
                    int slot = Math.Min(47, (int)((e.Y - grid.Top) / (grid.Height / 48f)));
                    Select(new TimeInterval(start.AddDays(day) + TimeSpan.FromTicks(Slot.Ticks * slot), Slot), null);
                }
            }
            base.OnMouseDown(e);
            if (e.Button == MouseButtons.Right)
            {
                // The menu is cleared and handed over empty, so it shows only the items the
                // PopupMenuShowing handler adds and nothing when it adds none; the library's menu
                // comes with its default items already in it.
                popupMenu.Items.Clear();
                PopupMenuShowing?.Invoke(this, new PopupMenuShowingEventArgs(popupMenu));
                if (popupMenu.Items.Count > 0) popupMenu.Show(this, e.Location);
            }
        }
    }
}

namespace DevExpress.XtraScheduler.Drawing
{
    public partial class SelectableIntervalViewInfo
    {
        public SelectableIntervalViewInfo(TimeInterval interval) { Interval = interval; }

        public TimeInterval Interval { get; private set; }
    }

    /// <summary>A day's heading; a CustomDrawDayHeader handler may change its caption before it is drawn.</summary>
    public partial class DayHeader : SelectableIntervalViewInfo
    {
        public DayHeader(TimeInterval interval, string caption) : base(interval) { Caption = caption; }

        public string Caption { get; set; }
    }
}
