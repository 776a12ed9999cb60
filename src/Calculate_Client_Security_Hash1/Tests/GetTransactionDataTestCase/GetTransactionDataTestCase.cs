/*
 * Checks that GetTransactionData, given transaction number 1, hands out the first row of the list.
 * An Assign builds a two-row table in transactionData. The invoke passes that table's rows as
 * in_WIList and the table itself as io_dt_TransactionData, and binds the handed-out row and ID to
 * transactionItem and transactionId. VerifyExpression then compares them against row 0 of whatever
 * table transactionData holds after the call.
 */
using System.Activities;
using System.Activities.Statements;
using System.Data;
using UiPath.Core.Activities;
using UiPath.Testing.Activities;

namespace Calculate_Client_Security_Hash1.Tests;

/// <summary>
/// Test case of Framework\GetTransactionData.xaml. Given a small table of work items (column WIID)
/// whose rows are the list, when GetTransactionData takes transaction number 1, then it hands out
/// the first row as the transaction item and that row's WIID as the TransactionID.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Tests")]
public class GetTransactionDataTestCase : Activity
{
    public GetTransactionDataTestCase()
    {
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        // Shared by all three steps: the Assign fills it, the invoke reads its rows and may write
        // it back through the in/out argument, and the check reads Rows[0] from it after the call.
        var transactionData = new Variable<DataTable>("transactionData");
        // Left null if the workflow hands out no row, which the message reports as no row. The
        // check compares it to Rows[0] by reference, so a copied row fails, and IndexOf then shows
        // -1 because that row is not in the table.
        var transactionItem = new Variable<DataRow>("transactionItem");
        var transactionId = new Variable<string>("transactionId");

        return new Sequence
        {
            DisplayName = "GetTransactionDataTestCase",
            Variables = { transactionData, transactionItem, transactionId },
            Activities =
            {
                new Assign
                {
                    To = new OutArgument<DataTable>(transactionData),
                    Value = new InArgument<DataTable>(ctx =>
                    {
                        var table = new DataTable("WorkItems");
                        // The column is added with no type, so it holds strings and
                        // Rows[0]["WIID"].ToString() gives back the value stored below.
                        table.Columns.Add("WIID");
                        // The two rows have different WIIDs, so handing out the second row fails
                        // both the reference check on the row and the TransactionID check.
                        table.Rows.Add("402519");
                        table.Rows.Add("402520");
                        return table;
                    }),
                    DisplayName = "Given a table of two work items"
                },
                new InvokeWorkflowFile
                {
                    WorkflowFileName = new InArgument<string>("Framework\\GetTransactionData.xaml"),
                    Arguments =
                    {
                        { "in_WIList", new InArgument<DataRow[]>(ctx => transactionData.Get(ctx).Select()) },
                        { "in_TransactionNumber", new InArgument<int>(1) },
                        { "io_dt_TransactionData", new InOutArgument<DataTable>(transactionData) },
                        { "out_TransactionItem", new OutArgument<DataRow>(transactionItem) },
                        { "out_TransactionID", new OutArgument<string>(transactionId) }
                    },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "When GetTransactionData.xaml takes transaction number 1"
                },
                new VerifyExpression
                {
                    Expression = new InArgument<bool>(ctx =>
                        transactionItem.Get(ctx) == transactionData.Get(ctx).Rows[0]
                        && transactionId.Get(ctx) == transactionData.Get(ctx).Rows[0]["WIID"].ToString()),
                    OutputMessageFormat = new InArgument<string>(ctx =>
                        "Transaction number 1 hands out the first row and its WIID '" + transactionData.Get(ctx).Rows[0]["WIID"]
                        + "' as TransactionID (got " + (transactionItem.Get(ctx) == null ? "no row" : "row " + transactionData.Get(ctx).Rows.IndexOf(transactionItem.Get(ctx)))
                        + ", TransactionID '" + transactionId.Get(ctx) + "')."),
                    DisplayName = "Then the first row and its WIID are handed out"
                }
            }
        };
    }
}
