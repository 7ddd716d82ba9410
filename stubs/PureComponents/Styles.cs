// Stand-in for PureComponents EntrySet (commercial, not available here): the style objects the designers fill in, kept as plain properties.
using System.ComponentModel;
using System.Drawing;

namespace PureComponents.EntrySet.Controls
{
    /// <summary>Form-wide colour scheme; the designers create many and set their colours and name.</summary>
    public class FormManagerStyle : Component
    {
        public string Name { get; set; }
        public Color BackColor { get; set; }
        public Color BorderColor { get; set; }
        public Color FadeColor { get; set; }
        public Color ForeColor { get; set; }
        public FillStyle FillStyle { get; set; }
    }

    public class HeaderStyle
    {
        public Color BackColor { get; set; }
        public Color FadeColor { get; set; }
        public HeaderBorderStyle BorderTop { get; set; }
        public HeaderBorderStyle BorderBottom { get; set; }
        public HeaderBorderStyle BorderLeft { get; set; }
        public HeaderBorderStyle BorderRight { get; set; }
        public FillStyle FillStyle { get; set; }
        public Font Font { get; set; }
        public Font FontSubstring { get; set; }
    }

    public class HeaderBorderStyle
    {
        public Color FadeColor { get; set; }
        public Color LineColor { get; set; }
        public float Width { get; set; }
    }

    public class EditBoxStyle
    {
        public Color BackColor { get; set; }
        public Color BorderColor { get; set; }
        public Color FadeColor { get; set; }
        public FillStyle FillStyle { get; set; }
        public Font Font { get; set; }
        public ControlProgressStyle ProgressStyle { get; set; }
    }

    public class DatePickerStyle
    {
        public Color BackColor { get; set; }
        public Color BorderColor { get; set; }
        public Color FadeColor { get; set; }
        public DatePickerCalendarStyle CalendarStyle { get; set; }
        public FillStyle FillStyle { get; set; }
        public ControlProgressStyle ProgressStyle { get; set; }
    }

    public class DatePickerCalendarStyle
    {
        public Color BackColor { get; set; }
        public Font Font { get; set; }
    }

    public class ControlProgressStyle
    {
        public Color BackColor { get; set; }
        public Color FadeColor { get; set; }
    }

    public class LabelStyle
    {
        public Font Font { get; set; }
        public Color ForeColor { get; set; }
    }

    public class ScreenTip
    {
        public Color BackColor { get; set; }
        public Color BorderColor { get; set; }
        public Color FadeColor { get; set; }
        public Font Font { get; set; }
        public Color ForeColor { get; set; }
    }

    /// <summary>Ties an entry control to its caption label.</summary>
    public class StickyLabel
    {
        public Label LabelControl { get; set; }
    }

    public class TabControlStyle
    {
        public TabButtonStyle TabButtonStyle { get; set; }
    }

    public class TabButtonStyle
    {
    }
}
