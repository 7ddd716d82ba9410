// Stand-in for Infragistics UltraWinEditors, UltraWinMaskedEdit and UltraWinSchedule (commercial,
// not available here): currency editor and calendar combo, written from this program's calls.
// UltraCurrencyEditor keeps a decimal Value shown as currency text; UltraCalendarCombo is a
// DateTimePicker whose Value is the date. Mask, button and border settings are plain properties.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using System.Windows.Forms;

namespace Infragistics.Win.UltraWinEditors
{
    public class UltraCurrencyEditor : TextBox, ISupportInitialize
    {
        private decimal value;
        private bool showing;
        private bool edited;

        public UltraCurrencyEditor()
        {
            TextAlign = HorizontalAlignment.Right;
            Display(0m);
        }

        public Infragistics.Win.Appearance Appearance { get; set; }

        /// <summary>A transparent colour, which a text box cannot paint, falls back to the default colour.</summary>
        public override System.Drawing.Color BackColor
        {
            get => base.BackColor;
            set => base.BackColor = value.A < 255 ? System.Drawing.Color.Empty : value;
        }

        public new UIElementBorderStyle BorderStyle { get; set; }
        public UIElementButtonStyle ButtonStyle { get; set; }
        public UltraWinMaskedEdit.MaskMode MaskDisplayMode { get; set; }
        public char PromptChar { get; set; }

        /// <summary>The amount (including what the user has typed); setting it shows it as currency text.</summary>
        public decimal Value
        {
            get
            {
                if (edited && TryParse(base.Text, out decimal typed))
                    return typed;
                return value;
            }
            set => Display(value);
        }

        /// <summary>The currency text shown; setting a number (e.g. "12.5") sets Value.</summary>
        public new string Text
        {
            get => base.Text;
            set => Display(TryParse(value, out decimal parsed) ? parsed : this.value);
        }

        protected override void OnTextChanged(EventArgs e)
        {
            if (!showing)
                edited = true;
            base.OnTextChanged(e);
        }

        /// <summary>When focus leaves, the typed amount is shown formatted; unreadable text is put back.</summary>
        protected override void OnLeave(EventArgs e)
        {
            Display(Value);
            base.OnLeave(e);
        }

        private void Display(decimal amount)
        {
            value = amount;
            edited = false;
            showing = true;
            base.Text = Format(amount);
            showing = false;
        }

        private static string Format(decimal amount) => amount.ToString("C", CultureInfo.CurrentCulture);

        private static bool TryParse(string text, out decimal amount) =>
            decimal.TryParse(text, NumberStyles.Currency, CultureInfo.CurrentCulture, out amount) ||
            decimal.TryParse(text, NumberStyles.Currency, CultureInfo.InvariantCulture, out amount);

        void ISupportInitialize.BeginInit()
        {
        }

        void ISupportInitialize.EndInit()
        {
        }
    }
}

namespace Infragistics.Win.UltraWinMaskedEdit
{
    public enum MaskMode { IncludeLiterals, IncludePromptChars }
}

namespace Infragistics.Win.UltraWinSchedule
{
    using Infragistics.Win.UltraWinSchedule.CalendarCombo;

    /// <summary>A DateTimePicker: Value is the chosen date (its ToString gives the date's text).</summary>
    public class UltraCalendarCombo : DateTimePicker, ISupportInitialize
    {
        public UltraCalendarCombo()
        {
            Format = DateTimePickerFormat.Short;
        }

        public UIElementBorderStyle BorderStyle { get; set; }
        public UIElementButtonStyle ButtonStyle { get; set; }
        public DateButtonsCollection DateButtons { get; } = new DateButtonsCollection();
        public int NonAutoSizeHeight { get; set; }

        void ISupportInitialize.BeginInit()
        {
        }

        void ISupportInitialize.EndInit()
        {
        }
    }

    public class DateButtonsCollection
    {
        private readonly List<DateButton> buttons = new List<DateButton>();

        public int Count => buttons.Count;
        public void Add(DateButton button) => buttons.Add(button);
    }
}

namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
{
    /// <summary>A drop-down button setting; none of its members are used.</summary>
    public class DateButton
    {
    }
}
