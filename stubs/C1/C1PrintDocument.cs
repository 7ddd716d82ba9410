// Stand-in for ComponentOne C1PrintDocument (commercial, not available here): the document-engine objects a form designer fills in, kept as plain properties.
using System.Drawing;

namespace C1.C1PrintDocument
{
    /// <summary>Designer-made placeholder document; C1PrintPreview shows nothing for it.</summary>
    public class C1DocEngine
    {
        public string DisplayName { get; set; }
        public string Name { get; set; }
        public DocEngine.Render.Root rnd { get; set; }
        public DocEngine.Src.DrawelRoot src { get; set; }
        public C1.Util.UIStrings UIStrings { get; set; }
    }
}

namespace C1.C1PrintDocument.DocEngine.Render
{
    public class Root
    {
    }
}

namespace C1.C1PrintDocument.DocEngine.Src
{
    /// <summary>Settings shared by the drawing elements.</summary>
    public abstract class Drawel
    {
        public C1DColors bc { get; set; }
        public Widths bo { get; set; }
        public Widths pa { get; set; }
        public Font f { get; set; }
        public long i { get; set; }
        public string n { get; set; }
        public string s { get; set; }
        public object ud { get; set; }
        public object hh { get; set; }
        public object ib { get; set; }
        public object iba { get; set; }
        public object mi { get; set; }
        public object oi { get; set; }
        public object sp { get; set; }
        public object ww { get; set; }
        public object xx { get; set; }
        public object yy { get; set; }
    }

    public class DrawelRoot : Drawel
    {
        public object dct { get; set; }
        public DrawelText pf { get; set; }
        public DrawelText ph { get; set; }
        public object ps { get; set; }
        public bool rf { get; set; }
    }

    public class DrawelText : Drawel
    {
        public int bl { get; set; }
        public Color cb { get; set; }
        public Color cf { get; set; }
        public string gn { get; set; }
        public string gt { get; set; }
        public string t { get; set; }
        public Names.HorzTextAlignment th { get; set; }
    }

    public class C1DColors
    {
        public Color Top { get; set; }
        public Color Bottom { get; set; }
        public Color Left { get; set; }
        public Color Right { get; set; }
    }

    public class Widths
    {
    }
}

namespace C1.C1PrintDocument.DocEngine.Src.Names
{
    public enum HorzTextAlignment
    {
        Right
    }
}

namespace C1.Util
{
    public class UIStrings
    {
        public string[] Content { get; set; }
    }
}
