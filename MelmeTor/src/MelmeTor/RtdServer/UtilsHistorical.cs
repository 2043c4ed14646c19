/*
 * Helpers that move historical data between two-dimensional object arrays and Excel worksheets.
 * They share no state. One method reshapes an array, one derives relative changes between rows,
 * and one writes an array into cells on its own thread.
 */
using Microsoft.Office.Interop.Excel;
using System;
using System.Threading;
using System.Windows.Forms;

namespace MelmeTor.RtdServer
{
    class UtilsHistorical
    {
        /// <summary>
        /// Drops the first column: a 3x4 input gives a 3x3 result whose cell [i,0] comes from input
        /// cell [i,1].
        /// </summary>
        public static object[,] TrimArray(object[,] values)
        {
            object[,] result = new object[0,0];
            int num_cols = values.GetLength(1);
            int num_rows = values.GetLength(0);
            num_cols = num_cols - 1;
            // The result is allocated as an object array, so cells of any type can be stored.
            result = new object[num_rows, num_cols];
            for (int i = 0; i < num_rows; i++)
            {
                for (int j = 0; j < num_cols; j++)
                {
                    result[i, j] = values[i, j+1];
                }
            }
            return result;
        }

        public static void PrintArray(Range rng, object[,] values, int num_rows, int num_cols)
        {
            int row = 0;
            int col = 0;

            // The writes run on a new thread, so the method returns before any cell is set. Rows
            // start one below rng, which leaves rng's own row untouched. For example, with rng at
            // row 5, column 2, three rows and two columns, the thread fills rows 6 to 8 in columns
            // 2 and 3 from values[0..2, 0..1]. rng is released at the end, so the caller must not
            // use it afterwards.
            Thread t = new Thread(() =>
            {
                for (int i = rng.Row + 1 ; i <= rng.Row + num_rows; i++)
                {
                    col = 0;
                    for (int j = rng.Column; j < rng.Column + num_cols; j++)
                    {
                        Range cell = ((Worksheet)rng.Parent).Cells[i, j];
                        cell.Value2 = values[row, col];
                        System.Runtime.InteropServices.Marshal.ReleaseComObject(cell);
                        col++;
                    }
                    row++;
                }
                row = 0;
                System.Runtime.InteropServices.Marshal.FinalReleaseComObject(rng);
            });
            t.Start();
        }

        public static object[,] computeReturns(object[,] values, int num_rows)
        {
            object[,] aux = new object[num_rows, 2];
            aux[0, 0] = values[0, 0];
            aux[0, 1] = "Returns";
            int i = 1;

            // Each row is compared with the row below it; for example, 110 over 100 gives "0.1".
            // The last row has no row below it, so it gets no return. A zero in the next row
            // yields Infinity or NaN rather than an exception.
            while (i < num_rows - 1)
            {
                aux[i, 1] = ((float.Parse(values[i, 1].ToString()) - float.Parse(values[i + 1, 1].ToString())) / float.Parse(values[i + 1, 1].ToString())).ToString();

                i = i + 1;
            }
            return aux;
        }
    }
}
