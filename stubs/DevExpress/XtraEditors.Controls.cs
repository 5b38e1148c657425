// Stand-in for the DevExpress text editors' settings (DevExpress.XtraEditors): the repository item that a text box's
// Properties are, with the appearance and length that the forms' designers set.
using DevExpress.Utils;

namespace DevExpress.XtraEditors.Repository
{
    /// <summary>The settings of a text box with buttons; the text box itself is a plain Windows Forms text box.</summary>
    public class RepositoryItemButtonEdit : RepositoryItem
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public int MaxLength { get; set; }
    }
}
