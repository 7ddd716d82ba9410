// Stand-in for PureComponents EntrySet controls (commercial, not available here): plain Windows Forms controls carrying the properties the designers set.
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace PureComponents.EntrySet.Controls
{
    /// <summary>Form caption bar: draws its Image and, beside it, its Text.</summary>
    public class Header : Control
    {
        private Image image;
        private ContentAlignment imageAlign = ContentAlignment.MiddleLeft;
        private ContentAlignment textAlign = ContentAlignment.MiddleLeft;
        private HeaderStyle style = new HeaderStyle();

        public Header()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.UserPaint | ControlStyles.AllPaintingInWmPaint
                | ControlStyles.OptimizedDoubleBuffer | ControlStyles.ResizeRedraw, true);
        }

        public Image Image
        {
            get { return image; }
            set { image = value; Invalidate(); }
        }

        public ContentAlignment ImageAlign
        {
            get { return imageAlign; }
            set { imageAlign = value; Invalidate(); }
        }

        public ContentAlignment TextAlign
        {
            get { return textAlign; }
            set { textAlign = value; Invalidate(); }
        }

        /// <summary>Look of the header; only its Font is used (for the text).</summary>
        public HeaderStyle Style
        {
            get { return style; }
            set { style = value ?? new HeaderStyle(); Invalidate(); }
        }

        protected override void OnTextChanged(System.EventArgs e)
        {
            base.OnTextChanged(e);
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            Rectangle textArea = ClientRectangle;
            textArea.Inflate(-4, 0);
            if (image != null)
            {
                Rectangle imageArea = Align(textArea, image.Size, imageAlign);
                e.Graphics.DrawImage(image, imageArea);
                // An image on the left or right pushes the text aside.
                if (IsLeft(imageAlign))
                {
                    textArea = Rectangle.FromLTRB(imageArea.Right + 6, textArea.Top, textArea.Right, textArea.Bottom);
                }
                else if (IsRight(imageAlign))
                {
                    textArea = Rectangle.FromLTRB(textArea.Left, textArea.Top, imageArea.Left - 6, textArea.Bottom);
                }
            }
            TextFormatFlags flags = TextFormatFlags.SingleLine | TextFormatFlags.EndEllipsis;
            flags |= IsLeft(textAlign) ? TextFormatFlags.Left : IsRight(textAlign) ? TextFormatFlags.Right : TextFormatFlags.HorizontalCenter;
            flags |= (textAlign & (ContentAlignment.TopLeft | ContentAlignment.TopCenter | ContentAlignment.TopRight)) != 0 ? TextFormatFlags.Top
                : (textAlign & (ContentAlignment.BottomLeft | ContentAlignment.BottomCenter | ContentAlignment.BottomRight)) != 0 ? TextFormatFlags.Bottom
                : TextFormatFlags.VerticalCenter;
            TextRenderer.DrawText(e.Graphics, Text, style.Font ?? Font, textArea, ForeColor, flags);
        }

        private static bool IsLeft(ContentAlignment a)
        {
            return (a & (ContentAlignment.TopLeft | ContentAlignment.MiddleLeft | ContentAlignment.BottomLeft)) != 0;
        }

        private static bool IsRight(ContentAlignment a)
        {
            return (a & (ContentAlignment.TopRight | ContentAlignment.MiddleRight | ContentAlignment.BottomRight)) != 0;
        }

        private static Rectangle Align(Rectangle area, Size size, ContentAlignment a)
        {
            int x = IsLeft(a) ? area.Left : IsRight(a) ? area.Right - size.Width : area.Left + (area.Width - size.Width) / 2;
            int y = (a & (ContentAlignment.TopLeft | ContentAlignment.TopCenter | ContentAlignment.TopRight)) != 0 ? area.Top
                : (a & (ContentAlignment.BottomLeft | ContentAlignment.BottomCenter | ContentAlignment.BottomRight)) != 0 ? area.Bottom - size.Height
                : area.Top + (area.Height - size.Height) / 2;
            return new Rectangle(new Point(x, y), size);
        }
    }

    /// <summary>Caption label.</summary>
    public class Label : System.Windows.Forms.Label, ISupportInitialize
    {
        public LabelStyle Style { get; set; } = new LabelStyle();

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    /// <summary>Single-line text entry.</summary>
    public class EditBox : TextBox, ISupportInitialize
    {
        public object Description { get; set; }
        public string HintText { get; set; }
        public Mark LeftMark { get; set; } = new Mark();
        public Mark RightMark { get; set; } = new Mark();
        public ScreenTip ScreenTip { get; set; }
        public StickyLabel StickyLabel { get; set; }
        public EditBoxStyle Style { get; set; } = new EditBoxStyle();

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    /// <summary>Date entry.</summary>
    public class DatePicker : DateTimePicker, ISupportInitialize
    {
        public object Description { get; set; }
        public Mark LeftMark { get; set; } = new Mark();
        public Mark RightMark { get; set; } = new Mark();
        public ScreenTip ScreenTip { get; set; }
        public StickyLabel StickyLabel { get; set; }
        public DatePickerStyle Style { get; set; } = new DatePickerStyle();

        /// <summary>The date; a date outside the picker's range (the designer's empty date) is ignored.</summary>
        public new System.DateTime Value
        {
            get { return base.Value; }
            set
            {
                // A date outside MinDate..MaxDate is dropped silently here and the old Value
                // stays, whereas the base DateTimePicker.Value setter throws
                // ArgumentOutOfRangeException for such a date.
                if (value >= MinDate && value <= MaxDate)
                    base.Value = value;
            }
        }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    /// <summary>Tab page holding entry controls.</summary>
    public class TabPage : System.Windows.Forms.TabPage
    {
        public TabControlStyle Style { get; set; } = new TabControlStyle();
    }
}
