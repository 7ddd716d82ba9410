// Stand-in for Infragistics (commercial, not available here): namespaces the program imports but
// takes nothing from. Each needs one public type so that C# `using` and VB `Imports` resolve.
namespace Infragistics.Shared
{
    /// <summary>Placeholder; nothing from this namespace is used.</summary>
    public static class SharedPlaceholder { }
}

namespace Infragistics.Win.UltraWinToolTip
{
    /// <summary>Placeholder; nothing from this namespace is used.</summary>
    public static class ToolTipPlaceholder { }
}

namespace Infragistics.Win.Printing
{
    /// <summary>Placeholder; nothing from this namespace is used.</summary>
    public static class PrintingPlaceholder { }
}

namespace Infragistics.UltraChart.Core.Primitives
{
    /// <summary>Placeholder; nothing from this namespace is used.</summary>
    public static class PrimitivesPlaceholder { }
}
