/*
 * Defines a workflow activity that handles one work item. It reads a URL from the configuration
 * dictionary and opens the work item's details. It extracts the client's ID, name and country,
 * hashes them in a separate window, and writes the hash back as a comment with status Completed
 * before returning to the dashboard. The constructor registers the namespaces, assemblies and
 * compiled-expression root that the VB expression texts need, then points Implementation at
 * GetImplementation. GetImplementation builds the Sequence, passing every activity through Init,
 * which records it under an id string in IdRefDictionary. The sequence's variables carry data
 * between the invoked workflows by name, so each step depends on earlier steps having filled them.
 */
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.IO;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Threading;
using UiPath.Core;
using UiPath.Core.Activities;

namespace Advanced_Project.Framework
{
    /// <summary>
    /// Browsable and Category attributes let designers that honor them list this activity under the
    /// Advanced Project.Framework category.
    /// </summary>
    [BrowsableAttribute(true)]
    [CategoryAttribute("Advanced Project.Framework")]
    public class Process : System.Activities.Activity
    {
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Transaction item to be processed.")]
        public System.Activities.InArgument<System.Data.DataRow> in_TransactionItem { get; set; }
        /// <summary>
        /// Read once, at the Assign step, with the key System1_URL. A missing key makes the
        /// dictionary indexer throw KeyNotFoundException, and a Nothing value makes ToString fail,
        /// so the sequence stops before any navigation happens.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        [System.ComponentModel.DescriptionAttribute("Dictionary structure to store configuration data of the process (settings, constants and assets).")]
        public System.Activities.InArgument<System.Collections.Generic.Dictionary<string, object>> in_Config { get; set; }
        /// <summary>
        /// Forwarded unchanged as in_WIID to the navigation workflow, which is the only step that
        /// receives it.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public InArgument<int> in_WIID { get; set; }
        /// <summary>
        /// Does the setup the VB expression texts need before anything executes, then assigns
        /// Implementation a delegate rather than a built tree, so the body is produced by
        /// GetImplementation only when the runtime asks for it.
        /// </summary>
        public
        #line hidden
        Process()
        {
            // Lets the VB texts use short names such as Dictionary, DataRow and LogLevel without
            // namespace prefixes.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] {
                "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities",
                "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation",
                "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic",
                "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO",
                "System.Linq", "System.Net.Mail", "System.Runtime.InteropServices", "System.Runtime.Serialization",
                "System.Windows.Forms", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "UiPath.Core",
                "UiPath.Core.Activities", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "System.Reflection",
                "UiPath.UIAutomationCore.Contracts"});
            // Each simple name is wrapped in an AssemblyName and an AssemblyReference for the
            // expression engine. No version or public key token is given for any of them.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new string[] {
                "Microsoft.Bcl.AsyncInterfaces", "Microsoft.VisualBasic", "PresentationCore", "PresentationFramework",
                "System", "System.Activities", "System.Collections", "System.ComponentModel",
                "System.ComponentModel.Composition", "System.ComponentModel.TypeConverter",
                "System.Configuration.ConfigurationManager", "System.Console", "System.Core", "System.Data",
                "System.Data.Common", "System.Drawing", "System.Linq", "System.Memory", "System.ObjectModel",
                "System.Private.CoreLib", "System.Private.Uri", "System.Runtime.Serialization",
                "System.Security.Permissions", "System.ServiceModel", "System.ValueTuple", "System.Windows.Forms",
                "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.Excel", "UiPath.OCR.Activities.Design",
                "UiPath.System.Activities", "UiPath.System.Activities.Design", "UiPath.UiAutomation.Activities",
                "UiPath.UIAutomationCore", "UiPath.Workflow", "WindowsBase", "System.Data.SqlClient",
                "UiPath.Studio.Constants", "UiPath.System.Activities.ViewModels", "NPOI",
                "UiPath.Excel.Activities.Design", "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions",
                "System.Reflection.Metadata", "System.Memory.Data"}
                .Select(name => new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName(name) })
                .ToArray());
            // Assigned as a method group, so GetImplementation is not called here but later, when
            // the body is needed.
            this.Implementation = this.GetImplementation;
            // Registers an instance of Namespace_7bc2.Process_Expressions, built with a reference
            // to this activity, as the compiled-expression root for the implementation. The
            // VisualBasicValue and VisualBasicReference texts below are evaluated through it.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_7bc2.Process_Expressions(this));
        }
        
        /// <summary>
        /// Builds the whole activity tree. Every Init call below needs IdRefDictionary, so the
        /// reset on the first line must stay ahead of them.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A new dictionary on each build means ids recorded by an earlier build cannot collide
            // with this one, since Init uses Add, which throws on a repeated key.
            IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Workflow variables scoped to the Sequence. The VB expressions refer to them by their
            // Name string, not by the C# local identifier.
            System.Activities.Variable<System.String> System1_URL = new System.Activities.Variable<System.String>{
                Name = @"System1_URL", 
                Modifiers = System.Activities.VariableModifiers.None}
            ;
            System.Activities.Variable<System.String> ClientID = new System.Activities.Variable<System.String>{
                Name = @"ClientID", 
                Modifiers = System.Activities.VariableModifiers.None}
            ;
            System.Activities.Variable<System.String> ClientCountry = new System.Activities.Variable<System.String>{
                Name = @"ClientCountry", 
                Modifiers = System.Activities.VariableModifiers.None}
            ;
            System.Activities.Variable<System.String> ClientName = new System.Activities.Variable<System.String>{
                Name = @"ClientName", 
                Modifiers = System.Activities.VariableModifiers.None}
            ;
            // The C# identifier is vHashResult but the Name is HashResult, and only the Name
            // matters here. The hash workflow's out_HashResult and the update step's in_Comment
            // both refer to HashResult.
            System.Activities.Variable<System.String> vHashResult = new System.Activities.Variable<System.String>{
                Name = @"HashResult", 
                Modifiers = System.Activities.VariableModifiers.None}
            ;
            // The screenshot value below is only an informative reference; the
            // selector is what actually finds the window.
            string activate1Target_GUID = "f0e50e53-75b8-4a88-8a48-5915c5de0ddd";
            string activate1Target_Screenshot = "9f40b28b2e7fa46b216a55b3903b671a";
            // Matches an Edge top-level window whose title begins with SHA1 (the asterisk is a
            // wildcard), then its child of class Intermediate D3D Window. Activate_1 brings that
            // window forward just before the hash workflow runs.
            string activate1Target_Selector = @"<wnd app='msedge.exe' cls='Chrome_WidgetWin_1' title='SHA1*' /><wnd cls='Intermediate D3D Window' />";
            // The GUID string goes through the TypeDescriptor Guid converter, so a malformed value
            // would throw here, while the tree is being built. TimeoutMS and WaitForReady get
            // arguments with no expression, so this target sets neither.
            UiPath.Core.Activities.Target activate1Target = new UiPath.Core.Activities.Target{ Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom(activate1Target_GUID), InformativeScreenshot = activate1Target_Screenshot, Selector = new System.Activities.InArgument<string>{ Expression = new System.Activities.Expressions.Literal<string>{ Value = activate1Target_Selector, DisplayName = "Literal<String>" } } , TimeoutMS = new System.Activities.InArgument<int>{ Expression = null } , WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>{ Expression = null } }; 
            string activate2Target_GUID = "5f114471-e662-433a-b883-ea5b58a85704";
            string activate2Target_Screenshot = "facf9c11067b4b4ea3274dbc378a60d5";
            // Matches an Edge window whose title starts with ACME System 1. Activate_2 uses it
            // after hashing, so the later System1 workflows start with that window in front.
            string activate2Target_Selector = @"<wnd app='msedge.exe' cls='Chrome_WidgetWin_1' title='ACME System 1*' />";
            // Built the same way as the SHA1 target, with the same Guid conversion and empty
            // timeout and wait-for-ready arguments.
            UiPath.Core.Activities.Target activate2Target = new UiPath.Core.Activities.Target{ Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom(activate2Target_GUID), InformativeScreenshot = activate2Target_Screenshot, Selector = new System.Activities.InArgument<string>{ Expression = new System.Activities.Expressions.Literal<string>{ Value = activate2Target_Selector, DisplayName = "Literal<String>" } } , TimeoutMS = new System.Activities.InArgument<int>{ Expression = null } , WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>{ Expression = null } }; 
            
            #line 31 "Process.xaml"
            // Steps run strictly in order: log start, copy the URL out of in_Config, then open the
            // work item using in_WIID and that URL. Next, extract ClientID, ClientCountry and
            // ClientName, bring the SHA1 window forward and hash. Finally, bring the ACME window
            // forward, write the hash as the comment with status Completed, and return to the
            // dashboard. The hash input joins ID, name and country, each followed by a dash: ID
            // 42, name Alpha, country Beta gives 42-Alpha-Beta-. Innermost Init calls run first,
            // so the Sequence is registered last, as Sequence_1.
            return this.Init(new System.Activities.Statements.Sequence{
                Variables = {System1_URL, ClientID, ClientCountry, ClientName, vHashResult}, 
                Activities = {Init(new UiPath.Core.Activities.LogMessage{
                    Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>{Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>{Value = UiPath.Core.Activities.LogLevel.Info, DisplayName = "Literal<LogLevel>"} }, 
                    Message = new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Started Process\""), 
                    DisplayName = "Log Message Process Start"}, "LogMessage_1"), Init(new System.Activities.Statements.Assign{
                    To = new System.Activities.OutArgument<System.String>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>{ExpressionText = "System1_URL", Result = null, DisplayName = "VisualBasicReference<String>"} }, 
                    Value = new System.Activities.InArgument<System.String>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("in_Config(\"System1_URL\").ToString")}, 
                    DisplayName = "Assign"}, "Assign_1"), Init(new UiPath.Core.Activities.InvokeWorkflowFile{
                    WorkflowFileName = new System.Activities.InArgument<System.String>{Expression = new System.Activities.Expressions.Literal<System.String>{Value = @"System1\System1_NavigateTo_WIDetails.xaml", DisplayName = "Literal<String>"} }, 
                    Arguments = {{"in_WIID", new System.Activities.InArgument<System.Int32>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Int32>("in_WIID"))}, {"in_System1_URL", new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("System1_URL"))}}, 
                    TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, 
                    AssemblyName = "Advanced Project", 
                    ArgumentsVariable = null, 
                    ContinueOnError = null, 
                    Timeout = null, 
                    LogEntry = null, 
                    LogExit = null, 
                    Level = null, 
                    UnSafe = false, 
                    DisplayName = "System1\\System1_NavigateTo_WIDetails.xaml - Invoke Workflow File"}, "InvokeWorkflowFile_3"), Init(new UiPath.Core.Activities.InvokeWorkflowFile{
                    WorkflowFileName = new System.Activities.InArgument<System.String>{Expression = new System.Activities.Expressions.Literal<System.String>{Value = @"System1\System1_ExtractClientInformation.xaml", DisplayName = "Literal<String>"} }, 
                    Arguments = {{"out_ClientID", new System.Activities.OutArgument<System.String>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>{ExpressionText = "ClientID", Result = null, DisplayName = "VisualBasicReference<String>"} }}, {"out_ClientCountry", new System.Activities.OutArgument<System.String>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>{ExpressionText = "ClientCountry", Result = null, DisplayName = "VisualBasicReference<String>"} }}, {"out_ClientName", new System.Activities.OutArgument<System.String>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>{ExpressionText = "ClientName", Result = null, DisplayName = "VisualBasicReference<String>"} }}}, 
                    TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, 
                    AssemblyName = "Advanced Project", 
                    ArgumentsVariable = null, 
                    ContinueOnError = null, 
                    Timeout = null, 
                    LogEntry = null, 
                    LogExit = null, 
                    Level = null, 
                    UnSafe = false, 
                    DisplayName = "System1\\System1_ExtractClientInformation.xaml - Invoke Workflow File"}, "InvokeWorkflowFile_6"), Init(new UiPath.Core.Activities.Activate{
                    Target = activate1Target, 
                    DelayBefore = null, 
                    DelayMS = null, 
                    ContinueOnError = null, 
                    DisplayName = "Activate 'SHA1'"}, "Activate_1"), Init(new UiPath.Core.Activities.InvokeWorkflowFile{
                    WorkflowFileName = new System.Activities.InArgument<System.String>{Expression = new System.Activities.Expressions.Literal<System.String>{Value = @"SHA1\SHA1_ProcessHash.xaml", DisplayName = "Literal<String>"} }, 
                    Arguments = {{"in_HashFormula", new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("ClientID + \"-\" + ClientName+ \"-\"+ ClientCountry+ \"-\""))}, {"out_HashResult", new System.Activities.OutArgument<System.String>{Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>{ExpressionText = "HashResult", Result = null, DisplayName = "VisualBasicReference<String>"} }}}, 
                    TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, 
                    AssemblyName = "Advanced Project", 
                    ArgumentsVariable = null, 
                    ContinueOnError = null, 
                    Timeout = null, 
                    LogEntry = null, 
                    LogExit = null, 
                    Level = null, 
                    UnSafe = false, 
                    DisplayName = "SHA1\\SHA1_ProcessHash.xaml - Invoke Workflow File"}, "InvokeWorkflowFile_1"), Init(new UiPath.Core.Activities.Activate{
                    Target = activate2Target, 
                    DelayBefore = null, 
                    DelayMS = null, 
                    ContinueOnError = null, 
                    DisplayName = "Activate 'msedge.exe ACME'"}, "Activate_2"), Init(new UiPath.Core.Activities.InvokeWorkflowFile{
                    WorkflowFileName = new System.Activities.InArgument<System.String>{Expression = new System.Activities.Expressions.Literal<System.String>{Value = @"System1\System1_UpdateWorkItem.xaml", DisplayName = "Literal<String>"} }, 
                    Arguments = {{"in_Comment", new System.Activities.InArgument<System.String>(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("HashResult"))}, {"in_Status", new System.Activities.InArgument<System.String>{Expression = new System.Activities.Expressions.Literal<System.String>{Value = @"Completed", DisplayName = "Literal<String>"} }}}, 
                    TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, 
                    AssemblyName = "Advanced Project", 
                    ArgumentsVariable = null, 
                    ContinueOnError = null, 
                    Timeout = null, 
                    LogEntry = null, 
                    LogExit = null, 
                    Level = null, 
                    UnSafe = false, 
                    DisplayName = "System1\\System1_UpdateWorkItem.xaml - Invoke Workflow File"}, "InvokeWorkflowFile_5"), Init(new UiPath.Core.Activities.InvokeWorkflowFile{
                    WorkflowFileName = new System.Activities.InArgument<System.String>{Expression = new System.Activities.Expressions.Literal<System.String>{Value = @"System1\System1_NavigateTo_Dashboard.xaml", DisplayName = "Literal<String>"} }, 
                    TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current, 
                    AssemblyName = "Advanced Project", 
                    ArgumentsVariable = null, 
                    ContinueOnError = null, 
                    Timeout = null, 
                    LogEntry = null, 
                    LogExit = null, 
                    Level = null, 
                    UnSafe = false, 
                    Arguments = new Dictionary<string, Argument>(), 
                    DisplayName = "System1\\System1_NavigateTo_Dashboard.xaml - Invoke Workflow File"}, "InvokeWorkflowFile_4"), Init(new UiPath.Core.Activities.Comment{
                    Text = @"//  Invoke steps of the process", 
                    DisplayName = "Comment (placeholder)"}, "Comment_1")}, 
                DisplayName = "Process"}, "Sequence_1");
            
            #line default
        }
        
        #line 11 "Process.xaml"
        /// <summary>
        /// Maps each activity built in GetImplementation to its id string, such as LogMessage_1 or
        /// Sequence_1. It stays null until GetImplementation runs.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object,string> IdRefDictionary { get; set; }
        /// <summary>
        /// Returns its argument unchanged, so a call can sit inline inside object and collection
        /// initializers while still recording the id.
        /// </summary>
        private T Init<T>(T node, string idRef) 
        {
            // Add throws ArgumentException if the same node is registered twice, and
            // ArgumentNullException for a null node. A NullReferenceException follows if the
            // dictionary has not been created yet.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
