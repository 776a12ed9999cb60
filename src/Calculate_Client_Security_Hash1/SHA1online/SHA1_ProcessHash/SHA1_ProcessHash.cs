/*
 * Defines a workflow activity that attaches to an Edge browser, types the input text into a page's
 * input box, clicks its submit button, copies the text of a result span into the output argument
 * and then navigates back, with a log message before and after. The constructor registers the
 * namespaces and assembly references that the Visual Basic expression strings rely on. It then
 * sets Implementation to a delegate and attaches the compiled expression root. When that delegate
 * runs, GetImplementation builds a fresh activity tree, seeding IdRefDictionary from the
 * constructor's map and tagging each node through Init. Init can only run after that dictionary
 * has been assigned.
 */
using System;
using System.Collections.Generic;
using UiPath.Core.Activities;
using UiPath.Core;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using Microsoft.VisualBasic.Activities;
using System.Windows.Markup;

namespace Calculate_Client_Security_Hash1.SHA1online
{
    /// <summary>
    /// Derives from Activity rather than CodeActivity, so it has no Execute of its own; all
    /// behavior comes from the activity tree returned through Implementation.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)] // Show in the activities list
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.SHA1online")] // Category in the activities list
    public class SHA1_ProcessHash : System.Activities.Activity
    {
        /// <summary>
        /// Bound twice in the browser scope: read as a value for Browser and passed as an
        /// assignable reference for UiBrowser. The caller supplies an attached browser, and the
        /// scope can write the browser it used back into this argument.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")] // Category in Arguments panel
        public System.Activities.InOutArgument<UiPath.Core.Browser> io_SHABrowser { get; set; }
        /// <summary>
        /// Assigned by GetFullText through the reference expression string "out_HashResult", so
        /// renaming this property also requires changing that string. It is set only if the scope
        /// body reaches the read step.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")] // Category in Arguments panel
        public System.Activities.OutArgument<string> out_HashResult { get; set; }
        /// <summary>
        /// Typed into the input element with id textToHashId. Because EmptyField is true, any
        /// previous content of the box is cleared before this text is entered.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")] // Category in Arguments panel
        public System.Activities.InArgument<string> in_HashFormula { get; set; }

