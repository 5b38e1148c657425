// Stand-in for the DevExpress text editors' settings (DevExpress.XtraEditors.Repository.RepositoryItemTextEdit): what the
// forms' designers set on a text box's Properties; the text box itself is a plain Windows Forms one (Framework/NTSTextBox.vb).
using DevExpress.Utils;

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItemTextEdit : RepositoryItem
    {
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public AppearanceObject AppearanceDisabled { get; } = new AppearanceObject();
        public int MaxLength { get; set; }
    }
}
