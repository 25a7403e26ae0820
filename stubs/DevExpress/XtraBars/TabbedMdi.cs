// Stands in for DevExpress (DevExpress.XtraTabbedMdi): a strip above the MDI area of the parent
// form with one button per open MDI child. A click brings that child to the front (as does the
// program's BringToFront), a middle click closes it (when CloseTabOnMiddleClick asks for it), and the
// close button closes the active child.
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraTab;

namespace DevExpress.XtraTabbedMdi
{
    public enum CloseTabOnMiddleClick { Never, OnMouseDown }

    public partial class XtraTabbedMdiManager : Component, ISupportInitialize
    {
        private readonly ToolStrip strip = new ToolStrip { GripStyle = ToolStripGripStyle.Hidden, Dock = DockStyle.Top, Visible = false };
        private readonly HashSet<Form> watched = new HashSet<Form>();
        private Form mdiParent;
        private Form shownActive;

        public XtraTabbedMdiManager() { }
        public XtraTabbedMdiManager(IContainer container) { container.Add(this); }

        public ClosePageButtonShowMode ClosePageButtonShowMode { get; set; }
        public CloseTabOnMiddleClick CloseTabOnMiddleClick { get; set; }
        public DefaultBoolean FloatOnDoubleClick { get; set; } = DefaultBoolean.Default;
        public DefaultBoolean FloatOnDrag { get; set; } = DefaultBoolean.Default;

        public Form MdiParent
        {
            get { return mdiParent; }
            set
            {
                if (mdiParent != null) mdiParent.MdiChildActivate -= ChildActivated;
                mdiParent = value;
                if (mdiParent != null) mdiParent.MdiChildActivate += ChildActivated;
            }
        }

        public void BeginInit() { }

        public void EndInit()
        {
            if (mdiParent == null || strip.Parent != null) return;
            mdiParent.Controls.Add(strip);
            // Docking goes from the last control to the first, so the first one sits innermost,
            // next to the MDI area.
            mdiParent.Controls.SetChildIndex(strip, 0);
            var client = mdiParent.Controls.OfType<MdiClient>().FirstOrDefault();
            if (client != null) client.Layout += ClientLayout;
        }

        // A child brought to the front (BringToFront) becomes the selected tab, filling the MDI
        // area as a click on its tab makes it.
        private void ClientLayout(object sender, LayoutEventArgs e)
        {
            if (mdiParent.Disposing || mdiParent.IsDisposed || !mdiParent.IsHandleCreated || mdiParent.ActiveMdiChild == shownActive) return;
            mdiParent.BeginInvoke((MethodInvoker)(() =>
            {
                if (mdiParent.IsDisposed) return;
                var front = mdiParent.ActiveMdiChild;
                if (front == null || front == shownActive || !front.Visible || front.IsDisposed) return;
                shownActive = front;
                front.Activate();
                ShowTabs();
            }));
        }

        private void ChildActivated(object sender, System.EventArgs e) { ShowTabs(); }

        private void ShowTabs()
        {
            var old = strip.Items.Cast<ToolStripItem>().ToArray();
            strip.Items.Clear();
            foreach (var item in old) item.Dispose();
            var active = mdiParent.ActiveMdiChild;
            shownActive = active;
            var children = mdiParent.MdiChildren.Where(c => !c.IsDisposed && c.Visible).ToArray();
            foreach (var child in children)
            {
                var form = child;
                if (watched.Add(form))
                {
                    form.TextChanged += (s, e) => ShowTabs();
                    form.FormClosed += (s, e) =>
                    {
                        watched.Remove(form);
                        // Once the closing child has left MdiChildren.
                        if (mdiParent.IsHandleCreated) mdiParent.BeginInvoke((MethodInvoker)(() => { if (!mdiParent.IsDisposed) ShowTabs(); }));
                    };
                }
                var tab = new ToolStripButton(form.Text.Replace("&", "&&")) { Checked = form == active };
                tab.Click += (s, e) => form.Activate();
                tab.MouseDown += (s, e) =>
                {
                    if (e.Button == MouseButtons.Middle && CloseTabOnMiddleClick == CloseTabOnMiddleClick.OnMouseDown) form.Close();
                };
                strip.Items.Add(tab);
            }
            if (active != null)
            {
                var close = new ToolStripButton("\u2715") { Alignment = ToolStripItemAlignment.Right };
                close.Click += (s, e) => active.Close();
                strip.Items.Add(close);
            }
            strip.Visible = children.Length > 0;
        }
    }
}
