// Stands in for DevExpress XtraScheduler's storage and appointments, written from the program's calls.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;

namespace DevExpress.XtraScheduler
{
    public enum AppointmentType { Normal }

    /// <summary>Holds the appointments a scheduler shows.</summary>
    public partial class SchedulerStorage : Component, ISupportInitialize
    {
        public SchedulerStorage()
        {
            Appointments = new AppointmentStorage(this);
        }

        public SchedulerStorage(IContainer container) : this()
        {
            if (container != null) container.Add(this);
        }

        public AppointmentStorage Appointments { get; private set; }

        /// <summary>A new appointment, not yet stored, with a custom field for each mapping.</summary>
        public Appointment CreateAppointment(AppointmentType type)
        {
            Appointment a = new Appointment(type);
            foreach (AppointmentCustomFieldMapping m in Appointments.CustomFieldMappings)
                a.CustomFields[m.Name] = null;
            return a;
        }

        /// <summary>Raised whenever the appointments change, so the schedulers showing them redraw.</summary>
        internal event EventHandler Changed;

        internal void OnChanged()
        {
            Changed?.Invoke(this, EventArgs.Empty);
        }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public partial class AppointmentStorage : Collection<Appointment>
    {
        private readonly SchedulerStorage storage;

        internal AppointmentStorage(SchedulerStorage storage)
        {
            this.storage = storage;
            CustomFieldMappings = new Collection<AppointmentCustomFieldMapping>();
        }

        /// <summary>The custom fields, in order: CustomFields(0) is the first mapping's.</summary>
        public Collection<AppointmentCustomFieldMapping> CustomFieldMappings { get; private set; }

        protected override void InsertItem(int index, Appointment item) { base.InsertItem(index, item); storage.OnChanged(); }
        protected override void SetItem(int index, Appointment item) { base.SetItem(index, item); storage.OnChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); storage.OnChanged(); }
        protected override void ClearItems() { base.ClearItems(); storage.OnChanged(); }
    }

    public partial class AppointmentCustomFieldMapping
    {
        public AppointmentCustomFieldMapping(string name, string member)
        {
            Name = name;
            Member = member;
        }

        public string Name { get; set; }
        /// <summary>
        /// Nothing here reads Member, so custom fields get values only when set by hand, unlike the
        /// library, which fills them from the named member of its bound data.
        /// </summary>
        public string Member { get; set; }
    }

    public partial class Appointment
    {
        public Appointment(AppointmentType type)
        {
            Type = type;
            Subject = "";
            Description = "";
            CustomFields = new CustomFieldCollection();
        }

        public AppointmentType Type { get; private set; }
        /// <summary>
        /// Setting these raises no storage Changed event in this stub, so a scheduler redraws only
        /// on its next paint or RefreshData, while the library reports each appointment change to
        /// its storage.
        /// </summary>
        public DateTime Start { get; set; }
        public TimeSpan Duration { get; set; }
        public string Subject { get; set; }
        public string Description { get; set; }
        public bool AllDay { get; set; }
        public int StatusId { get; set; }
        public CustomFieldCollection CustomFields { get; private set; }
    }

    /// <summary>An appointment's extra values, by name or by position (in the order first set).</summary>
    public partial class CustomFieldCollection
    {
        private readonly List<string> names = new List<string>();
        private readonly List<object> values = new List<object>();

        public int Count { get { return names.Count; } }

        public object this[string name]
        {
            get
            {
                int i = names.IndexOf(name);
                return i < 0 ? null : values[i];
            }
            set
            {
                int i = names.IndexOf(name);
                if (i < 0) { names.Add(name); values.Add(value); }
                else values[i] = value;
            }
        }

        public object this[int index]
        {
            get { return values[index]; }
            set { values[index] = value; }
        }
    }

    /// <summary>A span of time: a selected slot, a day, an appointment's time.</summary>
    public partial class TimeInterval
    {
        public TimeInterval(DateTime start, TimeSpan duration)
        {
            Start = start;
            Duration = duration;
        }

        public DateTime Start { get; set; }
        public TimeSpan Duration { get; set; }
    }
}
