// Stand-in for Skybound.VisualStyles, a renderer library that NuGet does not serve: the calls are
// accepted and the controls keep the look of the platform.
using System.ComponentModel;
using System.Windows.Forms;

namespace Skybound.VisualStyles
{
    public class VisualStyleContext
    {
        public static VisualStyleContext Create()
        {
            return new VisualStyleContext();
        }
    }

    public enum VisualStyleEnhanced
    {
        GroupBox
    }

    public class VisualStyleFilter : Component
    {
        public static VisualStyleFilter Global { get; } = new VisualStyleFilter();

        public void SetVisualStyleEnhanced(Control control, VisualStyleEnhanced enhanced) { }
    }
}
