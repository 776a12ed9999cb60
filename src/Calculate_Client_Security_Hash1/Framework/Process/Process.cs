/*
 * Builds, when the workflow runtime asks for it, a sequence that handles one work item end to end.
 * The sequence logs a start message and reads the System1 URL from the configuration. It then
 * invokes sub-workflows through the ACME browser to open the work item and extract the client's
 * ID, country and name. Next it switches to the SHA1 window to hash those values, switches back,
 * writes the hash and a Completed status to the work item, and returns to the dashboard. Sequence
 * variables carry values from one invoked workflow to the next, and both browsers are passed by
 * reference so later steps see any browser a child replaced. The constructor wires the expression
 * environment, and Init records an id for every node into a dictionary that each build recreates.
 */
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Linq;
using System.Windows.Forms;
using System.Windows.Markup;
using System.Data.SqlClient;
using System.Diagnostics;
using System.IO;
using System.Net.Mail;
using System.Runtime.InteropServices;
using System.Xml;

using UiPath.Core;
using UiPath.Core.Activities;

using UiPath.UIAutomationNext.Enums;

using Microsoft.VisualBasic;
namespace Calculate_Client_Security_Hash1.Framework
{ 
	/// <summary>
	/// These attributes make the activity browsable in the designer and place it under the
	/// project's category.
	/// </summary>
	[System.ComponentModel.Browsable(true)]
	[System.ComponentModel.Category("Calculate Client Security Hash1.Framework")]
	public class Process : System.Activities.Activity
	{
		/// <summary>
		/// Work item id, forwarded unchanged to the navigate-to-details and update-work-item
		/// workflows.
		/// </summary>
		[System.ComponentModel.Category("Input")]
		public System.Activities.InArgument<int> in_WIID {get;set;}

		/// <summary>
		/// Browser for the hashing site; only the hash step receives it, as an in/out argument.
		/// </summary>
		[System.ComponentModel.Category("Input")]
		public System.Activities.InArgument<UiPath.Core.Browser> in_SHABrowser {get;set;}
		
		/// <summary>
		/// Browser for the ACME system; it is handed in/out to the navigate, extract, update and
		/// dashboard steps, so each step works on whatever browser the previous one left.
		/// </summary>
		[System.ComponentModel.Category("Input")]
		public System.Activities.InArgument<UiPath.Core.Browser> in_AcmeBrowser {get;set;}

		/// <summary>
		/// The only key read here is "System1URL"; a missing key makes the Assign step throw when
		/// the sequence runs.
		/// </summary>
		[System.ComponentModel.Category("Input")]
		[System.ComponentModel.Description("Dictionary structure to store configuration data of the process (settings, constants and assets).")]
		public System.Activities.InArgument<System.Collections.Generic.Dictionary<string, object>> in_Config {get;set;}

		[System.ComponentModel.Category("Input")]
		[System.ComponentModel.Description("Transaction item to be processed.")]
		public System.Activities.InArgument<System.Data.DataRow> in_TransactionItem {get;set;}

