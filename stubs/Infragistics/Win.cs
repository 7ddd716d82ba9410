// Stand-in for Infragistics.Win (commercial, not available here): the shared Appearance object and
// enums, written from this program's calls. Appearances are plain settings and are not rendered,
// except that grid cells honour BackColor/ForeColor.
using System.Drawing;

namespace Infragistics.Win
{
    public class Appearance
    {
        public Color BackColor { get; set; }
        public Color BackColor2 { get; set; }
        public Color ForeColor { get; set; }
        public Color BorderColor { get; set; }
        public GradientStyle BackGradientStyle { get; set; }
        public GradientAlignment BackGradientAlignment { get; set; }
        public FontData FontData { get; } = new FontData();
        /// <summary>An image key (String) or an Image.</summary>
        public object Image { get; set; }
        public Alpha ImageBackgroundAlpha { get; set; }
        public Alpha ThemedElementAlpha { get; set; }
        public TextTrimming TextTrimming { get; set; }
    }

    public class FontData
    {
        public string BoldAsString { get; set; }
        public string Name { get; set; }
        public float SizeInPoints { get; set; }
    }

    /// <summary>0 means "not set".</summary>
    public enum DefaultableBoolean { True = 1, False = 2 }

    public enum Alpha { Opaque, Transparent, UseAlphaLevel }
    public enum EmbeddableElementDisplayStyle { OfficeXP }
    public enum GradientAlignment { Element }
    public enum GradientStyle { Horizontal, Vertical }
    public enum HeaderStyle { WindowsXPCommand, XPThemed }
    public enum TextTrimming { EllipsisCharacter }
    public enum UIElementBorderStyle { Dotted, None, Solid }
    public enum UIElementButtonStyle { Borderless, Button, Button3DOldStyle, ButtonSoft }
}
