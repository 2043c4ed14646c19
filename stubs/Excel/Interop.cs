// Plain stand-in for Excel (the host program): the few Excel object-model types the add-in uses,
// one sheet of cells held in memory. MelmeTor declares Range, Worksheet, IRtdServer,
// IRTDUpdateEvent and WorksheetFunction in this namespace itself; they are not repeated here.
using System;
using System.Collections.Generic;

namespace Microsoft.Office.Interop.Excel
{
    public enum XlPasteType { xlPasteAll = -4104, xlPasteFormulas = -4123, xlPasteValues = -4163 }

    public enum XlPasteSpecialOperation { xlPasteSpecialOperationNone = -4142 }

    public interface _Application
    {
        Cell ActiveCell { get; }
    }

    public class Application : _Application
    {
        public Dictionary<Tuple<int, int>, Cell> Cells = new Dictionary<Tuple<int, int>, Cell>();

        public Application() { ActiveCell = this[1, 1]; }

        public Cell ActiveCell { get; internal set; }

        public Cell this[int row, int col]
        {
            get
            {
                var key = Tuple.Create(row, col);
                if (!Cells.TryGetValue(key, out Cell cell))
                    Cells[key] = cell = new Cell(this, row, col);
                return cell;
            }
        }
    }

    public class Cell
    {
        private readonly Application app;
        private object formula = "";

        internal Cell(Application app, int row, int col) { this.app = app; Row = row; Column = col; }

        public int Row { get; }
        public int Column { get; }
        public object Formula { get => formula; set => formula = value ?? ""; }
        public bool MergeCells { get; set; }
        public bool HasArray => CurrentArray != null;
        public CellArray CurrentArray { get; internal set; }

        /// <summary>
        /// This stub ignores Paste, Operation, SkipBlanks and Transpose and writes the clipboard
        /// text into Formula; Excel pastes according to those arguments, for example values only or
        /// transposed.
        /// </summary>
        public void PasteSpecial(XlPasteType Paste = XlPasteType.xlPasteAll,
            XlPasteSpecialOperation Operation = XlPasteSpecialOperation.xlPasteSpecialOperationNone,
            object SkipBlanks = null, object Transpose = null)
        {
            if (HasArray)
                throw new InvalidOperationException("You can't change part of an array.");
            Formula = System.Windows.Forms.Clipboard.GetText();
        }

        /// <summary>
        /// This stub creates a cell even at row or column zero or below, where Excel raises an
        /// error for an offset off the sheet.
        /// </summary>
        public Cell Offset(int RowOffset, int ColumnOffset) => app[Row + RowOffset, Column + ColumnOffset];

        public void Select() { app.ActiveCell = this; }

        public void SetArray(int rows, int cols, string formula)
        {
            var array = new CellArray();
            for (int r = 0; r < rows; r++)
                for (int c = 0; c < cols; c++)
                {
                    Cell cell = Offset(r, c);
                    cell.Formula = formula;
                    cell.CurrentArray = array;
                    array.Cells.Add(cell);
                }
        }
    }

    public class CellArray
    {
        internal readonly List<Cell> Cells = new List<Cell>();

        public void Clear()
        {
            foreach (Cell cell in Cells)
            {
                cell.Formula = "";
                cell.CurrentArray = null;
            }
        }
    }
}
