/*
 * Opens two browser-based applications and returns their browser handles, together with the open
 * work items of one type, as a single workflow activity. The activity's body is a sequence built
 * on demand by GetImplementation. It logs a start message, then invokes four workflow files in a
 * fixed order, passing URLs read from in_Config and threading one browser handle through three of
 * them. A local table filled by the third invocation is filtered at the end into out_WIList. Init
 * records every node it builds under an id string in IdRefDictionary, which each build starts as a
 * copy of ConstructorIdRefDictionary.
 */
using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Activities.XamlIntegration;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Markup;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
namespace Calculate_Client_Security_Hash1.Framework
{
    /// <summary>
    /// These attributes mark the activity as browsable and place it under the given category name
    /// in designer views; they do not change how it runs.
    /// </summary>
    [BrowsableAttribute(true)]
    [CategoryAttribute("Calculate Client Security Hash1.Framework")]
    public class InitAllApplications : System.Activities.Activity
    {
        [CategoryAttribute("Input")]
        public InArgument<object> in_AssetValue { get; set; }
        [CategoryAttribute("Input")]
        public InArgument<DataTable> in_TransactionData { get; set; }
        /// <summary>
        /// The body reads the keys "System1URL" and "SHA1URL" from this dictionary and calls
        /// ToString on each value. A missing key throws KeyNotFoundException from the indexer, and
        /// a null value throws on ToString, so both entries must be present and non-null before the
        /// activity runs.
        /// </summary>
        [CategoryAttribute("Input")]
        [DescriptionAttribute("Dictionary structure to store configuration data of the process (settings, constants and assets).")]
        public InArgument<System.Collections.Generic.Dictionary<string, object>> in_Config { get; set; }
        /// <summary>
        /// Set by the login workflow, then passed by reference to the navigation and extraction
        /// workflows, so the value the caller gets back is whatever the last of those three leaves
        /// in it.
        /// </summary>
        [CategoryAttribute("Output")]
        public OutArgument<UiPath.Core.Browser> out_AcmeBrowser { get; set; }
        /// <summary>
        /// Set only by the fourth invocation; none of the other steps read or write it.
        /// </summary>
        [CategoryAttribute("Output")]
        public OutArgument<UiPath.Core.Browser> out_SHABrowser { get; set; }
        /// <summary>
        /// Holds the rows of the extracted table whose Type is WI5 and whose Status is Open; it is
        /// an empty array when no row matches.
        /// </summary>
        [CategoryAttribute("Output")]
        public OutArgument<DataRow[]> out_WIList { get; set; }
        /// <summary>
        /// The constructor prepares expression metadata and registers the body-building delegate;
        /// it builds none of the child activities itself.
        /// </summary>
        public InitAllApplications()
        {
            // Created first because GetImplementation copies this dictionary at the start of every
            // build, and the copy would fail on a null source.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These namespaces are what the text expressions in the body, such as
            // in_Config("SHA1URL").ToString and dt_TransactionData.Select(...), are resolved
            // against, so a type those expressions use must have its namespace listed here.
            TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<System.String>() { "System.Activities.XamlIntegration", "System.Activities.Validation", "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System.Collections.ObjectModel", "System", "System.Collections.Generic", "System.Data", "System.Diagnostics", "System.IO", "System.Linq", "System.Management.Automation", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "System.Windows.Markup", "System.Drawing", "UiPath.Core", "System.Security", "UiPath.Core.Activities", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "System.Collections", "System.Runtime.Serialization", "System.Reflection", "System.ComponentModel", "System.Xml.Serialization", "System.Linq.Expressions" });
            // Assembly references that pair with the namespace list above; a type named in an
            // expression must come from one of these assemblies to resolve.
            TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>() { new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationCore") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("PresentationFramework") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Composition") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Management.Automation") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ServiceModel") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("WindowsBase") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Collections.NonGeneric") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("NPOI") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.SqlClient") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.EventBasedAsync") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.Win32.Primitives") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.Primitives") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Xml") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data") }, new AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") } });
            // The runtime calls this delegate when it needs the activity's children, so the tree
            // is built lazily and can be built again, each time from fresh objects.
            this.Implementation = GetImplementation;
            // Registers the object that evaluates this activity's expressions, so the
            // VisualBasicValue and VisualBasicReference texts in the body are run through that
            // root rather than compiled from their strings at run time.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_9902.InitAllApplications_Expressions(this));
        }
        
        /// <summary>
        /// Builds the whole body: a Sequence with one local variable and six children that run
        /// strictly in order. The order matters. Login produces the browser handle that navigation
        /// and extraction take in-out. Extraction fills dt_TransactionData, which the final Assign
        /// reads. The fourth step, opening the second site, uses no value the earlier steps
        /// produce. Moving the Assign before extraction would make it filter an unset table. Each
        /// node is passed through Init with a fixed id before it is returned.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Starting from a copy means entries from the constructor carry over. Entries added by
            // an earlier build are dropped, so a rebuild does not keep ids for node objects that
            // are no longer in the tree.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Local to the sequence, so the extracted table lives only for this run. It is
            // separate from the in_TransactionData argument, and only the filtered rows leave the
            // activity.
            Variable<DataTable> dt_TransactionData = new Variable<DataTable>() { Name = "dt_TransactionData" };
            // Example of the data flow. Say in_Config maps "System1URL" and "SHA1URL" to two
            // addresses. The first address goes to the login workflow, which writes
            // out_AcmeBrowser. That same reference is handed in-out to navigation and then to
            // extraction, and extraction also writes dt_TransactionData. The second address goes
            // to the open workflow, which writes out_SHABrowser. Finally, a table of three rows
            // where only one has Type WI5 and Status Open yields a one-element out_WIList. The
            // filter expression expects columns named Type and Status; DataTable.Select throws if
            // either is absent.
            return (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence
            {
                Variables = { dt_TransactionData },
                Activities = { (UiPath.Core.Activities.LogMessage)this.Init(new UiPath.Core.Activities.LogMessage
                {
                    Message = new System.Activities.InArgument<System.Object>(new VisualBasicValue<object>("\"Opening applications...\"")),
                    Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>()
                    {
                        Value = global::UiPath.Core.Activities.LogLevel.Info,
                        DisplayName = "Literal<LogLevel>",
                    }),
                    DisplayName = "Log message (Initialize applications)",
                }, "LogMessage_1"), (UiPath.Core.Activities.InvokeWorkflowFile)this.Init(new UiPath.Core.Activities.InvokeWorkflowFile
                {
                    WorkflowFileName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>()
                    {
                        Value = "System1\\System1_Login.xaml",
                        DisplayName = "Literal<String>",
                    }),
                    TargetSession = default(global::UiPath.Core.Activities.InvokeWorkflowTargetSession),
                    UnSafe = false,
                    Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument> { { "in_System1URL", new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("in_Config(\"System1URL\").ToString")) }, { "out_AcmeBrowser", new System.Activities.OutArgument<UiPath.Core.Browser>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>()
                    {
                        ExpressionText = "out_AcmeBrowser",
                        DisplayName = "VisualBasicReference<Browser>",
                    }) }, },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "System1\\System1_Login.xaml - Invoke Workflow File",
                }, "InvokeWorkflowFile_5"), (UiPath.Core.Activities.InvokeWorkflowFile)this.Init(new UiPath.Core.Activities.InvokeWorkflowFile
                {
                    WorkflowFileName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>()
                    {
                        Value = "System1\\System1_NavigateTo_WorkItems.xaml",
                        DisplayName = "Literal<String>",
                    }),
                    TargetSession = default(global::UiPath.Core.Activities.InvokeWorkflowTargetSession),
                    UnSafe = false,
                    Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument> { { "io_AcmeBrowser", new System.Activities.InOutArgument<UiPath.Core.Browser>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>()
                    {
                        ExpressionText = "out_AcmeBrowser",
                        DisplayName = "VisualBasicReference<Browser>",
                    }) }, },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "System1\\System1_NavigateTo_WorkItems.xaml - Invoke Workflow File",
                }, "InvokeWorkflowFile_6"), (UiPath.Core.Activities.InvokeWorkflowFile)this.Init(new UiPath.Core.Activities.InvokeWorkflowFile
                {
                    WorkflowFileName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>()
                    {
                        Value = "System1\\System1_ExtractWIsDataTable.xaml",
                        DisplayName = "Literal<String>",
                    }),
                    TargetSession = default(global::UiPath.Core.Activities.InvokeWorkflowTargetSession),
                    UnSafe = false,
                    Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument> { { "out_TransactionData", new System.Activities.OutArgument<System.Data.DataTable>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataTable>()
                    {
                        ExpressionText = "dt_TransactionData",
                        DisplayName = "VisualBasicReference<DataTable>",
                    }) }, { "io_AcmeBrowser", new System.Activities.InOutArgument<UiPath.Core.Browser>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>()
                    {
                        ExpressionText = "out_AcmeBrowser",
                        DisplayName = "VisualBasicReference<Browser>",
                    }) }, },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "System1\\System1_ExtractWIsDataTable.xaml - Invoke Workflow File",
                }, "InvokeWorkflowFile_7"), (UiPath.Core.Activities.InvokeWorkflowFile)this.Init(new UiPath.Core.Activities.InvokeWorkflowFile
                {
                    WorkflowFileName = new System.Activities.InArgument<System.String>(new System.Activities.Expressions.Literal<System.String>()
                    {
                        Value = "SHA1online\\SHA1_Open.xaml",
                        DisplayName = "Literal<String>",
                    }),
                    TargetSession = default(global::UiPath.Core.Activities.InvokeWorkflowTargetSession),
                    UnSafe = false,
                    Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument> { { "in_SHA1URL", new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("in_Config(\"SHA1URL\").ToString")) }, { "out_SHABrowser", new System.Activities.OutArgument<UiPath.Core.Browser>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>()
                    {
                        ExpressionText = "out_SHABrowser",
                        DisplayName = "VisualBasicReference<Browser>",
                    }) }, },
                    AssemblyName = "Calculate Client Security Hash1",
                    DisplayName = "SHA1online\\SHA1_Open.xaml - Invoke Workflow File",
                }, "InvokeWorkflowFile_4"), (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign
                {
                    To = new System.Activities.OutArgument<System.Data.DataRow[]>(new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Data.DataRow[]>()
                    {
                        ExpressionText = "out_WIList",
                        DisplayName = "VisualBasicReference<DataRow[]>",
                    }),
                    Value = new System.Activities.InArgument<System.Data.DataRow[]>(new VisualBasicValue<DataRow[]>("dt_TransactionData.Select(\"Type='WI5' AND Status='Open'\")")),
                    DisplayName = "Assign : out_WIList",
                }, "Assign_1") },
                DisplayName = "Initialize All Applications",
            }, "Sequence_9");
        }
        /// <summary>
        /// Ids recorded while the constructor runs; each build of the body copies this map as its
        /// starting point.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records a node under an id in the constructor-time map and returns the node unchanged,
        /// so it can wrap an object creation inline.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node is added twice, so each
            // node object may be registered once.
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        /// <summary>
        /// Maps each node of the most recent build to its id string; GetImplementation replaces it
        /// on every call.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Wraps each node as it is created: the node is recorded and returned as-is, which lets
        /// the body be written as one nested initializer with a cast around each call.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Add throws on a repeated node, so every Init call in a single build must receive a
            // distinct object; the fixed ids themselves are not checked for uniqueness here.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
