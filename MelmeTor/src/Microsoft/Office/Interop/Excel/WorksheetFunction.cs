/*
 * Declares Excel's WorksheetFunction dispatch interface with only its RTD member, letting managed
 * code call the RTD worksheet function through COM. TypeIdentifier with the Guid lets this local
 * declaration be treated as equivalent to Excel's own interface type. Matching is by Guid rather
 * than by the assembly the type comes from.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
    /// <summary>
    /// This interface is provided by Excel and as such must be refernced as such
    /// as managed system to handle the communication. 
    /// </summary>
    [Guid("00020845-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeIdentifier]
    [ComImport]
    public interface WorksheetFunction
    {
        /// <summary>
        /// DispId 16763 selects RTD on the dispatch call. progID names the registered real-time
        /// data server and server names the machine that hosts it. topic1 is required, while topic2
        /// to topic28 are optional, allowing up to 28 topic strings. The server receives these
        /// topics in the Strings array of IRtdServer.ConnectData. Each argument is marshalled as a
        /// VARIANT, so numbers or strings may be passed.
        /// </summary>
        [DispId(16763)]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.PreserveSig)]
        object RTD(
            [In, MarshalAs(UnmanagedType.Struct)]
            object progID,
            [In, MarshalAs(UnmanagedType.Struct)]
            object server,
            [In, MarshalAs(UnmanagedType.Struct)]
            object topic1,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic2,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic3,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic4,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic5,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic6,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic7,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic8,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic9,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic10,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic11,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic12,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic13,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic14,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic15,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic16,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic17,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic18,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic19,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic20,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic21,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic22,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic23,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic24,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic25,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic26,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic27,
            [In, Optional, MarshalAs(UnmanagedType.Struct)]
            object topic28);
    }
}
