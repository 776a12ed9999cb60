// Stand-in for the UiPath activity library of the namespace UiPath.Excel.Activities: reading a sheet
// of a workbook file, handed on to NPOI. Only what the project's workflows use.
using System;
using System.Activities;
using System.Data;
using System.IO;
using NPOI.SS.UserModel;

namespace UiPath.Excel.Activities
{
    /// <summary>
    /// Reads the used range of sheet <see cref="SheetName"/> of the workbook file
    /// <see cref="WorkbookPath"/> into <see cref="DataTable"/>: with <see cref="AddHeaders"/> the first
    /// row names the columns, else they are Column0, Column1, …. A cell gives its value (text, number,
    /// TRUE/FALSE, a formula's cached value); an empty one DBNull. A sheet the workbook lacks fails,
    /// naming it.
    /// </summary>
    public sealed class ReadRange : CodeActivity
    {
        public InArgument<string> WorkbookPath { get; set; }
        public InArgument<string> SheetName { get; set; }
        public bool AddHeaders { get; set; }
        public OutArgument<DataTable> DataTable { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var path = context.GetValue(WorkbookPath);
            var sheetName = context.GetValue(SheetName);
            using (var file = new FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            using (var workbook = WorkbookFactory.Create(file))
            {
                var sheet = workbook.GetSheet(sheetName)
                    ?? throw new ArgumentException("Sheet '" + sheetName + "' does not exist in workbook '" + path + "'.");
                context.SetValue(DataTable, Read(sheet, AddHeaders));
            }
        }

        static DataTable Read(ISheet sheet, bool addHeaders)
        {
            var table = new DataTable(sheet.SheetName);
            var first = sheet.FirstRowNum;
            var width = 0;
            for (var r = first; r <= sheet.LastRowNum; r++)
                width = Math.Max(width, sheet.GetRow(r)?.LastCellNum ?? 0);
            var header = addHeaders ? sheet.GetRow(first) : null;
            for (var c = 0; c < width; c++)
            {
                var name = header?.GetCell(c)?.ToString();
                table.Columns.Add(string.IsNullOrEmpty(name) ? "Column" + c : name, typeof(object));
            }
            for (var r = addHeaders ? first + 1 : first; r <= sheet.LastRowNum; r++)
            {
                var row = sheet.GetRow(r);
                if (row == null) continue;
                var values = new object[width];
                for (var c = 0; c < width; c++) values[c] = Value(row.GetCell(c));
                table.Rows.Add(values);
            }
            return table;
        }

        static object Value(ICell cell)
        {
            if (cell == null) return DBNull.Value;
            var type = cell.CellType == CellType.Formula ? cell.CachedFormulaResultType : cell.CellType;
            switch (type)
            {
                case CellType.String: return cell.StringCellValue;
                case CellType.Numeric: return cell.NumericCellValue;
                case CellType.Boolean: return cell.BooleanCellValue;
                default: return DBNull.Value;
            }
        }
    }
}