		/// <summary>
		/// Order matters: ConstructorIdRefDictionary must exist before Implementation is first
		/// invoked, because GetImplementation copies it.
		/// </summary>
		public Process()
		{
			ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
			// VB expression texts in the sequence resolve unqualified type and member names
			// against these namespaces.
			System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new[] { "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Activities", "System.Activities.Expressions", "System.Activities.Statements", "System.Activities.Validation", "System.Activities.XamlIntegration", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Runtime.InteropServices", "System.Runtime.Serialization", "System.Windows.Forms", "System.Windows.Markup", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "System.Reflection", "UiPath.UIAutomationCore.Contracts", "System.Linq.Expressions", "System.Numerics"});
			// Each name becomes an AssemblyReference that expressions may bind to; removing an
			// assembly used by an invoked type's expressions breaks their resolution.
			System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new[] { "Microsoft.Bcl.AsyncInterfaces", "Microsoft.VisualBasic", "PresentationCore", "PresentationFramework", "System", "System.Activities", "System.Collections", "System.ComponentModel", "System.ComponentModel.Composition", "System.ComponentModel.TypeConverter", "System.Configuration.ConfigurationManager", "System.Console", "System.Core", "System.Data", "System.Data.Common", "System.Drawing", "System.Linq", "System.Memory", "System.ObjectModel", "System.Private.CoreLib", "System.Private.Uri", "System.Runtime.Serialization", "System.Security.Permissions", "System.ServiceModel", "System.ValueTuple", "System.Windows.Forms", "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.Excel", "UiPath.OCR.Activities.Design", "UiPath.System.Activities", "UiPath.System.Activities.Design", "UiPath.UiAutomation.Activities", "UiPath.UIAutomationCore", "UiPath.Workflow", "WindowsBase", "System.Data.SqlClient", "UiPath.Studio.Constants", "UiPath.System.Activities.ViewModels", "NPOI", "UiPath.Excel.Activities.Design", "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions", "System.Reflection.Metadata", "System.Memory.Data", "System.Private.ServiceModel", "System.Runtime.Serialization.Formatters", "System.Private.DataContractSerialization", "System.Runtime.Serialization.Primitives", "System.Collections.NonGeneric", "System.Linq.Expressions", "System.Runtime.Numerics"}
				.Select(name => new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName(name) }).ToList());
			// Implementation is a delegate, so the tree is not built here; the runtime calls
			// GetImplementation whenever it needs the body, and each call yields new node objects.
			Implementation = GetImplementation;
			// Sets the compiled-expression root for the implementation; the VB texts used in
			// GetImplementation (such as "in_WIID" or "System1_URL") are looked up through
			// Namespace_94a3.Process_Expressions, so changing one of those texts here alone can
			// leave it without a matching compiled expression.
			System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_94a3.Process_Expressions(this));
		}
		/// <summary>
		/// Returns a new Sequence each call; every node is passed through Init with a fixed id
		/// string, so ids stay stable across builds even though objects do not.
		/// </summary>
		private System.Activities.Activity GetImplementation()
		{
			// A fresh copy on every build, so the previous build's entries are not kept.
			IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
			// Steps run strictly in order and each relies on the one before. The extract step
			// needs the details page opened by the navigate step. The hash step needs the three
			// client variables filled and the SHA1 window active. The update step needs HashResult
			// and the ACME window active again. The Activate selectors match Edge windows by title
			// prefix ("SHA1*", "ACME System 1*"), so a differently titled tab is not found. The
			// hash input joins the values with dashes and ends with one: ClientID "C1", ClientName
			// "Alpha", ClientCountry "DE" gives "C1-Alpha-DE-". The final Comment activity does
			// nothing at run time.
			return (System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence()
			{
				Variables = 
				{
					new System.Activities.Variable<string>
					{
						// These five string variables live only in this sequence and start unset.
						// System1_URL is set from config; ClientID, ClientCountry and ClientName
						// are written by the extract workflow's out arguments; HashResult is
						// written by the hash workflow and then sent as the work item comment.
						Name = "System1_URL"
					}, new System.Activities.Variable<string>
					{
						Name = "ClientID"
					}, new System.Activities.Variable<string>
					{
						Name = "ClientCountry"
					}, new System.Activities.Variable<string>
					{
						Name = "ClientName"
					}, new System.Activities.Variable<string>
					{
						Name = "HashResult"
					}
				}, 
				Activities = 
				{
					(System.Activities.Activity)Init(new UiPath.Core.Activities.LogMessage()
					{
						Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>(){ Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.LogLevel>() { Value = UiPath.Core.Activities.LogLevel.Info, DisplayName = "Literal<LogLevel>"}},
						Message = new System.Activities.InArgument<object>((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"Started Process\""))),
						DisplayName = "Log Message Process Start"
					}, "LogMessage_1"), 
					(System.Activities.Activity)Init(new System.Activities.Statements.Assign()
					{
						To = new System.Activities.OutArgument<string>(){Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("System1_URL"){DisplayName = "VisualBasicReference<String>"}},
						Value = new System.Activities.InArgument<string>((System.Activities.Activity<string>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("in_Config(\"System1URL\").ToString"))),
						DisplayName = "Assign : System1_URL"
					}, "Assign_1"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.InvokeWorkflowFile()
					{
						WorkflowFileName = new System.Activities.InArgument<string>(){Expression = new System.Activities.Expressions.Literal<string>() { Value = "System1\\System1_NavigateTo_WIDetails.xaml", DisplayName = "Literal<String>"}},
						UnSafe = false,
						AssemblyName = "Calculate Client Security Hash1",
						ContinueOnError = null,
						Timeout = null,
						Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>
						{
							{ "in_WIID", new System.Activities.InArgument<int>((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("in_WIID")))
							}, { "in_System1_URL", new System.Activities.InArgument<string>((System.Activities.Activity<string>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("System1_URL")))
							}, { "io_AcmeBrowser", new System.Activities.InOutArgument<UiPath.Core.Browser>(){ Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>("in_AcmeBrowser"){DisplayName = "VisualBasicReference<Browser>"}}
							}
						},
						LogEntry = null,
						LogExit = null,
						ArgumentsVariable = null,
						Level = null,
						DisplayName = "System1\\System1_NavigateTo_WIDetails.xaml - Invoke Workflow File"
					}, "InvokeWorkflowFile_3"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.InvokeWorkflowFile()
					{
						WorkflowFileName = new System.Activities.InArgument<string>(){Expression = new System.Activities.Expressions.Literal<string>() { Value = "System1\\System1_ExtractClientInformation.xaml", DisplayName = "Literal<String>"}},
						UnSafe = false,
						AssemblyName = "Calculate Client Security Hash1",
						ContinueOnError = null,
						Timeout = null,
						Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>
						{
							{ "out_ClientID", new System.Activities.OutArgument<string>(){Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("ClientID"){DisplayName = "VisualBasicReference<String>"}}
							}, { "out_ClientCountry", new System.Activities.OutArgument<string>(){Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("ClientCountry"){DisplayName = "VisualBasicReference<String>"}}
							}, { "out_ClientName", new System.Activities.OutArgument<string>(){Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("ClientName"){DisplayName = "VisualBasicReference<String>"}}
							}, { "io_AcmeBrowser", new System.Activities.InOutArgument<UiPath.Core.Browser>(){ Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>("in_AcmeBrowser"){DisplayName = "VisualBasicReference<Browser>"}}
							}
						},
						LogEntry = null,
						LogExit = null,
						ArgumentsVariable = null,
						Level = null,
						DisplayName = "System1\\System1_ExtractClientInformation.xaml - Invoke Workflow File"
					}, "InvokeWorkflowFile_6"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.Activate()
					{
						Target = new UiPath.Core.Activities.Target()
						{
							Selector = new System.Activities.InArgument<string>(){ Expression = new System.Activities.Expressions.Literal<string>() { Value = "<wnd app='msedge.exe' cls='Chrome_WidgetWin_1' title='SHA1*' /><wnd cls='Intermediate D3D Window' />", DisplayName = "Literal<String>"}},
							TimeoutMS = new System.Activities.InArgument<int>(){Expression = null},
							WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>(){Expression = null},
							InformativeScreenshot = "9f40b28b2e7fa46b216a55b3903b671a",
Id = (System.Guid) System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("f0e50e53-75b8-4a88-8a48-5915c5de0ddd")
						},
						ContinueOnError = null,
						DisplayName = "Activate 'SHA1'",
						DelayMS = null,
						DelayBefore = null
					}, "Activate_1"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.InvokeWorkflowFile()
					{
						WorkflowFileName = new System.Activities.InArgument<string>(){Expression = new System.Activities.Expressions.Literal<string>() { Value = "SHA1online\\SHA1_ProcessHash.xaml", DisplayName = "Literal<String>"}},
						UnSafe = false,
						AssemblyName = "Calculate Client Security Hash1",
						ContinueOnError = null,
						Timeout = null,
						Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>
						{
							{ "in_HashFormula", new System.Activities.InArgument<string>((System.Activities.Activity<string>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("ClientID + \"-\" + ClientName+ \"-\"+ ClientCountry+ \"-\"")))
							}, { "out_HashResult", new System.Activities.OutArgument<string>(){Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("HashResult"){DisplayName = "VisualBasicReference<String>"}}
							}, { "io_SHABrowser", new System.Activities.InOutArgument<UiPath.Core.Browser>(){ Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>("in_SHABrowser"){DisplayName = "VisualBasicReference<Browser>"}}
							}
						},
						LogEntry = null,
						LogExit = null,
						ArgumentsVariable = null,
						Level = null,
						DisplayName = "SHA1online\\SHA1_ProcessHash.xaml - Invoke Workflow File"
					}, "InvokeWorkflowFile_7"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.Activate()
					{
						Target = new UiPath.Core.Activities.Target()
						{
							Selector = new System.Activities.InArgument<string>(){ Expression = new System.Activities.Expressions.Literal<string>() { Value = "<wnd app='msedge.exe' cls='Chrome_WidgetWin_1' title='ACME System 1*' />", DisplayName = "Literal<String>"}},
							TimeoutMS = new System.Activities.InArgument<int>(){Expression = null},
							WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>(){Expression = null},
							InformativeScreenshot = "facf9c11067b4b4ea3274dbc378a60d5",
Id = (System.Guid) System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("5f114471-e662-433a-b883-ea5b58a85704")
						},
						ContinueOnError = null,
						DisplayName = "Activate 'msedge.exe ACME'",
						DelayMS = null,
						DelayBefore = null
					}, "Activate_2"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.InvokeWorkflowFile()
					{
						WorkflowFileName = new System.Activities.InArgument<string>(){Expression = new System.Activities.Expressions.Literal<string>() { Value = "System1\\System1_UpdateWorkItem.xaml", DisplayName = "Literal<String>"}},
						UnSafe = false,
						AssemblyName = "Calculate Client Security Hash1",
						ContinueOnError = null,
						Timeout = null,
						Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>
						{
							{ "in_Comment", new System.Activities.InArgument<string>((System.Activities.Activity<string>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("HashResult")))
							}, { "in_Status", new System.Activities.InArgument<string>(){ Expression = new System.Activities.Expressions.Literal<string>() { Value = "Completed", DisplayName = "Literal<String>"}}
							}, { "io_AcmeBrowser", new System.Activities.InOutArgument<UiPath.Core.Browser>(){ Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>("in_AcmeBrowser"){DisplayName = "VisualBasicReference<Browser>"}}
							}, { "in_WIID", new System.Activities.InArgument<int>((System.Activities.Activity<int>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<int>("in_WIID")))
							}
						},
						LogEntry = null,
						LogExit = null,
						ArgumentsVariable = null,
						Level = null,
						DisplayName = "System1\\System1_UpdateWorkItem.xaml - Invoke Workflow File"
					}, "InvokeWorkflowFile_5"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.InvokeWorkflowFile()
					{
						WorkflowFileName = new System.Activities.InArgument<string>(){Expression = new System.Activities.Expressions.Literal<string>() { Value = "System1\\System1_NavigateTo_Dashboard.xaml", DisplayName = "Literal<String>"}},
						UnSafe = false,
						AssemblyName = "Calculate Client Security Hash1",
						ContinueOnError = null,
						Timeout = null,
						Arguments = new System.Collections.Generic.Dictionary<string, System.Activities.Argument>
						{
							{ "io_AcmeBrowser", new System.Activities.InOutArgument<UiPath.Core.Browser>(){ Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>("in_AcmeBrowser"){DisplayName = "VisualBasicReference<Browser>"}}
							}
						},
						LogEntry = null,
						LogExit = null,
						ArgumentsVariable = null,
						Level = null,
						DisplayName = "System1\\System1_NavigateTo_Dashboard.xaml - Invoke Workflow File"
					}, "InvokeWorkflowFile_4"), 
					(System.Activities.Activity)Init(new UiPath.Core.Activities.Comment()
					{
						Text = "//  Invoke steps of the process",
						DisplayName = "Comment (placeholder)"
					}, "Comment_1")
				},
				DisplayName = "Process"
			}, "Sequence_1");
		}

		/// <summary>
		/// Seed map of node to id; each build copies it into IdRefDictionary, so entries placed
		/// here appear in every build.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary {get;set;}
		/// <summary>
		/// Registers a node in the seed map and returns the same object, so it can wrap an
		/// expression inline.
		/// </summary>
		private object InitFromConstructor(object node, string idRef)
		{
			// Dictionary.Add throws if the same node object is registered twice.
			ConstructorIdRefDictionary.Add(node, idRef);
			// The caller receives the node unchanged and casts it back to its own type.
			return node;
		}
		/// <summary>
		/// Node-to-id map for the current build only; it is null until GetImplementation first
		/// assigns it.
		/// </summary>
		internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary {get;set;}
		/// <summary>
		/// Records the node's id and hands the node back, which lets GetImplementation wrap each
		/// object initializer without a temporary variable. It must only be called after
		/// IdRefDictionary is assigned, as GetImplementation does on its first line.
		/// </summary>
		private object Init(object node, string idRef)
		{
			// Keys are the node objects themselves. A freshly built tree never repeats one, but
			// passing the same node twice would throw an ArgumentException.
			IdRefDictionary.Add(node, idRef);
			// Return type is object, hence the casts such as (System.Activities.Activity) at each
			// call site in the sequence.
			return node;
		}
	}
}
