// Stand-in for the DevExpress editors' repository items (DevExpress.XtraEditors.Repository) that the
// localisation (009) reaches: the caption of a check box and the rows of a look-up list.
namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItemCheckEdit : RepositoryItem
    {
        public string Caption { get; set; }
    }

    public class RepositoryItemLookUpEdit : RepositoryItem
    {
        public object DataSource { get; set; }
    }
}
