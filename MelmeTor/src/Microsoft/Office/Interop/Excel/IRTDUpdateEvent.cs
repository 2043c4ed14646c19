using System;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
    /// <summary>
    /// This interface is provided by Excel and as such must be refernced as such
    /// as managed system to handle the communication. 
    /// </summary>
    [Guid("A43788C1-D91B-11D3-8F39-00C04F3651B8")]
    [ComImport]
    public interface IRTDUpdateEvent
    {
        /// <summary>
        /// Called by the server to tell Excel that new topic values are ready to be collected
        /// through RefreshData.
        /// </summary>
        [DispId(10)]
        void UpdateNotify();
    }
}

namespace Extensibility
{
    /// <summary>
    /// Values are numbered from zero in declaration order, so the order must stay as it is to match
    /// the host's numbering.
    /// </summary>
    [Guid("289E9AF1-4973-11D1-AE81-00A0C90F26F4")]
    public enum ext_ConnectMode
    {
        ext_cm_AfterStartup,
        ext_cm_Startup,
        ext_cm_External,
        ext_cm_CommandLine,
        ext_cm_Solution,
        ext_cm_UISetup
    }

    /// <summary>
    /// As with the connect mode, the numeric value of each member comes from its position in the
    /// list.
    /// </summary>
    [Guid("289E9AF2-4973-11D1-AE81-00A0C90F26F4")]
    public enum ext_DisconnectMode
    {
        ext_dm_HostShutdown,
        ext_dm_UserClosed,
        ext_dm_UISetupComplete,
        ext_dm_SolutionClosed
    }
}
