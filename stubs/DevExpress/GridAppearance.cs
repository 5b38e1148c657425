// Stand-in for the DevExpress grid view's row appearances (DevExpress.XtraGrid.Views.Grid): the even and odd rows'
// and the row separator's colours that the designers set, and the behaviour options.
using DevExpress.Utils;

namespace DevExpress.XtraGrid.Views.Grid
{
    public class GridViewAppearances : AppearanceObject
    {
        public AppearanceObject EvenRow { get; } = new AppearanceObject();
        public AppearanceObject OddRow { get; } = new AppearanceObject();
        public AppearanceObject RowSeparator { get; } = new AppearanceObject();
    }

    public partial class GridOptionsBehavior
    {
        public bool ImmediateUpdateRowPosition { get; set; }
    }

    public partial class GridView
    {
        public new GridViewAppearances Appearance { get; } = new GridViewAppearances();
    }
}
