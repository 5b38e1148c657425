// Stand-in for DevExpress.XtraGrid: the grid view's appearances of its even and odd rows and the behaviour option
// that the forms' designers set; the plain grid keeps them.
using DevExpress.Utils;

namespace DevExpress.XtraGrid.Views.Grid
{
    /// <summary>The view's appearance, with that of its even and odd rows.</summary>
    public class GridViewAppearances : AppearanceObject
    {
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
    }

    public partial class GridView
    {
        public new GridViewAppearances Appearance { get; } = new GridViewAppearances();
    }

    public partial class GridOptionsBehavior
    {
        public bool ImmediateUpdateRowPosition { get; set; }
    }
}
