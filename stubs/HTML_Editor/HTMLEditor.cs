// Stand-in for the HTML_Editor HTMLEditor control (third-party, not available here): a small working replacement written from this program's calls.
using System.Windows.Forms;

namespace HTML_Editor
{
    /// <summary>Edits an HTML text as its source in a multi-line text box.</summary>
    public class HTMLEditor : UserControl
    {
        private readonly TextBox textBox;

        public HTMLEditor()
        {
            textBox = new TextBox();
            textBox.Multiline = true;
            textBox.AcceptsReturn = true;
            textBox.AcceptsTab = true;
            textBox.WordWrap = true;
            textBox.ScrollBars = ScrollBars.Vertical;
            textBox.Dock = DockStyle.Fill;
            Controls.Add(textBox);
        }

        /// <summary>The HTML being edited.</summary>
        public string HTMLText
        {
            get { return textBox.Text; }
            set { textBox.Text = value ?? ""; }
        }
    }
}