        /// <summary>
        /// The order matters: namespaces and references are registered before Implementation is
        /// assigned, so they are in place whenever the runtime asks for the tree.
        /// </summary>
        public SHA1_ProcessHash()
        {
            // Created here because GetImplementation copies it, and constructing a Dictionary from
            // a null source throws ArgumentNullException.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports let the expression strings resolve type names. Examples are the fully
            // qualified LogLevel.Info and the Browser type used by the browser expressions.
            // Removing a namespace here can make an expression fail to resolve.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {
            "System.Activities",
            "System.Activities.Statements",
            "System.Activities.Expressions",
            "System.Activities.Validation",
            "System.Activities.XamlIntegration",
            "Microsoft.VisualBasic",
            "Microsoft.VisualBasic.Activities",
            "System",
            "System.Collections",
            "System.Collections.Generic",
            "System.Collections.ObjectModel",
            "System.Data",
            "System.Diagnostics",
            "System.Drawing",
            "System.IO",
            "System.Linq",
            "System.Net.Mail",
            "System.Xml",
            "System.Xml.Linq",
            "UiPath.Core",
            "UiPath.Core.Activities",
            "System.Windows.Markup",
            "GlobalVariablesNamespace",
            "GlobalConstantsNamespace",
            "System.Reflection",
            "UiPath.UIAutomationCore.Contracts",
            "UiPath.UIAutomationNext.Enums",
            "System.Linq.Expressions",
            "System.Runtime.Serialization"}));
            // Assemblies searched when resolving the imported namespaces' types. Each entry is
            // only a name, so the assembly itself must be loadable at run time.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("mscorlib") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Activities") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Core") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("NPOI") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Console") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Memory") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization") } ,
            new System.Activities.Expressions.AssemblyReference() { AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives") }}));

            // A delegate rather than a ready tree, so nothing is built in the constructor.
            // IdRefDictionary therefore stays unassigned until the runtime first invokes this.
            this.Implementation = () => GetImplementation();

            // Attaches an expression root object constructed from this activity. The workflow
            // runtime consults it to evaluate the tree's Visual Basic expressions in compiled form
            // rather than interpreting the strings.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(
                this,
                new Namespace_e3b7.SHA1_ProcessHash_Expressions(this));
        }

        /// <summary>
        /// Builds the tree as an outer Sequence of a log message, a BrowserScope and a second log
        /// message. The scope's body runs four steps in order. TypeInto fills the input, Click
        /// presses the submit input, GetFullText reads the result span into out_HashResult, and
        /// GoBack navigates back. Each step relies on the one before it: the click submits the
        /// typed text, the span is read after submission, and navigation back happens only after
        /// the result has been assigned.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Copied rather than reused, so each build starts from only the constructor's entries.
            // Init's additions therefore never pile up across builds, which would otherwise risk
            // duplicate-key exceptions.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Inner Init calls run while their object initializers are evaluated, so child nodes
            // are registered before their parents. The outer Sequence_1 is added last. The browser
            // scope has no Selector and uses BrowserType Edge, so it attaches through the
            // io_SHABrowser value. Element targets are located by the literal selector strings on
            // id and tag attributes. The typed text comes from in_HashFormula by name, so renaming
            // that argument means editing the expression string too. Init returns object, so every
            // node is cast back to Activity.
            return (Activity)Init(
new Sequence
{
  Activities =
  {
    (Activity)Init(new LogMessage
    {
      Message = new VisualBasicValue<object>("\"SHA1_ProcessHash yapılıyor...\""),
      Level = new VisualBasicValue<LogLevel>("UiPath.Core.Activities.LogLevel.Info"),
      DisplayName = "Log Message"
    }, "LogMessage_1"),
    (Activity)Init(new BrowserScope
    {
      Selector = null,
      BrowserType = new Literal<BrowserType>
      {
        Value = BrowserType.Edge,
        DisplayName = "Literal<BrowserType>"
      },
      SearchScope = null,
      Browser = new VisualBasicValue<Browser>("io_SHABrowser"),
      TimeoutMS = null,
      UiBrowser = new VisualBasicReference<Browser>("io_SHABrowser")
      {
        DisplayName = "VisualBasicReference<Browser>"
      },
      Reference = null,
      ContentHash = null,
      Body = new ActivityAction<object>
      {
        Argument = new DelegateInArgument<object>
        {
          Name = "ContextTarget"
        },
        DisplayName = "ActivityAction`1",
        Handler = (Activity)Init(new Sequence
        {
          Activities =
          {
            (Activity)Init(new TypeInto
            {
              Text = new VisualBasicValue<string>("in_HashFormula"),
              EmptyField = new Literal<bool>
              {
                Value = true,
                DisplayName = "Literal<Boolean>"
              },
              Activate = new Literal<bool>
              {
                Value = true,
                DisplayName = "Literal<Boolean>"
              },
              Target = new Target
              {
                Selector = new Literal<string>
                {
                  Value = @"<webctrl id='textToHashId' tag='INPUT' />",
                  DisplayName = "Literal<String>"
                },
                TimeoutMS = new InArgument<int>(),
                WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                InformativeScreenshot = "f526071c8f3534aa235366887d72a3a0",
                Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("78dcaad5-91c5-4ea7-830a-69a5c3908b46")
              },
              DeselectAfter = null,
              SimulateType = null,
              SendWindowMessages = null,
              AlterIfDisabled = null,
              DelayMS = null,
              DelayBefore = null,
              DelayBetweenKeys = null,
              ClickBeforeTyping = null,
              ContinueOnError = null,
              DisplayName = "Type Into 'textbox'"
            }, "TypeInto_1"),
            (Activity)Init(new Click
            {
              KeyModifiers = new Literal<KeyModifiers>
              {
                Value = KeyModifiers.None,
                DisplayName = "Literal<KeyModifiers>"
              },
              CursorPosition = new CursorPosition
              {
                OffsetX = new InArgument<int>(),
                OffsetY = new InArgument<int>(),
                Position = UiPath.Core.Position.Center
              },
              SimulateClick = null,
              SendWindowMessages = null,
              CursorMotionType = null,
              ClickType = new Literal<ClickType>
              {
                Value = ClickType.CLICK_SINGLE,
                DisplayName = "Literal<ClickType>"
              },
              MouseButton = new Literal<MouseButton>
              {
                Value = MouseButton.BTN_LEFT,
                DisplayName = "Literal<MouseButton>"
              },
              DelayMS = null,
              DelayBefore = null,
              AlterIfDisabled = null,
              UnblockInput = null,
              Target = new Target
              {
                Selector = new Literal<string>
                {
                  Value = @"<webctrl tag='INPUT' type='submit' />",
                  DisplayName = "Literal<String>"
                },
                TimeoutMS = new InArgument<int>(),
                WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                InformativeScreenshot = "a4c7aa7cba829ef8078f3ead7444e515",
                Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("31eee9fb-9670-42c5-b22d-57b3bfdba001")
              },
              ContinueOnError = null,
              DisplayName = "Click 'hash'"
            }, "Click_1"),
            (Activity)Init(new GetFullText
            {
              Text = new OutArgument<string>
              {
                Expression = new VisualBasicReference<string>
                {
                  ExpressionText = "out_HashResult",
                  DisplayName = "VisualBasicReference<String>"
                }
              },
              IgnoreHidden = null,
              Target = new Target
              {
                Selector = new Literal<string>
                {
                  Value = @"<webctrl id='result-sha1' tag='SPAN' />",
                  DisplayName = "Literal<String>"
                },
                TimeoutMS = new InArgument<int>(),
                WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                InformativeScreenshot = "d4e2c6b81c4053c0386689a8fa7f5a7b",
                Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("4905bae5-308b-4579-9af2-b34812fa8947")
              },
              ContinueOnError = null,
              DisplayName = "Get Full Text 'Hash Result'"
            }, "GetFullText_1"),
            (Activity)Init(new GoBack
            {
              Browser = null,
              ContinueOnError = null,
              DisplayName = "Go Back"
            }, "GoBack_1")
          },
          DisplayName = "Do"
        }, "Sequence_2")
      },
      InformativeScreenshot = null,
      ContinueOnError = null,
      DisplayName = "Attach Browser 'msedge.exe SHA1 online'"
    }, "BrowserScope_1"),
    (Activity)Init(new LogMessage
    {
      Message = new VisualBasicValue<object>("\"SHA1_ProcessHash yapıldı.\""),
      Level = new VisualBasicValue<LogLevel>("UiPath.Core.Activities.LogLevel.Info"),
      DisplayName = "Log Message"
    }, "LogMessage_2")
  },
  DisplayName = "SHA1_ProcessHash"
}, "Sequence_1")
;
        }



#region Constructor Ids

        /// <summary>
        /// Node-to-id map for entries registered through InitFromConstructor. GetImplementation
        /// seeds IdRefDictionary from it on every build.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Registers a node with its id and returns the same node, so it can wrap an object
        /// creation inline. Dictionary.Add throws ArgumentException if the same key is registered
        /// twice.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Throws NullReferenceException if called before the constructor assigns
            // ConstructorIdRefDictionary.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Null until GetImplementation first runs, and replaced with a new copy on each build, so
        /// ids from an earlier tree are not retained.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        /// <summary>
        /// Same pass-through as InitFromConstructor but targets the per-build map. Each id string,
        /// such as "TypeInto_1", is attached to exactly one node object.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // Fails with NullReferenceException if reached before GetImplementation assigns
            // IdRefDictionary. It throws ArgumentException if the same node object is passed twice
            // within one build.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
#endregion

    }
}
