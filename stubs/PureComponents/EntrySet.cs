// Stand-in for PureComponents EntrySet/ActionSet (commercial, not available here): licensing keys, marks and fill styles, written from this program's calls.
namespace PureComponents.EntrySet
{
    /// <summary>Run-time licence key; stored and nothing more.</summary>
    public static class Licensing
    {
        public static string RunTimeLicenseKey { get; set; }
    }

    /// <summary>Imported by the program (Imports PureComponents.EntrySet.modEntrySet); it has no used members.</summary>
    public static class modEntrySet
    {
    }

    /// <summary>A mark drawn beside an entry control; a plain designer setting.</summary>
    public class Mark
    {
        public MarkStyle Style { get; set; } = new MarkStyle();
    }

    /// <summary>Look of a mark; the designer only constructs it.</summary>
    public class MarkStyle
    {
    }

    /// <summary>Background fill of the styled controls; only the members the designers set.</summary>
    public enum FillStyle
    {
        None,
        Flat,
        Simple,
        Horizontal,
        Vertical,
        Gradient_Horizontal,
        Gradient_Vertical,
        GradientVertical,
        GradientUp,
        ForwardDiagonal,
        Diagonal2,
        CenterFade,
        VerticalFade,
        RoundHorizontalBump,
        Glass,
        Plaid,
        RainBow,
        Camera,
        XP
    }
}

namespace PureComponents.ActionSet
{
    /// <summary>Run-time licence key; stored and nothing more.</summary>
    public static class Licensing
    {
        public static string RunTimeLicenseKey { get; set; }
    }
}
