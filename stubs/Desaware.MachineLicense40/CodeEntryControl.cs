// Stand-in for Desaware MachineLicense 4.0's CodeEntryControl: the box where the user types an activation
// code. It is a plain entry box that raises LicenseCodeEntered whenever the code changes. Bound to a
// ClientLicense (License), it checks the code against that resource: no code is valid here, so the install
// code is then empty.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Desaware.MachineLicense40
{
    public class CodeEntryEventArgs : EventArgs
    {
    }

    public delegate void CodeEntryEventHandler(object sender, CodeEntryEventArgs e);

    public class CodeEntryControl : UserControl
    {
        private readonly TextBox _box;
        private ClientLicense _license;

        public event CodeEntryEventHandler LicenseCodeEntered;

        public CodeEntryControl()
        {
            _box = new TextBox();
            _box.Dock = DockStyle.Fill;
            _box.CharacterCasing = CharacterCasing.Upper;
            _box.Name = "CodeBox";
            _box.TextChanged += Box_TextChanged;
            Controls.Add(_box);
            Size = new Size(353, 21);
        }

        /// <summary>The licence client the entered code is checked against; Nothing checks nothing.</summary>
        public ClientLicense License
        {
            get { return _license; }
            set { _license = value; }
        }

        /// <summary>
        /// The entered code: Nothing when the box is empty. While a ClientLicense is bound, the code must be
        /// valid for its resource, and none is, so the result is an empty string.
        /// </summary>
        public string InstallCode
        {
            get
            {
                string code = _box.Text.Trim();
                if (code.Length == 0) return null;
                if (_license != null) return string.Empty;
                return code;
            }
        }

        public void ClearText()
        {
            _box.Text = string.Empty;
        }

        public override string Text
        {
            get { return _box.Text; }
            set { _box.Text = value; }
        }

        protected override void OnGotFocus(EventArgs e)
        {
            base.OnGotFocus(e);
            _box.Focus();
        }

        private void Box_TextChanged(object sender, EventArgs e)
        {
            OnLicenseCodeEntered(new CodeEntryEventArgs());
        }

        protected virtual void OnLicenseCodeEntered(CodeEntryEventArgs e)
        {
            CodeEntryEventHandler handler = LicenseCodeEntered;
            if (handler != null) handler(this, e);
        }
    }
}
