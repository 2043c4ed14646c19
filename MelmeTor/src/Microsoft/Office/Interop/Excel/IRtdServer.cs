using System;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
    /// <summary>
    /// This interface is provided by Excel and as such must be refernced as such
    /// as managed system to handle the communication. 
    /// </summary>
    [Guid("EC0E6191-DB51-11D3-8F3E-00C04F3651B8")]
    [ComImport]
    public interface IRtdServer
    {
        /// <summary>
        /// Excel calls this once before any topic connects and passes the callback used for
        /// UpdateNotify.
        /// </summary>
        [DispId(10)]
        int ServerStart([In, MarshalAs(UnmanagedType.Interface)] IRTDUpdateEvent CallbackObject);

        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object ConnectData([In] int TopicID, [In] ref Array Strings, [In, Out] ref bool GetNewValues);

        /// <summary>
        /// TopicCount is set on return to the number of topics in the returned array.
        /// </summary>
        [DispId(12)]
        Array RefreshData([In, Out] ref int TopicCount);

        [DispId(13)]
        void DisconnectData([In] int TopicID);

        [DispId(14)]
        int Heartbeat();

        [DispId(15)]
        void ServerTerminate();
    }
}
