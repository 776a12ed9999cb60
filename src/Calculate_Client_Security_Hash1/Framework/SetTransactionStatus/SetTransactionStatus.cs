using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections.Generic;
using System.Data;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.Framework
{
    /// <summary>
    /// Composite activity whose body comes from GetImplementation. It tells which way the current
    /// transaction ended, from the two exceptions it is given: neither (success), a business rule
    /// exception, or else a system exception, and logs that one.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.Framework")]
    public class SetTransactionStatus : System.Activities.Activity
    {
        // The arguments stand in the slot order of the root's typed data contexts (their Validate):
        // the runtime hands them over in declaration order.

        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Allow the optional addition of information about the transaction item.")]
        public System.Activities.InArgument<System.String> in_TransactionField2 { get; set; }

        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Allow the optional addition of information about the transaction item.")]
        public System.Activities.InArgument<System.String> in_TransactionField1 { get; set; }

        /// <summary>
        /// How often the current transaction has been retried.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        public System.Activities.InOutArgument<System.Int32> io_RetryNumber { get; set; }

        /// <summary>
        /// Not Nothing when the transaction failed with a system exception.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.Exception> in_SystemException { get; set; }

        /// <summary>
        /// How many transactions in a row have ended with a system exception.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        public System.Activities.InOutArgument<System.Int32> io_ConsecutiveSystemExceptions { get; set; }

        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Dictionary structure to store configuration data of the process (settings, constants and assets).")]
        public System.Activities.InArgument<System.Collections.Generic.Dictionary<System.String, System.Object>> in_Config { get; set; }

        /// <summary>
        /// Nothing unless the caller passes the transaction item.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Transaction item to be processed.")]
        public System.Activities.InArgument<System.Data.DataRow> in_TransactionItem { get; set; }

        [System.ComponentModel.CategoryAttribute("Input/Output")]
        [System.ComponentModel.DescriptionAttribute("Sequential counter of transaction items.")]
        public System.Activities.InOutArgument<System.Int32> io_TransactionNumber { get; set; }

        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.String> in_TransactionID { get; set; }

        /// <summary>
        /// Not Nothing when the transaction ended with a business rule exception.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<UiPath.Core.BusinessRuleException> in_BusinessException { get; set; }

        public SetTransactionStatus() :
                base()
        {
            // The default of in_TransactionItem is a VB text of the root (data context 0: it sees no
            // locations).
            this.in_TransactionItem = new System.Activities.InArgument<System.Data.DataRow>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataRow>("Nothing"));
            // Implementation is a delegate, so the activity tree is built when the workflow runtime
            // asks for it, not during construction.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // The VB texts built in GetImplementation are evaluated through this compiled root, so
            // their text has to stay in step with that class.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_6252.SetTransactionStatus_Expressions(this));
        }

        /// <summary>
        /// Each call returns a new tree: success when neither exception is set, else a business rule
        /// exception when that one is set, else a system exception. The conditions see the ten
        /// arguments and no variables, as the root's data contexts expect.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            return new System.Activities.Statements.If()
            {
                Condition = new System.Activities.InArgument<System.Boolean>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>("in_BusinessException is Nothing and in_SystemException is Nothing")),
                Then = Log("Transaction Successful.", "Log Message Success"),
                Else = new System.Activities.Statements.If()
                {
                    Condition = new System.Activities.InArgument<System.Boolean>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>("in_BusinessException isnot Nothing")),
                    Then = Log("Business rule exception.", "Log Message Business Exception"),
                    Else = Log("System exception.", "Log Message System Exception"),
                    DisplayName = "Business Exception?",
                },
                DisplayName = "Successful?",
            };
        }

        private static UiPath.Core.Activities.LogMessage Log(string message, string displayName) =>
            new UiPath.Core.Activities.LogMessage()
            {
                Message = new System.Activities.InArgument<System.Object>(message),
                Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>(UiPath.Core.Activities.LogLevel.Info)),
                DisplayName = displayName,
            };
    }
}
