/*
 * Declares a partial class whose parameterless constructor performs no initialization.
 */
using System.Windows.Forms;

namespace MelmeTor.RtdServer
{
    public partial class QuandlCodes
    {
        public QuandlCodes()
        {

        }
    }
}
