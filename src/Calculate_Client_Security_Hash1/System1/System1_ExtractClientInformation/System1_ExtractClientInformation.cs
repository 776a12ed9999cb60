/*
 * Reads a client's ID, name and country from the text of one web element in an already open
 * browser and hands them back as three string outputs. The constructor registers the namespaces,
 * assembly references and compiled expression root that the Visual Basic expression strings need.
 * It then points Implementation at GetImplementation, which builds the activity tree when the
 * workflow runtime asks for it. That tree attaches to the browser passed in io_AcmeBrowser and
 * checks that the client-info element exists. Only when it does, it reads the element's text and
 * cuts out each value after its label.
 */
using System;
using System.Collections.Generic;
using System.Data;
using UiPath.Core;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.XamlIntegration;
using System.ComponentModel;
using Microsoft.VisualBasic.Activities;


namespace Calculate_Client_Security_Hash1.System1
{
    /// <summary>
    /// A composite activity with no Execute override of its own: all behaviour comes from the tree
    /// returned by GetImplementation. The Browsable and Category attributes only control how it is
    /// listed and grouped in the designer.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.System1")]
    public class System1_ExtractClientInformation : System.Activities.Activity
    {
        /// <summary>
        /// Set by the first Assign in the Then branch to the trimmed text after "Client ID: ". It
        /// is left unassigned when the element check fails.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        public System.Activities.OutArgument<string> out_ClientID { get; set; }
        
        /// <summary>
        /// Set by the third Assign to the trimmed text after "Client Country: ". Like the other
        /// outputs, it is only written when isPageLoaded is true.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        public System.Activities.OutArgument<string> out_ClientCountry { get; set; }
        
        /// <summary>
        /// Set by the second Assign to the trimmed text after "Client Name: ", up to the next line
        /// break.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        public System.Activities.OutArgument<string> out_ClientName { get; set; }
        
        /// <summary>
        /// Read as the BrowserScope's input browser, and also bound as its UiBrowser output. After
        /// the scope runs, the caller gets back the browser the scope attached to.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        public System.Activities.InOutArgument<UiPath.Core.Browser> io_AcmeBrowser { get; set; }

        /// <summary>
        /// The order matters: namespaces, references and the expression root are registered before
        /// the runtime first calls the Implementation delegate.
        /// </summary>
        public System1_ExtractClientInformation()
        {

            // Starts empty; GetImplementation copies it into each fresh IdRefDictionary.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Lets expression text use members of these namespaces unqualified. An example is
            // Environment in the split step.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new string[] { "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation", "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "System.Reflection", "UiPath.UIAutomationCore.Contracts", "System.Linq.Expressions", "System.Runtime.Serialization" });


            // The assemblies that types used in the expression strings are resolved against, such
            // as Browser from the UiPath assemblies.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new AssemblyReference[] { new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.CodeDom") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Forms") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic.Core") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("NPOI") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") }, new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") } });
            


            // The runtime invokes this delegate to obtain the child tree; nothing is built until
            // then.
            this.Implementation = GetImplementation;

            // Ties the expression strings in the implementation to the generated expressions
            // class. They are then evaluated through it, not compiled from text at run time.
            CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_eed0.System1_ExtractClientInformation_Expressions(this));
        
        
        }
        
        
        
