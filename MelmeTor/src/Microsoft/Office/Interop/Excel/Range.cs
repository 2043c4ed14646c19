/*
 * Declares a partial IDispatch view of Excel's Range object with only the members this program
 * uses: position, parent, default indexer and Value2. Calls are dispatched by DispId, so each id
 * must match Excel's member.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeIdentifier]
    [Guid("00020846-0000-0000-C000-000000000046")]
    [ComImport]
    public interface Range : IEnumerable
    {
        /// <summary>
        /// Parent comes back as a plain IDispatch object; PrintArray casts it to Worksheet to reach
        /// sheet-wide Cells.
        /// </summary>
        object Parent
        {
            [DispId(150)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            get;
        }

        int Column
        {
            [DispId(240)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            get;
        }

        /// <summary>
        /// DispId 0 makes this the default member; both indices are optional, so one-index and
        /// two-index lookups share this call.
        /// </summary>
        [IndexerName("_Default")]
        object this[[In, Optional, MarshalAs(UnmanagedType.Struct)] object RowIndex, [In, Optional, MarshalAs(UnmanagedType.Struct)] object ColumnIndex]
        {
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            get;
            [DispId(0)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            [param: In, Optional, MarshalAs(UnmanagedType.Struct)]
            set;
        }

        /// <summary>
        /// Row and Column are 1-based sheet positions of the range's first cell.
        /// </summary>
        int Row
        {
            [DispId(257)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            get;
        }

        object Value2
        {
            [DispId(1388)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [DispId(1388)]
            [MethodImpl(MethodImplOptions.PreserveSig)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            set;
        }
    }
}
