// Stand-in for the Infragistics WinForms controls, written for this program. This file:
// UltraCalendarCombo, a date box with a drop-down calendar, built on a DateTimePicker. Its Value is
// the chosen date (without time), today until something else is chosen or set.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using System.Windows.Forms;
using Infragistics.Win.UltraWinSchedule.CalendarCombo;

namespace Infragistics.Win.UltraWinSchedule
{
    public class UltraCalendarCombo : UserControl, ISupportInitialize
    {
        private readonly DateTimePicker picker = new DateTimePicker { Dock = DockStyle.Fill, Format = DateTimePickerFormat.Short };
        private readonly DateButtonsCollection dateButtons = new DateButtonsCollection();
        private object value = DateTime.Today;
        private bool setting;

        public UltraCalendarCombo()
        {
            picker.Value = DateTime.Today;
            picker.ValueChanged += (s, e) => { if (!setting) Value = picker.Value; };
            Controls.Add(picker);
            Height = picker.Height;
        }

        public DateButtonsCollection DateButtons { get { return dateButtons; } }
        public int NonAutoSizeHeight { get; set; }

        // A date, or Nothing once set to Nothing or to text that is not a date.
        public object Value
        {
            get { return value; }
            set
            {
                object date = ToDate(value);
                if (Equals(date, this.value)) return;
                this.value = date;
                if (date != null)
                {
                    setting = true;
                    try { picker.Value = Clamp((DateTime)date); }
                    finally { setting = false; }
                }
            }
        }

        public override string Text
        {
            get { return value == null ? "" : ((DateTime)value).ToString("d", CultureInfo.CurrentCulture); }
            set { Value = value; }
        }

        public void BeginInit() { }

        public void EndInit() { }

        private static object ToDate(object v)
        {
            if (v is DateTime) return ((DateTime)v).Date;
            string s = v as string;
            DateTime d;
            if (s != null && DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, out d)) return d.Date;
            return null;
        }

        private static DateTime Clamp(DateTime d)
        {
            if (d < DateTimePicker.MinimumDateTime) return DateTimePicker.MinimumDateTime;
            if (d > DateTimePicker.MaximumDateTime) return DateTimePicker.MaximumDateTime;
            return d;
        }
    }
}

namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
{
    // A button of the drop-down calendar; the picker's calendar brings its own "today" button.
    public class DateButton
    {
    }

    public class DateButtonsCollection : IEnumerable<DateButton>
    {
        private readonly List<DateButton> list = new List<DateButton>();

        public void Add(DateButton button) { list.Add(button); }

        public IEnumerator<DateButton> GetEnumerator() { return list.GetEnumerator(); }

        IEnumerator IEnumerable.GetEnumerator() { return list.GetEnumerator(); }
    }
}
