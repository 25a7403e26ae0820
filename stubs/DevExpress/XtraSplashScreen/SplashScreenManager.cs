// Stands in for DevExpress (DevExpress.XtraSplashScreen.SplashScreenManager and the
// DevExpress.XtraWaitForm.WaitForm base class). Written from the program's calls. ShowForm opens a
// wait form over the main form while the main form works; each new description is drawn at once.
using System;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraWaitForm;

namespace DevExpress.XtraSplashScreen
{
    public partial class SplashScreenManager : Component
    {
        private static readonly SplashScreenManager defaultManager = new SplashScreenManager();
        private Form form;

        public SplashScreenManager() { }

        /// <summary>The manager of the wait form that ShowForm opened.</summary>
        public static SplashScreenManager Default { get { return defaultManager; } }

        /// <summary>Opens a wait form of the given type over the parent form.</summary>
        public static void ShowForm(Form parentForm, Type splashFormType, bool useFadeIn, bool useFadeOut,
            bool throwExceptionIfAlreadyOpened)
        {
            if (defaultManager.form != null && !defaultManager.form.IsDisposed)
            {
                if (throwExceptionIfAlreadyOpened) throw new InvalidOperationException("A splash form is already open.");
                return;
            }
            var f = (Form)Activator.CreateInstance(splashFormType);
            f.ShowInTaskbar = false;
            f.TopMost = true;
            if (parentForm != null && parentForm.Visible)
            {
                f.StartPosition = FormStartPosition.Manual;
                var r = parentForm.Bounds;
                f.Location = new Point(r.Left + (r.Width - f.Width) / 2, r.Top + (r.Height - f.Height) / 2);
            }
            else f.StartPosition = FormStartPosition.CenterScreen;
            defaultManager.form = f;
            f.Show();
            f.Refresh();
        }

        /// <summary>Closes the wait form, if one is open.</summary>
        public static void CloseForm(bool throwExceptionIfAlreadyClosed)
        {
            var f = defaultManager.form;
            defaultManager.form = null;
            if (f == null || f.IsDisposed)
            {
                if (throwExceptionIfAlreadyClosed) throw new InvalidOperationException("No splash form is open.");
                return;
            }
            f.Close();
            f.Dispose();
        }

        /// <summary>Shows the text as the open wait form's description; does nothing when none is open.</summary>
        public void SetWaitFormDescription(string description)
        {
            var w = form as WaitForm;
            if (w == null || w.IsDisposed) return;
            w.SetDescription(description);
            w.Refresh();
        }
    }
}

namespace DevExpress.XtraWaitForm
{
    /// <summary>The base of a wait form: a form that SplashScreenManager tells what is being done.
    /// A wait form overrides SetDescription to show the text.</summary>
    public partial class WaitForm : XtraForm
    {
        public virtual void SetDescription(string description) { }
    }
}
