using System;
using System.Windows.Forms;

namespace MelmeTor.RtdServer
{
    /// <summary>
    /// Sign-in dialog shown at ServerStart. The pair is checked with the quote server; on OK the
    /// signed-in user is created and the dialog closes with DialogResult.OK.
    /// </summary>
    public partial class AuthForm : Form
    {
        public AuthForm()
        {
            InitializeComponent();
        }

        private void signInButton_Click(object sender, EventArgs e)
        {
            string user = userTextBox.Text.Trim();
            string password = passwordTextBox.Text;
            if (string.IsNullOrEmpty(user) || string.IsNullOrEmpty(password))
            {
                messageLabel.Text = "Enter a user name and a password.";
                return;
            }

            string response = User.AuthTest(user, password);
            if (response != null && response.Contains("OK"))
            {
                User.CreateInstance(user, password);
                this.DialogResult = DialogResult.OK;
                this.Close();
            }
            else
            {
                messageLabel.Text = response;
            }
        }
    }
}
