// Stand-in for the DevExpress bar controls (DevExpress.XtraBars): a bar manager that shows each bar's
// buttons on a plain ToolStrip in the form and runs them on click or on their shortcut key.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraBars
{
    public enum BarDockStyle { None, Left, Top, Right, Bottom, Standalone }
    public enum BarItemPaintStyle { Standard, Caption, CaptionInMenu, CaptionGlyph }

    public delegate void ItemClickEventHandler(object sender, ItemClickEventArgs e);

    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item) { Item = item; }
        public BarItem Item { get; }
    }

    public class BarShortcut
    {
        public BarShortcut(Keys key) { Key = key; }
        public Keys Key { get; }
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) : this(item, false) { }
        public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        public BarItem Item { get; }
        public bool BeginGroup { get; }
    }

    public class LinksInfo : List<LinkPersistInfo> { }

    public class BarItem : Component
    {
        private string caption = "";
        private bool enabled = true, visible = true;
        private Image glyph;
        private string hint;
        /// <summary>The ToolStrip item that draws this item, once its bar is drawn.</summary>
        public ToolStripItem Drawn { get; internal set; }

        public event ItemClickEventHandler ItemClick;

        public string Caption { get { return caption; } set { caption = value; if (Drawn != null) Drawn.Text = value; } }
        public Image Glyph { get { return glyph; } set { glyph = value; if (Drawn != null) Drawn.Image = value; } }
        public bool Enabled { get { return enabled; } set { enabled = value; if (Drawn != null) Drawn.Enabled = value; } }
        public bool Visible { get { return visible; } set { visible = value; if (Drawn != null) Drawn.Visible = value; } }
        public int Id { get; set; }
        public string Name { get; set; }
        public string Hint { get { return hint; } set { hint = value; if (Drawn != null) Drawn.ToolTipText = value; } }
        public BarShortcut ItemShortcut { get; set; }
        /// <summary>
        /// PaintStyle is kept but never read here: a button on a bar always shows image and text,
        /// whereas DevExpress draws it by this style.
        /// </summary>
        public BarItemPaintStyle PaintStyle { get; set; }

        public void PerformClick()
        {
            if (enabled && visible && ItemClick != null) ItemClick(this, new ItemClickEventArgs(this));
        }

        internal virtual ToolStripItem Draw(bool inMenu)
        {
            ToolStripItem t = inMenu ? (ToolStripItem)new ToolStripMenuItem(caption, glyph) : new ToolStripButton(caption, glyph);
            t.Name = Name;
            t.Enabled = enabled;
            t.Visible = visible;
            t.ToolTipText = Hint ?? caption;
            t.Click += (s, e) => PerformClick();
            // Only the ToolStrip item drawn last stays linked, so an item shown on two bars takes
            // later caption, glyph or state changes only there.
            Drawn = t;
            return t;
        }
    }

    public class BarButtonItem : BarItem
    {
        /// <summary>Whether the button opens a drop-down control; none is attached here, so it stays a button.</summary>
        public bool ActAsDropDown { get; set; }
    }

    public class BarSubItem : BarItem
    {
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();

        internal override ToolStripItem Draw(bool inMenu)
        {
            ToolStripDropDownItem t = inMenu ? (ToolStripDropDownItem)new ToolStripMenuItem(Caption, Glyph) : new ToolStripDropDownButton(Caption, Glyph);
            t.Name = Name;
            t.Enabled = Enabled;
            t.Visible = Visible;
            foreach (LinkPersistInfo l in LinksPersistInfo)
            {
                if (l.BeginGroup && t.DropDownItems.Count > 0) t.DropDownItems.Add(new ToolStripSeparator());
                t.DropDownItems.Add(l.Item.Draw(true));
            }
            Drawn = t;
            return t;
        }
    }

    public class OptionsBar
    {
        public bool AllowQuickCustomization { get; set; }
        public bool DisableClose { get; set; }
        public bool DrawDragBorder { get; set; }
        public bool UseWholeRow { get; set; }
    }

    public class Bar
    {
        public string BarName { get; set; }
        /// <summary>
        /// DockCol, DockRow and OptionsBar are kept but not read: the bars of one side are drawn in
        /// list order, each filling the same dock control, whereas DevExpress arranges them in rows
        /// and columns.
        /// </summary>
        public int DockCol { get; set; }
        public int DockRow { get; set; }
        public BarDockStyle DockStyle { get; set; }
        public string Text { get; set; }
        public bool Visible { get; set; } = true;
        public LinksInfo LinksPersistInfo { get; } = new LinksInfo();
        public OptionsBar OptionsBar { get; } = new OptionsBar();
        public BarManager Manager { get; internal set; }
        public ToolStrip Strip { get; private set; }

        internal ToolStrip Draw()
        {
            Strip = new ToolStrip { Name = BarName, Dock = System.Windows.Forms.DockStyle.Fill, GripStyle = ToolStripGripStyle.Hidden };
            foreach (LinkPersistInfo l in LinksPersistInfo)
            {
                if (l.BeginGroup && Strip.Items.Count > 0) Strip.Items.Add(new ToolStripSeparator());
                ToolStripItem t = l.Item.Draw(false);
                if (t is ToolStripButton || t is ToolStripDropDownButton) t.DisplayStyle = ToolStripItemDisplayStyle.ImageAndText;
                Strip.Items.Add(t);
            }
            return Strip;
        }
    }

    public class BarDockControl : Panel
    {
        public BarDockControl() { Height = 0; Width = 0; }
    }

    public class Bars : List<Bar> { }
    public class BarItems : List<BarItem> { }

    public class BarManager : Component, ISupportInitialize
    {
        /// <summary>The bar managers of the open forms.</summary>
        private static readonly List<BarManager> managers = new List<BarManager>();
        private Control form;

        public BarManager() { }
        public BarManager(IContainer container) { container?.Add(this); }

        public Bars Bars { get; } = new Bars();
        public List<BarDockControl> DockControls { get; } = new List<BarDockControl>();
        public BarItems Items { get; } = new BarItems();
        public bool AllowCustomization { get; set; }
        public int MaxItemId { get; set; }
        public Control Form { get { return form; } set { form = value; } }

        public void BeginInit() { }

        /// <summary>Draws the bars into the dock controls (top, bottom, left, right in the order they were added) and hooks the shortcut keys.</summary>
        public void EndInit()
        {
            System.Windows.Forms.DockStyle[] sides = { System.Windows.Forms.DockStyle.Top, System.Windows.Forms.DockStyle.Bottom, System.Windows.Forms.DockStyle.Left, System.Windows.Forms.DockStyle.Right };
            BarDockStyle[] barSides = { BarDockStyle.Top, BarDockStyle.Bottom, BarDockStyle.Left, BarDockStyle.Right };
            // The side of each dock control comes from its position in DockControls (Top, Bottom,
            // Left, Right) and overwrites its own Dock; a fifth or later dock control gets no
            // bars.
            for (int i = 0; i < DockControls.Count && i < sides.Length; i++)
            {
                BarDockControl dock = DockControls[i];
                dock.Dock = sides[i];
                foreach (Bar bar in Bars)
                {
                    if (bar.DockStyle != barSides[i]) continue;
                    bar.Manager = this;
                    ToolStrip strip = bar.Draw();
                    dock.Controls.Add(strip);
                    if (i < 2) dock.Height = strip.PreferredSize.Height; else dock.Width = strip.PreferredSize.Width;
                }
            }
            Form f = form as Form;
            if (f != null)
            {
                // Shortcuts run only where Form is a Form, through KeyPreview and the form's
                // KeyDown, unlike DevExpress, whose bar manager catches them itself.
                f.KeyPreview = true;
                managers.Add(this);
                f.Disposed += (s, e) => managers.Remove(this);
                f.KeyDown += (s, e) => { if (ProcessShortcut(e.KeyData)) { e.Handled = true; e.SuppressKeyPress = true; } };
            }
        }

        /// <summary>Runs the item of a bar of form f whose shortcut is the given key; tells whether one was found.</summary>
        public static bool ProcessShortcut(Form f, Keys key)
        {
            return managers.FindAll(m => m.form == f).Exists(m => m.ProcessShortcut(key));
        }

        /// <summary>Runs the item whose shortcut is the given key (of the items a bar shows); tells whether one was found.</summary>
        public bool ProcessShortcut(Keys key)
        {
            foreach (BarItem item in Items)
            {
                if (item.ItemShortcut != null && item.ItemShortcut.Key == key && item.Enabled && item.Visible && item.Drawn != null)
                {
                    item.PerformClick();
                    return true;
                }
            }
            return false;
        }
    }
}
