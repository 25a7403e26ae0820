// Stands in for DevExpress (DevExpress.XtraBars.Alerter): Show opens a small window at the bottom
// right of the screen, titled with the alert's caption, showing its image and text. It closes
// itself after a few seconds or when clicked; newer alerts stack above older ones.
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraBars.Alerter
{
    public partial class AlertInfo
    {
        public AlertInfo(string caption, string text, Image image)
        {
            Caption = caption;
            Text = text;
            Image = image;
        }

        public string Caption { get; set; }
        public string Text { get; set; }
        public Image Image { get; set; }
    }

    public partial class AlertForm : Form
    {
        private readonly Timer closeTimer = new Timer { Interval = 6000 };

        internal AlertForm(AlertInfo info)
        {
            FormBorderStyle = FormBorderStyle.FixedToolWindow;
            ShowInTaskbar = false;
            TopMost = true;
            StartPosition = FormStartPosition.Manual;
            Text = info.Caption;
            ClientSize = new Size(320, 80);
            var picture = new PictureBox { Image = info.Image, SizeMode = PictureBoxSizeMode.Zoom, Bounds = new Rectangle(8, 8, 48, 48) };
            var text = new Label { Text = info.Text, Bounds = new Rectangle(64, 8, 248, 64) };
            Controls.AddRange(new Control[] { picture, text });
            foreach (Control c in Controls) c.Click += (s, e) => Close();
            Click += (s, e) => Close();
            closeTimer.Tick += (s, e) => Close();
            closeTimer.Start();
            FormClosed += (s, e) => closeTimer.Dispose();
        }

        protected override bool ShowWithoutActivation { get { return true; } }
    }

    public partial class AlertControl : Component
    {
        private readonly List<AlertForm> forms = new List<AlertForm>();

        public AlertControl() { }
        public AlertControl(IContainer container) { container.Add(this); }

        // The open alert windows; a copy, so a caller may close them while going through it.
        public List<AlertForm> AlertFormList { get { return new List<AlertForm>(forms); } }

        public void Show(Form owner, AlertInfo info)
        {
            var form = new AlertForm(info);
            var screen = owner != null ? Screen.FromControl(owner).WorkingArea : Screen.PrimaryScreen.WorkingArea;
            int top = screen.Bottom;
            foreach (var open in forms) top = System.Math.Min(top, open.Top);
            form.Location = new Point(screen.Right - form.Width - 8, top - form.Height - 8);
            form.FormClosed += (s, e) => forms.Remove(form);
            forms.Add(form);
            form.Show();
        }
    }
}
