using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
    /// <summary>
    /// Late-bound dispatch interface for a worksheet that declares only the members this server
    /// uses; each dispatch ID must match Excel's.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeIdentifier]
    [Guid("000208D8-0000-0000-C000-000000000046")]
    [ComImport]
    public interface Worksheet
    {
        /// <summary>
        /// Every cell of the sheet as a Range; PrintArray indexes it by row and column. Declared
        /// dynamic, as embedded interop types return it, so the indexed cell converts to Range.
        /// </summary>
        dynamic Cells
        {
            [DispId(238)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            get;
        }
    }
}
