// Stand-in for the DevExpress grid (DevExpress.XtraGrid): a grid control whose view shows and edits the rows
// of its data source in a plain DataGridView, one column for each visible view column.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraGrid
{
    public enum ColumnFilterMode { Value, DisplayText }

    public class EmbeddedNavigator { public string Name { get; set; } }

    public class ViewCollection : List<BaseView> { }

    public class GridControl : UserControl, ISupportInitialize
    {
        private object dataSource;
        private BaseView mainView;

        public GridControl()
        {
            Table = new GridTable
            {
                Dock = DockStyle.Fill,
                AutoGenerateColumns = false,
                AllowUserToAddRows = false,
                AllowUserToDeleteRows = false,
                RowHeadersWidth = 24,
                SelectionMode = DataGridViewSelectionMode.CellSelect,
                MultiSelect = false,
                EditMode = DataGridViewEditMode.EditOnKeystrokeOrF2,
            };
            Table.DataError += (s, e) =>
            {
                e.ThrowException = false;
                Table.CancelEdit();
                MessageBox.Show(FindForm(), e.Exception.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error);
            };
            Controls.Add(Table);
        }

        /// <summary>The DataGridView that draws the rows.</summary>
        public DataGridView Table { get; }
        public EmbeddedNavigator EmbeddedNavigator { get; } = new EmbeddedNavigator();
        public ViewCollection ViewCollection { get; } = new ViewCollection();
        public List<DevExpress.XtraEditors.Repository.RepositoryItem> RepositoryItems { get; } = new List<DevExpress.XtraEditors.Repository.RepositoryItem>();

        public BaseView MainView
        {
            get { return mainView; }
            set { mainView = value; if (value != null) value.GridControl = this; }
        }

        public object DataSource
        {
            get { return dataSource; }
            set
            {
                if (dataSource is BindingSource vecchia) vecchia.ListChanged -= RigheCambiate;
                dataSource = value;
                BuildColumns();
                Table.DataSource = value;
                if (value is BindingSource nuova) nuova.ListChanged += RigheCambiate;
            }
        }

        /// <summary>
        /// Mono's DataView tells of a new row again when the row is committed, and the DataGridView then draws it
        /// twice: where the rows drawn no longer match the list, they are read again.
        /// </summary>
        private void RigheCambiate(object sender, ListChangedEventArgs e)
        {
            BindingSource bs = (BindingSource)sender;
            if (e.ListChangedType != ListChangedType.ItemAdded || Table.Rows.Count == bs.Count) return;
            // A new row committed while the grid moves its current cell: the rows are read once the move is over.
            if (((GridTable)Table).MovingCurrentCell) Dopo(() => Rileggi(bs)); else Rileggi(bs);
        }

        /// <summary>The DataGridView of the grid, which tells whether it is moving its current cell.</summary>
        private class GridTable : DataGridView
        {
            private int moves;

            public bool MovingCurrentCell { get { return moves > 0; } }

            protected override bool SetCurrentCellAddressCore(int columnIndex, int rowIndex, bool setAnchorCellAddress, bool validateCurrentCell, bool throughMouseClick)
            {
                // The grid moves off a row that its list took away: the row's open editor closes without handing its
                // value on, as the row no longer holds it and no other row may take it.
                if (IsCurrentCellInEditMode && Parent is GridControl g && g.Rimozione) CancelEdit();
                moves++;
                try { return base.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick); }
                finally { moves--; }
            }

            /// <summary>
            /// Mono's grid opens the editor of a cell on the release of a key that opens it (F4 in a combo cell) even where the
            /// key's press ran a shortcut, as Cancella does: an editor opens on a key's press only.
            /// </summary>
            protected override bool ProcessKeyEventArgs(ref Message m)
            {
                return m.Msg != 0x101 && base.ProcessKeyEventArgs(ref m); // WM_KEYUP
            }

            /// <summary>
            /// Mono's grid moves its current cell off a row being taken away to the row after it, and keeps that row's old
            /// address (and list position) once the row has moved up: the row that now stands in the place is current.
            /// </summary>
            protected override void OnRowsRemoved(DataGridViewRowsRemovedEventArgs e)
            {
                base.OnRowsRemoved(e);
                if (CurrentCell == null || CurrentCellAddress.Y == CurrentCell.RowIndex) return;
                SetCurrentCellAddressCore(CurrentCell.ColumnIndex, CurrentCell.RowIndex, true, false, false);
                if (DataSource != null) BindingContext[DataSource, DataMember].Position = CurrentCell.RowIndex;
            }

            /// <summary>An editor that closes with the keyboard (Escape, a row taken away) hands it back to the grid, as Enter does.</summary>
            protected override void OnControlRemoved(ControlEventArgs e)
            {
                base.OnControlRemoved(e);
                if (e.Control.Focused) Focus();
            }

            /// <summary>
            /// A key pressed in an open cell editor, which does not reach the form's KeyDown under Mono, runs the shortcut of
            /// the form's bars first, as the bar manager catches its shortcuts whichever control has the focus.
            /// </summary>
            protected override bool ProcessCmdKey(ref Message msg, Keys keyData)
            {
                return IsCurrentCellInEditMode && DevExpress.XtraBars.BarManager.ProcessShortcut(FindForm(), keyData) || base.ProcessCmdKey(ref msg, keyData);
            }
        }

        /// <summary>Runs azione once the grid is done with the message it handles (at once where it has no window).</summary>
        internal void Dopo(Action azione) { if (IsHandleCreated) BeginInvoke(azione); else azione(); }

        /// <summary>Reads the rows again, keeping the focus on the list's position and the current column.</summary>
        internal void Rileggi(BindingSource bs)
        {
            int col = Table.CurrentCell == null ? -1 : Table.CurrentCell.ColumnIndex;
            Rilettura = true;
            try
            {
                bs.ResetBindings(false);
                if (col >= 0 && bs.Position >= 0 && bs.Position < Table.Rows.Count) Table.CurrentCell = Table.Rows[bs.Position].Cells[col];
            }
            finally
            {
                Rilettura = false;
            }
        }

        /// <summary>True while the rows are read again: the focus that moves meanwhile is no user's.</summary>
        internal bool Rilettura { get; private set; }

        /// <summary>
        /// Whether the grid is taking away rows that its list no longer holds: the current cell that it moves meanwhile
        /// is no user's, and holding the focus on a row being taken away would leave the grid on a cell it no longer has.
        /// </summary>
        internal bool Rimozione { get { return dataSource is BindingSource bs && Table.Rows.Count > bs.Count; } }

        private bool inInit;

        public void BeginInit() { inInit = true; }
        public void EndInit() { inInit = false; BuildColumns(); }

        /// <summary>A column shown or moved once the grid is built: the grid's columns are built again.</summary>
        internal void ColonneCambiate() { if (!inInit && Table.Columns.Count > 0) BuildColumns(); }

        /// <summary>One DataGridView column for each visible column of the main view, in visible order.</summary>
        public void BuildColumns()
        {
            ColumnView view = mainView as ColumnView;
            if (view == null) return;
            Table.Columns.Clear();
            foreach (GridColumn c in view.Columns) c.TableColumn = null;
            foreach (GridColumn c in view.Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex))
            {
                DataGridViewColumn col = c.CreateTableColumn();
                col.Name = c.Name ?? c.FieldName;
                col.DataPropertyName = c.FieldName;
                col.HeaderText = c.Caption;
                col.Width = c.Width > 0 ? c.Width : 75;
                col.SortMode = DataGridViewColumnSortMode.NotSortable;
                if (c.AppearanceCell.Options.UseBackColor && !c.AppearanceCell.BackColor.IsEmpty) col.DefaultCellStyle.BackColor = c.AppearanceCell.BackColor;
                col.DefaultCellStyle.WrapMode = c.AppearanceCell.TextOptions.WordWrap == WordWrap.Wrap ? DataGridViewTriState.True : DataGridViewTriState.False;
                col.Tag = c;
                c.TableColumn = col;
                c.RefreshReadOnly();
                Table.Columns.Add(col);
            }
        }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        public DefaultBoolean AllowSort { get; set; }
        public bool AllowEdit { get; set; } = true;
        public bool ReadOnly { get; set; }
        public bool AllowFocus { get; set; } = true;
        public bool AllowGroup { get; set; }
        public bool AllowMove { get; set; }
        public bool ShowInCustomizationForm { get; set; }
    }

    public class OptionsColumnFilter { public bool AllowFilter { get; set; } }

    public class GridColumn : Component
    {
        private bool visible;
        private int visibleIndex = -1;
        private string caption = "";

        public string Name { get; set; }
        public string FieldName { get; set; }
        public string Caption { get { return caption; } set { caption = value; if (TableColumn != null) TableColumn.HeaderText = value; } }
        public bool Visible
        {
            get { return visible; }
            set { visible = value; if (TableColumn != null) TableColumn.Visible = value; else if (value) View?.GridControl?.ColonneCambiate(); }
        }
        public int VisibleIndex
        {
            get { return visibleIndex; }
            set { if (visibleIndex == value) return; visibleIndex = value; if (TableColumn != null) View?.GridControl?.ColonneCambiate(); }
        }
        public int Width { get; set; }
        public int MinWidth { get; set; }
        public ColumnFilterMode FilterMode { get; set; }
        public DevExpress.Data.UnboundColumnType UnboundType { get; set; }
        public AppearanceObject AppearanceCell { get; } = new AppearanceObject();
        public OptionsColumn OptionsColumn { get; } = new OptionsColumn();
        public OptionsColumnFilter OptionsFilter { get; } = new OptionsColumnFilter();
        public DevExpress.XtraEditors.Repository.RepositoryItem ColumnEdit { get; set; }
        public ColumnView View { get; internal set; }
        /// <summary>The DataGridView column that draws this column, once the grid is built.</summary>
        public DataGridViewColumn TableColumn { get; internal set; }

        /// <summary>Whether the column's values may be edited, as far as the column itself goes.</summary>
        protected virtual bool AllowsEdit { get { return OptionsColumn.AllowEdit && !OptionsColumn.ReadOnly; } }

        /// <summary>The grid's column takes typing where this column and its view allow it.</summary>
        public void RefreshReadOnly() { if (TableColumn != null) TableColumn.ReadOnly = !AllowsEdit || View == null || !View.Editable; }

        /// <summary>The kind of DataGridView column that edits this column's values.</summary>
        public virtual DataGridViewColumn CreateTableColumn()
        {
            var combo = ColumnEdit as DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox;
            if (combo == null) return new DataGridViewTextBoxColumn();
            var items = new DataTable();
            items.Columns.Add("Description", typeof(string));
            items.Columns.Add("Value", combo.Items.Count > 0 && combo.Items[0].Value != null ? combo.Items[0].Value.GetType() : typeof(object));
            foreach (var i in combo.Items) items.Rows.Add(i.Description, i.Value);
            return CreateComboColumn(items, "Description", "Value");
        }

        /// <summary>A combo column on the rows of items: it shows their displayMember and stores their valueMember.</summary>
        protected static DataGridViewColumn CreateComboColumn(DataTable items, string displayMember, string valueMember)
        {
            return new DataGridViewComboBoxColumn { CellTemplate = new ComboCell(), DataSource = items, DisplayMember = displayMember, ValueMember = valueMember };
        }

        /// <summary>A combo cell shows its value by the description of the item that has it, and stores the value of the item chosen.</summary>
        private class ComboCell : DataGridViewComboBoxCell
        {
            protected override object GetFormattedValue(object value, int rowIndex, ref DataGridViewCellStyle cellStyle, TypeConverter valueTypeConverter, TypeConverter formattedValueTypeConverter, DataGridViewDataErrorContexts context)
            {
                return base.GetFormattedValue(Item(value, ValueMember, DisplayMember) ?? value, rowIndex, ref cellStyle, valueTypeConverter, formattedValueTypeConverter, context);
            }

            public override object ParseFormattedValue(object formattedValue, DataGridViewCellStyle cellStyle, TypeConverter formattedValueTypeConverter, TypeConverter valueTypeConverter)
            {
                return Item(formattedValue, DisplayMember, ValueMember) ?? base.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter);
            }

            /// <summary>The editor opens on the item that the cell shows (Mono's looks for it among the rows of items, not their descriptions).</summary>
            public override void InitializeEditingControl(int rowIndex, object initialFormattedValue, DataGridViewCellStyle dataGridViewCellStyle)
            {
                base.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle);
                ComboBox editor = (ComboBox)DataGridView.EditingControl;
                editor.SelectedIndex = editor.FindStringExact(Convert.ToString(initialFormattedValue));
            }

            /// <summary>Of the item whose column from holds value, its column to; null where no item holds it.</summary>
            private object Item(object value, string from, string to)
            {
                DataRow r = (DataSource as DataTable)?.Rows.Cast<DataRow>().FirstOrDefault(x => Convert.ToString(x[from]) == Convert.ToString(value));
                return r?[to];
            }
        }
    }

    public class GridColumnCollection : List<GridColumn>
    {
        private readonly ColumnView view;
        public GridColumnCollection(ColumnView view) { this.view = view; }
        public new void AddRange(IEnumerable<GridColumn> cols) { foreach (GridColumn c in cols) Add(c); }
        public new void Add(GridColumn c) { c.View = view; base.Add(c); }
        public GridColumn this[string fieldName]
        {
            get { return this.FirstOrDefault(c => string.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase)) ?? this.FirstOrDefault(c => c.Name == fieldName); }
        }
    }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public enum ShowFilterPanelMode { Default, ShowAlways, Never }

    public class RowAllowEventArgs : EventArgs
    {
        public RowAllowEventArgs(int rowHandle, bool allow) { RowHandle = rowHandle; Allow = allow; }
        public int RowHandle { get; }
        public bool Allow { get; set; }
    }

    public delegate void RowAllowEventHandler(object sender, RowAllowEventArgs e);

    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int prev, int focused) { FocusedRowHandle = focused; }
        public int FocusedRowHandle { get; }
    }

    public delegate void FocusedRowChangedEventHandler(object sender, FocusedRowChangedEventArgs e);

    public class BaseView : Component, ISupportInitialize
    {
        private GridControl grid;
        public string Name { get; set; }
        public virtual GridControl GridControl { get { return grid; } set { grid = value; if (value != null) Attach(value); } }
        public AppearanceObject Appearance { get; } = new AppearanceObject();
        public virtual void BeginInit() { }
        public virtual void EndInit() { }
        protected virtual void Attach(GridControl g) { }
    }

    public class ColumnView : BaseView
    {
        private int lastRow = -1;
        private bool movingBack;

        public ColumnView() { Columns = new GridColumnCollection(this); }

        public GridColumnCollection Columns { get; }
        public bool Editable { get; set; } = true;
        public event FocusedRowChangedEventHandler FocusedRowChanged;
        /// <summary>Raised before the focus leaves a row with pending edits; a refusal keeps the focus there.</summary>
        public event RowAllowEventHandler BeforeLeaveRow;

        protected DataGridView Table { get { return GridControl?.Table; } }

        protected override void Attach(GridControl g)
        {
            g.Table.CurrentCellChanged += (s, e) =>
            {
                int now = FocusedRowHandle;
                if (now == lastRow || movingBack || g.Rilettura || g.Rimozione) return;
                int prev = lastRow;
                if (HasLeaveRowHandlers && RowHasChanges(prev))
                {
                    // The row is left only if the handlers allow it: until then the focus stays on it. They may ask
                    // and save, so they run once the grid's own change of its current cell is over.
                    movingBack = true;
                    try { FocusedRowHandle = prev; } finally { movingBack = false; }
                    g.Dopo(() => LasciaRiga(prev, now));
                    return;
                }
                lastRow = now;
                FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, now));
            };
        }

        /// <summary>The focus leaves the changed row prev for row now, where the handlers allow it.</summary>
        private void LasciaRiga(int prev, int now)
        {
            if (!PuoLasciareRiga(prev)) return;
            movingBack = true;
            try { FocusedRowHandle = Math.Min(now, RowCount - 1); } finally { movingBack = false; }
            lastRow = FocusedRowHandle;
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(prev, lastRow));
        }

        /// <summary>
        /// Whether the focus may leave row: where it holds changes, the handlers are asked (they may ask and save, or
        /// take the row away, as the undo of a new row does: the focus that follows is then a new one).
        /// </summary>
        protected bool PuoLasciareRiga(int row)
        {
            if (!HasLeaveRowHandlers || !RowHasChanges(row)) return true;
            RowAllowEventArgs a = new RowAllowEventArgs(row, true);
            BeforeLeaveRow(this, a);
            if (a.Allow) lastRow = -1;
            return a.Allow;
        }

        /// <summary>Whether anybody waits to hear of the focus leaving a changed row.</summary>
        protected virtual bool HasLeaveRowHandlers { get { return BeforeLeaveRow != null; } }

        /// <summary>Whether the row holds edits not yet accepted (a new, changed or open row).</summary>
        public bool RowHasChanges(int rowHandle)
        {
            return RowDiffers(GetDataRow(rowHandle));
        }

        /// <summary>Whether a row is new, or a value of it differs from the one it had.</summary>
        public static bool RowDiffers(DataRow r)
        {
            if (r == null || r.RowState == DataRowState.Detached) return false;
            if (r.RowState == DataRowState.Added || r.RowState == DataRowState.Deleted) return true;
            DataRowVersion now = r.HasVersion(DataRowVersion.Proposed) ? DataRowVersion.Proposed : DataRowVersion.Current;
            DataRowVersion before = r.HasVersion(DataRowVersion.Original) ? DataRowVersion.Original : DataRowVersion.Current;
            foreach (DataColumn c in r.Table.Columns)
                if (!Equals(r[c, now], r[c, before])) return true;
            return false;
        }

        public int RowCount { get { return Table == null ? 0 : Table.Rows.Count; } }

        public int FocusedRowHandle
        {
            get { return Table?.CurrentCell == null ? (Table != null && Table.Rows.Count > 0 && Table.CurrentRow != null ? Table.CurrentRow.Index : -1) : Table.CurrentCell.RowIndex; }
            set
            {
                if (Table == null || value < 0 || value >= Table.Rows.Count) return;
                int col = Table.CurrentCell != null ? Table.CurrentCell.ColumnIndex : FirstVisibleColumn();
                if (col >= 0) Table.CurrentCell = Table.Rows[value].Cells[col];
            }
        }

        public GridColumn FocusedColumn
        {
            get { return Table?.CurrentCell == null ? null : Table.Columns[Table.CurrentCell.ColumnIndex].Tag as GridColumn; }
            set
            {
                if (Table == null || value?.TableColumn == null || Table.CurrentCell == null) return;
                Table.CurrentCell = Table.Rows[Table.CurrentCell.RowIndex].Cells[value.TableColumn.Index];
            }
        }

        private int FirstVisibleColumn()
        {
            foreach (DataGridViewColumn c in Table.Columns) if (c.Visible) return c.Index;
            return -1;
        }

        public DataRow GetDataRow(int rowHandle)
        {
            if (Table == null || rowHandle < 0 || rowHandle >= Table.Rows.Count) return null;
            return (Table.Rows[rowHandle].DataBoundItem as DataRowView)?.Row;
        }

        public DataRow GetFocusedDataRow() { return GetDataRow(FocusedRowHandle); }
        public object GetFocusedRowCellValue(GridColumn column) { DataRow r = GetFocusedDataRow(); return r == null ? null : r[column.FieldName]; }

        public object EditingValue
        {
            get { return Table?.IsCurrentCellInEditMode == true ? Table.EditingControl?.Text : Table?.CurrentCell?.Value; }
            set { if (Table?.CurrentCell != null) Table.CurrentCell.Value = value; }
        }

        /// <summary>The value into the focused cell; where its editor is open, as typed there, and the edit ends.</summary>
        public void SetFocusedValue(object value)
        {
            if (Table?.CurrentCell == null) return;
            if (!Table.IsCurrentCellInEditMode) { Table.CurrentCell.Value = value; return; }
            Table.EditingControl.Text = Convert.ToString(value);
            Table.NotifyCurrentCellDirty(true);
            Table.EndEdit();
        }

        /// <summary>Ends the cell edit, handing the typed value to the data row.</summary>
        public bool PostEditor() { return Table == null || !Table.IsCurrentCellInEditMode || Table.EndEdit(); }
        public void RefreshData() { Table?.Refresh(); }
        public void Focus() { Table?.Focus(); }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    using DevExpress.XtraGrid.Views.Base;

    public enum GroupFooterShowMode { Hidden, VisibleIfExpanded, VisibleAlways }
    public enum NewItemRowPosition { None, Top, Bottom }

    public class GridOptionsCustomization { public bool AllowRowSizing { get; set; } public bool AllowFilter { get; set; } public bool AllowSort { get; set; } public bool AllowGroup { get; set; } }
    public class GridOptionsFilter { public bool AllowFilterEditor { get; set; } }
    public class GridOptionsNavigation { public bool EnterMoveNextColumn { get; set; } public bool UseTabKey { get; set; } }
    public class GridOptionsSelection { public bool EnableAppearanceFocusedRow { get; set; } }
    public partial class GridOptionsBehavior { public bool Editable { get; set; } = true; }
    public class GridOptionsView
    {
        public bool ColumnAutoWidth { get; set; }
        public bool EnableAppearanceEvenRow { get; set; }
        public bool EnableAppearanceOddRow { get; set; }
        public NewItemRowPosition NewItemRowPosition { get; set; }
        public ShowFilterPanelMode ShowFilterPanelMode { get; set; }
        public bool ShowGroupPanel { get; set; }
    }

    public partial class GridView : ColumnView
    {
        public bool ActiveFilterEnabled { get; set; }
        public Rectangle CustomizationFormBounds { get; set; }
        public GroupFooterShowMode GroupFooterShowMode { get; set; }
        public int MinRowHeight { get; set; }
        public int RowHeight { get; set; }
        public string GroupPanelText { get; set; }
        public GridOptionsCustomization OptionsCustomization { get; } = new GridOptionsCustomization();
        public GridOptionsFilter OptionsFilter { get; } = new GridOptionsFilter();
        public GridOptionsNavigation OptionsNavigation { get; } = new GridOptionsNavigation();
        public GridOptionsSelection OptionsSelection { get; } = new GridOptionsSelection();
        public GridOptionsView OptionsView { get; } = new GridOptionsView();
        public GridOptionsBehavior OptionsBehavior { get; } = new GridOptionsBehavior();
    }
}