        /// <summary>
        /// Builds a new activity tree on each call and tags every node through Init with a fixed id
        /// string such as "Assign_1".
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A new map per build keeps the ids of one tree apart from any earlier one. Because
            // Init uses Add, tagging the same node object twice in one map would throw.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
            // Flow: the browser scope attaches to io_AcmeBrowser with browser type Edge. Inside
            // it, Element Exists looks for a web element whose inner text matches the wildcard
            // pattern with the three labels in that order, and stores the result in isPageLoaded.
            // If true, Get Text copies the element's text into clientInfo. Each Assign then takes
            // the text after its label, splits it on the characters of Environment.NewLine and
            // trims the first piece. If false, the empty Else runs and no output is written.
            return (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence() { Activities = { (UiPath.Core.Activities.BrowserScope)this.Init(new UiPath.Core.Activities.BrowserScope() { Selector = null, BrowserType = new System.Activities.InArgument<UiPath.Core.BrowserType>(new System.Activities.Expressions.Literal<UiPath.Core.BrowserType>() { Value = UiPath.Core.BrowserType.Edge, Result = null, DisplayName = "Literal<BrowserType>" }), SearchScope = null, Browser = new System.Activities.InArgument<UiPath.Core.Browser>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Browser>("io_AcmeBrowser")), TimeoutMS = null, UiBrowser = new System.Activities.OutArgument<UiPath.Core.Browser>(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>("io_AcmeBrowser") { Result = null, DisplayName = "VisualBasicReference<Browser>" }), Reference = null, ContentHash = null, Body = new System.Activities.ActivityAction<object>() { Argument = new System.Activities.DelegateInArgument<object>() { Name = "ContextTarget" }, DisplayName = "ActivityAction`1", Handler = (System.Activities.Statements.Sequence)this.Init(new System.Activities.Statements.Sequence() { Variables = { new System.Activities.Variable<bool>() { Name = "isPageLoaded", Modifiers = System.Activities.VariableModifiers.None } }, Activities = { (UiPath.Core.Activities.UiElementExists)this.Init(new UiPath.Core.Activities.UiElementExists() { Target = new UiPath.Core.Activities.Target() { Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() { Value = "<webctrl innertext=\'*Client ID:*Client Name:*Client Country:*\' />", Result = null, DisplayName = "Literal<String>" }), TimeoutMS = new System.Activities.InArgument<int>() { Expression = null }, WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>() { Expression = null }, InformativeScreenshot = "8d97907b9507237e5a417103b5523033", Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("3180d22a-a5a8-4f67-86f1-e0313856c9f8") }, ContinueOnError = null, Exists = new System.Activities.OutArgument<bool>(new Microsoft.VisualBasic.Activities.VisualBasicReference<bool>("isPageLoaded") { Result = null, DisplayName = "VisualBasicReference<Boolean>" }), Result = null, DisplayName = "Element Exists \'Client Info\'" }, "UiElementExists_1"), (System.Activities.Statements.If)this.Init(new System.Activities.Statements.If() { Condition = new System.Activities.InArgument<bool>(new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>("isPageLoaded")), Then = (System.Activities.Activity)this.Init(new System.Activities.Statements.Sequence() { Variables = { new System.Activities.Variable<string>() { Name = "clientInfo", Modifiers = System.Activities.VariableModifiers.None } }, Activities = { (UiPath.Core.Activities.GetValue)this.Init(new UiPath.Core.Activities.GetValue() { Target = new UiPath.Core.Activities.Target() { Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() { Value = "<webctrl innertext=\'*Client ID:*Client Name:*Client Country:*\' />", Result = null, DisplayName = "Literal<String>" }), TimeoutMS = new System.Activities.InArgument<int>() { Expression = null }, WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>() { Expression = null }, Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("7023adcf-5abc-491d-902b-23c486031e17") }, ContinueOnError = null, Value = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("clientInfo") { Result = null, DisplayName = "VisualBasicReference<String>" }), DisplayName = "Get Text" }, "GetValue_1"), (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign() { To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("out_ClientID") { Result = null, DisplayName = "VisualBasicReference<String>" }), Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("Trim(clientInfo.Substring(clientInfo.IndexOf(\"Client ID: \") + \"Client ID: \".Length).Split(Environment.NewLine.ToCharArray)(0))")), DisplayName = "Assign" }, "Assign_1"), (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign() { To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("out_ClientName") { Result = null, DisplayName = "VisualBasicReference<String>" }), Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("Trim(clientInfo.Substring(clientInfo.IndexOf(\"Client Name: \") + \"Client Name: \".Length).Split(Environment.NewLine.ToCharArray)(0))")), DisplayName = "Assign" }, "Assign_2"), (System.Activities.Statements.Assign)this.Init(new System.Activities.Statements.Assign() { To = new System.Activities.OutArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicReference<string>("out_ClientCountry") { Result = null, DisplayName = "VisualBasicReference<String>" }), Value = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("Trim(clientInfo.Substring(clientInfo.IndexOf(\"Client Country: \") + \"Client Country: \".Length).Split(Environment.NewLine.ToCharArray)(0))")), DisplayName = "Assign" }, "Assign_3") }, DisplayName = "Then" }, "Sequence_3"), Else = (System.Activities.Activity)this.Init(new System.Activities.Statements.Sequence() { DisplayName = "Else" }, "Sequence_4"), DisplayName = "If" }, "If_1") }, DisplayName = "Do" }, "Sequence_2") }, InformativeScreenshot = null, ContinueOnError = null, DisplayName = "Attach Browser \'msedge.exe ACME\'" }, "BrowserScope_1") }, DisplayName = "System1_ExtractClientInformation" }, "Sequence_1");
        }

        /// <summary>
        /// Holds ids recorded through InitFromConstructor; it is the seed for every
        /// IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        /// <summary>
        /// Records a node under idRef in the constructor-level map and returns the same node, so
        /// the call can wrap an expression inline.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws if the same node is registered twice.
            ConstructorIdRefDictionary.Add(node, idRef);
            // Returning the argument unchanged lets callers cast the result back to the node's own
            // type.
            return node;
        }

        /// <summary>
        /// Replaced by GetImplementation on each build, so it describes only the most recent tree.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Used inline around every node built in GetImplementation. The caller casts the returned
        /// object back to its activity type.
        /// </summary>
        private object Init(object node, string idRef)
        {
            IdRefDictionary.Add(node, idRef);
            // The node itself is returned, so the object tree is unchanged by tagging.
            return node;
        }
    }
}
