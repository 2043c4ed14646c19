using System.Windows.Forms;

namespace MelmeTor.RtdServer
{
    /// <summary>
    /// Tells the user that the symbol limit is reached. OK means "don't show this again"; Close
    /// only closes it.
    /// </summary>
    public partial class ExceedPromptForm : Form
    {
        public ExceedPromptForm()
        {
            InitializeComponent();
        }
    }
}
