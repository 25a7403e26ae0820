// Stands in for DevExpress (DevExpress.XtraWizard): the wizard shows its pages one at a time, in
// the order of Pages, under a header with the page's title and description, above Back, Next,
// Finish and Cancel buttons. Finish closes the form with DialogResult OK, Cancel with Cancel.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.XtraWizard
{
    public partial class BaseWizardPage : Panel
    {
        public BaseWizardPage()
        {
            Dock = DockStyle.Fill;
            Visible = false;
        }

        internal virtual string Description { get { return ""; } }
    }

    public partial class WizardPage : BaseWizardPage
    {
        public string DescriptionText { get; set; } = "";
        internal override string Description { get { return DescriptionText; } }
    }

    public partial class WelcomeWizardPage : BaseWizardPage
    {
        private readonly Label introduction = new Label { Dock = DockStyle.Fill, Padding = new Padding(12) };

        public WelcomeWizardPage() { Controls.Add(introduction); }

        public string IntroductionText
        {
            get { return introduction.Text; }
            set { introduction.Text = value; }
        }
    }

    public partial class CompletionWizardPage : BaseWizardPage { }

    public partial class WizardPageCollection : Collection<BaseWizardPage>
    {
        internal Action Changed;

        public void AddRange(BaseWizardPage[] pages)
        {
            foreach (var page in pages) Items.Add(page);
            Changed?.Invoke();
        }

        protected override void InsertItem(int index, BaseWizardPage item) { base.InsertItem(index, item); Changed?.Invoke(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); Changed?.Invoke(); }
    }

    public partial class WizardControl : Control, ISupportInitialize
    {
        private readonly Panel header = new Panel { Dock = DockStyle.Top, Height = 64 };
        private readonly Label title = new Label { Dock = DockStyle.Top, Height = 24, Padding = new Padding(12, 6, 0, 0) };
        private readonly Label description = new Label { Dock = DockStyle.Fill, Padding = new Padding(24, 4, 0, 0) };
        private readonly FlowLayoutPanel buttons = new FlowLayoutPanel
        {
            Dock = DockStyle.Bottom, Height = 40, FlowDirection = FlowDirection.RightToLeft, Padding = new Padding(6)
        };
        private readonly Button back = new Button { Text = "< Back" };
        private readonly Button next = new Button { Text = "Next >" };
        private readonly Button cancel = new Button { Text = "Cancel" };
        private int index;

        public WizardControl()
        {
            title.Font = new Font(Font, FontStyle.Bold);
            header.Controls.Add(description);
            header.Controls.Add(title);
            buttons.Controls.AddRange(new Control[] { cancel, next, back });
            Controls.Add(header);
            Controls.Add(buttons);
            back.Click += (s, e) => ShowPage(index - 1);
            next.Click += (s, e) =>
            {
                if (index < Pages.Count - 1) ShowPage(index + 1);
                else Close(DialogResult.OK);
            };
            cancel.Click += (s, e) => Close(DialogResult.Cancel);
            Pages.Changed = () => ShowPage(index);
        }

        public WizardPageCollection Pages { get; } = new WizardPageCollection();

        public void BeginInit() { }
        public void EndInit() { ShowPage(0); }

        // Pages go in front of the header and buttons so that they fill the space between them.
        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is BaseWizardPage) e.Control.BringToFront();
        }

        private void ShowPage(int i)
        {
            if (Pages.Count == 0) return;
            index = Math.Max(0, Math.Min(i, Pages.Count - 1));
            for (int p = 0; p < Pages.Count; p++) Pages[p].Visible = p == index;
            var page = Pages[index];
            // Every page gets this same header with the page filling the space below it, welcome
            // and completion pages too, whereas DevExpress draws welcome and completion pages as
            // exterior pages in a layout of their own.
            title.Text = page.Text;
            description.Text = page.Description;
            back.Enabled = index > 0;
            next.Text = index == Pages.Count - 1 ? "Finish" : "Next >";
        }

        private void Close(DialogResult result)
        {
            var form = FindForm();
            if (form == null) return;
            form.DialogResult = result;
            if (!form.Modal) form.Close();
        }
    }
}
