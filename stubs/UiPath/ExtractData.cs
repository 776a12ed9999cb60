// Stand-in for the UiPath activity Extract Structured Data (ExtractData, namespace
// UiPath.Core.Activities): reads a table element of the stand-in browser's page (Desktop.cs) into a
// DataTable. A table's text holds its rows one a line, the cells separated by tabs, the first row
// naming the columns (as the pages of WebApps.cs render a list); every cell is read as a string.
// Paging (a "next" link) is not modelled: the stand-in pages show a whole list at once.
using System;
using System.Activities;
using System.Linq;
using StandIn;

namespace UiPath.Core.Activities
{
    public sealed class ExtractData : UiActivity
    {
        /// <summary>The table element.</summary>
        public Target Target { get; set; }
        /// <summary>The most rows to extract; 0 (or unset): all of them.</summary>
        public InArgument<int> MaxNumberOfResults { get; set; }
        /// <summary>The rows, one column per column of the table.</summary>
        public OutArgument<System.Data.DataTable> DataTable { get; set; }

        protected override void Act(CodeActivityContext context)
        {
            var selector = SelectorOf(context, Target);
            var element = Desktop.GetElement(selector);
            if (element.Tag != "TABLE") throw new InvalidOperationException("Extract Data: the element of the selector " + selector + " is not a table.");
            var lines = element.InnerText.Split(new[] { "\r\n", "\n" }, StringSplitOptions.RemoveEmptyEntries);
            var table = new System.Data.DataTable();
            foreach (var name in lines.Take(1).SelectMany(header => header.Split('\t'))) table.Columns.Add(name, typeof(string));
            var max = context.GetValue(MaxNumberOfResults);
            foreach (var line in lines.Skip(1).Take(max > 0 ? max : int.MaxValue)) table.Rows.Add(line.Split('\t'));
            context.SetValue(DataTable, table);
        }
    }
}
