/*
 * Checks the dialog's refusals and its success. An empty password and then a wrong one each leave
 * the dialog open with a message, and the fixture's user name and password close it with OK and
 * leave User.Instance set.
 */
using MelmeTor.RtdServer;
using System.Windows.Forms;
using Xunit;

namespace MelmeTor.Tests
{
    // The sign-in dialog of the quote server, filled in and clicked as a person would.
    [Collection("Servers")]
    public class AuthFormTests
    {
        public AuthFormTests(ServersFixture servers) { }

        /// <summary>
        /// Fills both boxes, clicks the button and returns whatever the message label then shows,
        /// so each attempt is judged by that text.
        /// </summary>
        static string SignIn(AuthForm form, string user, string password)
        {
            form.userTextBox.Text = user;
            form.passwordTextBox.Text = password;
            form.signInButton.PerformClick();
            return form.messageLabel.Text;
        }

        [Fact]
        public void EmptyAndWrongPairsAreRefused_ThenTheRightPairSignsIn()
        {
            using (var form = new AuthForm())
            {
                form.Show();
                Assert.Equal("Enter a user name and a password.", SignIn(form, "demo", ""));
                Assert.Contains("ER", SignIn(form, "demo", "wrong"));
                Assert.Equal(DialogResult.None, form.DialogResult);
                SignIn(form, ServersFixture.UserName, ServersFixture.Password);
                Assert.Equal(DialogResult.OK, form.DialogResult);
                Assert.NotNull(User.Instance);
            }
        }
    }
}
