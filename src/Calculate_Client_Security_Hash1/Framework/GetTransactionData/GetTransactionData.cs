/*
 * Hands out one work item per call from an array of data rows, chosen by a 1-based counter. The
 * constructor sets up an empty ID map, the namespaces and assemblies that the VB expression text
 * may use, the Implementation delegate that builds the tree on demand, and the compiled expression
 * root. GetImplementation builds a Sequence that logs a Trace message and then runs an If. Past
 * the end of the array, the If sets the output row to Nothing. Otherwise it takes the row at the
 * counter minus one and copies that row's "WIID" column into the transaction ID. Init records each
 * node's ID string in IdRefDictionary, which each build copies from ConstructorIdRefDictionary.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.Data;
using System.Diagnostics;
using System.Linq;
using System.Net.Mail;
using System.Reflection;
using System.Windows.Markup;
using System.Xml;
using System.Xml.Serialization;
using UiPath.Core;
using UiPath.Core.Activities;
namespace Calculate_Client_Security_Hash1.Framework
{
    /// <summary>
    /// Composite activity whose body comes from GetImplementation. It logs, then hands out the row
    /// at position in_TransactionNumber of in_WIList, or Nothing once the counter is past the end.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.Framework")]
    public class GetTransactionData : System.Activities.Activity
    {
        /// <summary>
        /// No RequiredArgument attribute is set here, so the workflow runtime does not demand that
        /// the caller bind this output. An OutArgument carries a value out of the activity only,
        /// into a variable the caller supplies.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        [System.ComponentModel.DescriptionAttribute("Allow the optional addition of information about the transaction item.")]
        public System.Activities.OutArgument<System.String> out_TransactionField2
        {
            get;
            set;
        }

        /// <summary>
        /// Has the same shape as out_TransactionField2: a string output with only category and
        /// description attributes. The designer therefore lists it under Output with that
        /// description text.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        [System.ComponentModel.DescriptionAttribute("Allow the optional addition of information about the transaction item.")]
        public System.Activities.OutArgument<System.String> out_TransactionField1
        {
            get;
            set;
        }

        /// <summary>
        /// Taken from the returned row's "WIID" column, and assigned only when a row is returned.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        [System.ComponentModel.DescriptionAttribute("Transaction ID used for information and logging purposes. Ideally, the ID should be unique for each transaction. ")]
        public System.Activities.OutArgument<System.String> out_TransactionID
        {
            // Worked example: with three rows whose "WIID" cells hold "A1", "A2" and "A3", counter
            // 2 picks in_WIList(1) and sets this argument to "A2". A DBNull cell gives an empty
            // string, because DBNull.ToString returns String.Empty. A row whose table has no
            // "WIID" column makes the DataRow indexer throw ArgumentException, so the whole
            // activity fails instead of returning an item.
            get;
            set;
        }

        /// <summary>
        /// An InOutArgument binds to a location that the caller and this activity share, so one
        /// DataTable reference is seen on both sides. Because DataTable is a reference type,
        /// changes to its rows through that reference are visible to the caller.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        [System.ComponentModel.DescriptionAttribute("This variable can be used in case transactions are stored in a DataTable (for example, after being retrieved from a spreadsheet).")]
        public System.Activities.InOutArgument<System.Data.DataTable> io_dt_TransactionData
        {
            get;
            set;
        }

        /// <summary>
        /// Rows are handed out one per call in array order. The array must not be null.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.Data.DataRow[]> in_WIList
        {
            // Count in the If condition is the LINQ extension over the array, which resolves
            // because System.Linq is in the namespace list, and it equals the array length. The
            // array is read twice on the Else path, once for Count and once for the index. A null
            // array makes Count throw ArgumentNullException before any row is read.
            get;
            set;
        }
        
        /// <summary>
        /// Nothing once the counter passes the end of in_WIList. That null is the signal to stop.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        [System.ComponentModel.DescriptionAttribute("Transaction item to be processed.")]
        public System.Activities.OutArgument<System.Data.DataRow> out_TransactionItem
        {
            // The Else branch assigns this argument and then reads it back to build the ID, so the
            // row Assign must stay ahead of the ID Assign in that Sequence. If the two were
            // swapped, the ID would not come from the row just chosen. On the Then path the item
            // becomes Nothing, and no ID is read.
            get;
            set;
        }

        /// <summary>
        /// 1-based position in in_WIList. Values past the end yield no item, and 0 or below makes
        /// the lookup throw.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Sequential counter of transaction items.")]
        public System.Activities.InArgument<System.Int32> in_TransactionNumber
        {
            // Compared as an Integer with Count, so no conversion takes place. Counter 0 passes
            // the check (0 > 3 is false for three rows) and reaches in_WIList(-1), which throws
            // IndexOutOfRangeException. Counter 3 with three rows is the last valid one and
            // returns in_WIList(2).
            get;
            set;
        }

        /// <summary>
        /// An InArgument stops the activity from rebinding the caller's variable, but the
        /// dictionary itself is passed by reference, so code that reads it can still change its
        /// entries. Values are typed Object, so a reader has to cast each value to its real type.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Dictionary structure to store configuration data of the process (settings, constants and assets).")]
        public System.Activities.InArgument<System.Collections.Generic.Dictionary<System.String, System.Object>> in_Config
        {
            get;
            set;
        }

        // Initialize the activity.
        public GetTransactionData() : 
                base()
        {
            // This must exist before InitFromConstructor runs and before GetImplementation copies
            // it, or those calls hit a null dictionary. The namespace and assembly lists that
            // follow are what the expression text may refer to; for example, DataRow in the
            // assigns resolves through System.Data.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Initialize the textExpressionImplementationNamespaces.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
                        "GlobalConstantsNamespace",
                        "GlobalVariablesNamespace",
                        "Microsoft.Activities",
                        "Microsoft.VisualBasic",
                        "Microsoft.VisualBasic.Activities",
                        "System",
                        "System.Activities",
                        "System.Activities.Expressions",
                        "System.Activities.Statements",
                        "System.Activities.Validation",
                        "System.Activities.XamlIntegration",
                        "System.Collections",
                        "System.Collections.Generic",
                        "System.Collections.ObjectModel",
                        "System.Data",
                        "System.Diagnostics",
                        "System.Drawing",
                        "System.IO",
                        "System.Linq",
                        "System.Net.Mail",
                        "System.Reflection",
                        "System.Runtime.InteropServices",
                        "System.Runtime.Serialization",
                        "System.Windows.Markup",
                        "System.Xml",
                        "System.Xml.Linq",
                        "System.Xml.Serialization",
                        "UiPath.Core",
                        "UiPath.Core.Activities",
                        "UiPath.Excel.Activities",
                        "System.ComponentModel",
                        "System.Linq.Expressions",
                        "System.Numerics"});
            // Initialize the textExpressionImplementationReferences.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.Bcl.AsyncInterfaces") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("NPOI") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Composition") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ValueTuple") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities.Design") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.Win32.Primitives") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Parallel") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.Immutable") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Queryable") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") },
                        new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Numerics") }});
            // Implementation is a delegate, so the activity tree is built when the workflow
            // runtime asks for it, not during construction.
            this.Implementation = new System.Func<System.Activities.Activity>(this.GetImplementation);
            // The VB expression strings built in GetImplementation are evaluated through this
            // compiled root, GetTransactionData_Expressions, so their text has to stay in step
            // with that class.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_0c3e.GetTransactionData_Expressions(this));
        }

        /// <summary>
        /// Each call returns a new tree of new activity objects, each tagged with its id through
        /// Init.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Each build gets a fresh copy that holds the constructor's entries only, so nodes
            // from an earlier tree are not carried into this one.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The counter is 1-based. With three rows, counters 1, 2 and 3 return rows 0, 1 and 2.
            // Counter 4 makes in_TransactionNumber > in_WIList.Count true, so out_TransactionItem
            // becomes Nothing, which is what stops processing.
            return ((System.Activities.Statements.Sequence)(Init(new System.Activities.Statements.Sequence() {
                Activities = {
                    ((UiPath.Core.Activities.LogMessage)(Init(new UiPath.Core.Activities.LogMessage() {
                        Message = new System.Activities.InArgument<System.Object>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"Get the transaction item\"")),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>() {
                            Value = UiPath.Core.Activities.LogLevel.Trace,
                            DisplayName = "Literal<LogLevel>",
                        }),
                        DisplayName = "Log Message Get Transaction Item",
                    }, "LogMessage_1"))),
                    ((System.Activities.Statements.If)(Init(new System.Activities.Statements.If() {
                        Condition = new System.Activities.InArgument<System.Boolean>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>("in_TransactionNumber > in_WIList.Count")),
                        Then = ((System.Activities.Statements.Sequence)(Init(new System.Activities.Statements.Sequence() {
                            Activities = {
                                ((System.Activities.Statements.Assign)(Init(new System.Activities.Statements.Assign() {
                                    To = new System.Activities.OutArgument<System.Data.DataRow>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataRow>("out_TransactionItem") { DisplayName = "VisualBasicReference<DataRow>" }),
                                    Value = new System.Activities.InArgument<System.Data.DataRow>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataRow>("Nothing")),
                                    DisplayName = "Assign",
                                }, "Assign_9"))),
                            },
                            DisplayName = "Then",
                        }, "Sequence_12"))),
                        Else = ((System.Activities.Statements.Sequence)(Init(new System.Activities.Statements.Sequence() {
                            Activities = {
                                ((System.Activities.Statements.Assign)(Init(new System.Activities.Statements.Assign() {
                                    To = new System.Activities.OutArgument<System.Data.DataRow>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataRow>("out_TransactionItem") { DisplayName = "VisualBasicReference<DataRow>" }),
                                    Value = new System.Activities.InArgument<System.Data.DataRow>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Data.DataRow>("in_WIList(in_TransactionNumber-1)")),
                                    DisplayName = "Assign",
                                }, "Assign_10"))),
                                ((System.Activities.Statements.Assign)(Init(new System.Activities.Statements.Assign() {
                                    To = new System.Activities.OutArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("out_TransactionID") { DisplayName = "VisualBasicReference<String>" }),
                                    Value = new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("out_TransactionItem(\"WIID\").ToString")),
                                    DisplayName = "Assign",
                                }, "Assign_11"))),
                            },
                            DisplayName = "Else",
                        }, "Sequence_13"))),
                        DisplayName = "If",
                    }, "If_3"))),
                },
                DisplayName = "Get Transaction Data",
            }, "Sequence_1")));
        }

        /// <summary>
        /// Filled during construction and kept for the life of the activity. IdRefDictionary is
        /// rebuilt from it on every build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            // The setter is internal, so other code in the assembly can replace the map. The next
            // GetImplementation then copies whichever map is current at that moment.
            get;
            set;
        }

        /// <summary>
        /// Tags a node built during construction. Its entry reaches every later build through the
        /// copy in GetImplementation.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Throws if the same node is registered twice.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            // Returning the same object lets the call wrap the expression that creates the node,
            // so the node is registered and used in one step.
            return node;
        }

        /// <summary>
        /// Replaced on every GetImplementation call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            // Null until GetImplementation first runs, so Init can only be called during a build.
            // Before that, it would throw NullReferenceException.
            get;
            set;
        }

        /// <summary>
        /// Lets each node be tagged inside its object initializer and returned in place. The id
        /// strings, such as "Assign_10", name the node.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Keys are the node objects themselves, so a second Add for the same node throws.
            this.IdRefDictionary.Add(node, idRef);
            // The node comes back typed as object, which is why every call site casts it back, as
            // in (Assign)Init(...). Each cast matches because the node passed in is the same
            // object that is returned.
            return node;
        }
    }
}
