/*
 * Automates a web login: it reads a stored robot credential, opens Edge at the address in
 * in_System1URL, checks that the login page is showing, types the user name and the secure
 * password, clicks the submit button, and then looks for the dashboard heading. The constructor
 * registers the namespaces, the assembly references and the compiled-expression root that the
 * Visual Basic expression texts rely on. It also points Implementation at GetImplementation, which
 * builds the activity tree whenever the runtime asks for it. Steps pass values to each other only
 * through named workflow variables, which the expression texts and the reference fields name as
 * plain strings. Every UI selector names the msedge.exe app, matching the Edge browser type chosen
 * for Open Browser. If the login page is missing, a SystemException is raised; if the dashboard is
 * missing, a mail workflow is invoked and then a BusinessRuleException is raised.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Data;
using System.Diagnostics;
using System.ComponentModel;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext.Enums;

namespace Advanced_Project.System1
{
    /// <summary>
    /// Browsable(true) keeps the activity visible to designer tooling, and Category sets the group
    /// it is listed under. The class exposes one input argument and gets its behaviour from the
    /// tree that GetImplementation returns, not from execution overrides.
    /// </summary>
    [BrowsableAttribute(true)]
    [Category("Advanced Project.System1")]
    public class System1_Login : Activity
    {
        #region Arguments

        /// <summary>
        /// Address the browser opens. It reaches the tree only through the expression text
        /// in_System1URL on the Open Browser step, which names this property as a string. Renaming
        /// the property therefore means changing that text too.
        /// </summary>
        [Category("Input")]
        public InArgument<String> in_System1URL { get; set; }

        #endregion


        #region Constructors

        /// <summary>
        /// This runs once per instance and builds no activities itself. The tree is created later,
        /// each time the runtime calls the Implementation delegate.
        /// </summary>
        public System1_Login()
        {
            // Namespaces imported for this activity's Visual Basic expressions. Unqualified names
            // in texts such as the New SystemException(...) and new BusinessRuleException(...)
            // expressions are looked up against this list.
            TextExpression.SetNamespacesForImplementation(this, new string[]
            {
                "System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation",
                "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System",
                "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data",
                "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml",
                "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace",
                "GlobalConstantsNamespace", "System.Reflection", "UiPath.UIAutomationNext.Enums", "UiPath.UIAutomationCore.Contracts",
                "System.Security", "System.Runtime.Serialization"
            });
            // Assemblies these expressions may draw types from. Each bare name becomes an
            // AssemblyName with no version or key, wrapped in an AssemblyReference. ToList turns
            // the sequence into the list the setter receives.
            TextExpression.SetReferencesForImplementation(this, new string[]
            {
                "Microsoft.VisualBasic", "mscorlib", "System", "System.Activities", "System.ComponentModel.TypeConverter",
                "System.Core", "System.Data", "System.Data.Common", "System.Data.DataSetExtensions", "System.Drawing",
                "System.Drawing.Common", "System.Drawing.Primitives", "System.Linq", "System.ObjectModel", "System.Private.CoreLib",
                "System.Xaml", "System.Xml", "System.Xml.Linq", "UiPath.System.Activities", "UiPath.UiAutomation.Activities",
                "UiPath.Studio.Constants", "System.Reflection.DispatchProxy", "System.Reflection.TypeExtensions",
                "System.Reflection.Metadata", "UiPath.UIAutomationNext", "UiPath.UIAutomationCore", "UiPath.Workflow",
                "System.Security.Permissions", "System.Runtime.InteropServices", "UiPath.System.Activities.Design",
                "UiPath.System.Activities.ViewModels", "System.Private.ServiceModel", "System.Runtime.Serialization.Formatters",
                "System.Private.DataContractSerialization", "System.Runtime.Serialization.Primitives", "NPOI",
                "UiPath.Excel.Activities.Design", "System.Console", "System.Configuration.ConfigurationManager",
                "System.ComponentModel", "System.Memory", "System.Private.Uri", "System.Memory.Data"
            }.Select(name => new AssemblyReference { AssemblyName = new System.Reflection.AssemblyName(name) }).ToList());
            // Assigns the method group, not its result. Implementation is a delegate, so nothing
            // is built here; each invocation runs GetImplementation and yields a fresh tree with a
            // fresh IdRefDictionary.
            Implementation = GetImplementation;
            // Registers the object that supplies compiled forms of this activity's Visual Basic
            // expressions. It is constructed around this instance, after the namespaces and
            // references above are in place.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_324d.System1_Login_Expressions(this));
        }


        #endregion


        #region Activity Implementation

        /// <summary>
        /// Click type for the submit-button Click step: one single click. Because it is held in a
        /// field, the same argument object is placed into every tree GetImplementation builds for
        /// this instance. The cursor position (centre) and SimulateClick are set inline on that
        /// step instead.
        /// </summary>
        private InArgument<UiPath.Core.ClickType> click_ClickType = new InArgument<UiPath.Core.ClickType>() { Expression = new Literal<UiPath.Core.ClickType>() { Value = UiPath.Core.ClickType.CLICK_SINGLE, DisplayName = "Literal<ClickType>" } };

        /// <summary>
        /// Mouse button for the submit-button Click step: the left button. Like the other click
        /// fields, it is reused across rebuilds rather than created per tree.
        /// </summary>
        private InArgument<UiPath.Core.MouseButton> click_MouseButton = new InArgument<UiPath.Core.MouseButton>() { Expression = new Literal<UiPath.Core.MouseButton>() { Value = UiPath.Core.MouseButton.BTN_LEFT, DisplayName = "Literal<MouseButton>" } };

        /// <summary>
        /// Key modifiers for the submit-button Click step: None, so no key is held down during the
        /// click.
        /// </summary>
        private InArgument<UiPath.Core.Activities.KeyModifiers> click_KeyModifiers = new InArgument<UiPath.Core.Activities.KeyModifiers>() { Expression = new Literal<UiPath.Core.Activities.KeyModifiers>() { Value = UiPath.Core.Activities.KeyModifiers.None, DisplayName = "Literal<KeyModifiers>" } };

        /// <summary>
        /// Output target of the dashboard Element Exists step. The text names the LoginSuccessful
        /// variable declared on the browser body sequence. The If that follows tests not
        /// LoginSuccessful, so the variable, this text and that condition must change together.
        /// </summary>
        private Microsoft.VisualBasic.Activities.VisualBasicReference<bool> VisualBasicReference_UiElementExists_2_Exists_1 = new Microsoft.VisualBasic.Activities.VisualBasicReference<bool>() { ExpressionText = "LoginSuccessful", Result = null, DisplayName = "VisualBasicReference<Boolean>" };

        /// <summary>
        /// Output target of the login-page Element Exists step, written into isSiteExists. That
        /// check passes when any A element exists in the Edge window with the login-page title, and
        /// the first If then tests not isSiteExists.
        /// </summary>
        private Microsoft.VisualBasic.Activities.VisualBasicReference<bool> VisualBasicReference_UiElementExists_1_Exists_1 = new Microsoft.VisualBasic.Activities.VisualBasicReference<bool>() { ExpressionText = "isSiteExists", Result = null, DisplayName = "VisualBasicReference<Boolean>" };

        /// <summary>
        /// Receives the credential's user name into the username variable of the outer sequence.
        /// The Type Into step later reads that variable by the same name.
        /// </summary>
        private Microsoft.VisualBasic.Activities.VisualBasicReference<string> VisualBasicReference_GetRobotCredential_2_Username_1 = new Microsoft.VisualBasic.Activities.VisualBasicReference<string>() { ExpressionText = "username", Result = null, DisplayName = "VisualBasicReference<String>" };

        /// <summary>
        /// Receives the password as a SecureString into the password variable. Type Secure Text
        /// takes it through an InArgument of SecureString, so the value never passes through a
        /// string variable in this tree.
        /// </summary>
        private Microsoft.VisualBasic.Activities.VisualBasicReference<System.Security.SecureString> VisualBasicReference_GetRobotCredential_2_Password_1 = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Security.SecureString>() { ExpressionText = "password", Result = null, DisplayName = "VisualBasicReference<SecureString>" };

        /// <summary>
        /// Builds the tree the runtime executes: an outer sequence that owns username and password,
        /// a credential step that fills them from the asset, then Open Browser whose body sequence
        /// owns isSiteExists and LoginSuccessful. Variables declared on a sequence are visible to
        /// everything nested inside it, which is how the body reads the credentials. Each If has an
        /// empty Else, so a passing check simply falls through. A failing first check throws before
        /// anything is typed. A failing dashboard check invokes Common\SendEmail.xaml in the
        /// current session and then throws, so the caller receives the BusinessRuleException.
        /// </summary>
        private Activity GetImplementation()
        {
            IdRefDictionary = new Dictionary<object, string>();
            // The tree is rebuilt on every call, so IdRefDictionary is replaced first; Init adds
            // each node, and a shared dictionary would keep the entries of the previous tree.
            return (Sequence)Init(new Sequence
            {
              Variables = {
                new Variable<string>() { Name = "username", Default = null },
                new Variable<System.Security.SecureString>() { Name = "password", Default = null }
              },
              Activities = {
                (Activity)Init(new UiPath.Core.Activities.GetRobotCredential()
                {
                  AssetName = new InArgument<string>() { Expression = new Literal<string>() { Value = "AcmeCredential", DisplayName = "Literal<String>" } },
                  CacheStrategy = UiPath.Core.Activities.CacheStrategyEnum.None,
                  DisplayName = "Get Credential",
                  FolderPath = new InArgument<string>() { Expression = new Literal<string>() { Value = "robot.user@mail.example's workspace", DisplayName = "Literal<String>" } },
                  Password = VisualBasicReference_GetRobotCredential_2_Password_1,
                  TimeoutMS = null,
                  Username = VisualBasicReference_GetRobotCredential_2_Username_1,
                }, "GetRobotCredential_2"),
                (Activity)Init(new UiPath.Core.Activities.OpenBrowser()
                {
                  AutomaticallyDownloadWebDriver = null,
                  CommunicationMethod = null,
                  Hidden = null,
                  NewSession = null,
                  Private = null,
                  UiBrowser = null,
                  BrowserType = new InArgument<UiPath.Core.BrowserType>() { Expression = new Literal<UiPath.Core.BrowserType>() { Value = UiPath.Core.BrowserType.Edge, DisplayName = "Literal<BrowserType>" } },
                  Body = new System.Activities.ActivityAction<object>()
                  {
                    Argument = new System.Activities.DelegateInArgument<object>() { Name = "ContextTarget" },
                    Handler = (Activity)Init(new Sequence
                    {
                      Activities = {
                        (Activity)Init(new UiPath.Core.Activities.UiElementExists()
                        {
                          DisplayName = "Element Exists 'A  /'",
                          Exists = VisualBasicReference_UiElementExists_1_Exists_1,
                          ContinueOnError = null,
                          Target = new UiPath.Core.Activities.Target()
                          {
                            Selector = new InArgument<string>() { Expression = new Literal<string>() { Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl tag='A' />", DisplayName = "Literal<String>" } },
                            TimeoutMS = new InArgument<int>(),
                            WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                            Id = (Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(Guid)).ConvertFrom("cff46a1e-a78a-4de8-96ed-d3de1fada378"),
                            InformativeScreenshot = "38677031752d231a9e5a87d4a889c184",
                          },
                        }, "UiElementExists_1"),
                        (Activity)Init(new If
                        {
                          Condition = new InArgument<bool>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>("not isSiteExists") },
                          DisplayName = "If",
                          Then = (Activity)Init(new Sequence
                          {
                            Activities = {
                              (Activity)Init(new Throw()
                              {
                                Exception = new InArgument<System.Exception>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>("New SystemException(\"Site açılmadı!\")") },
                                DisplayName = "Throw",
                              }, "Throw_1"),
                            },
                            DisplayName = "Sequence",
                          }, "Sequence_3"),
                          Else = (Activity)Init(new Sequence
                          {
                            DisplayName = "Sequence",
                          }, "Sequence_4"),
                        }, "If_1"),
                        (Activity)Init(new UiPath.Core.Activities.TypeInto()
                        {
                          AlterIfDisabled = null,
                          Activate = new InArgument<bool>() { Expression = new Literal<bool>() { Value = true, DisplayName = "Literal<Boolean>" } },
                          ClickBeforeTyping = null,
                          DelayBefore = null,
                          DelayBetweenKeys = null,
                          DelayMS = null,
                          DeselectAfter = null,
                          DisplayName = "Type Into 'INPUT  email'",
                          EmptyField = new InArgument<bool>() { Expression = new Literal<bool>() { Value = true, DisplayName = "Literal<Boolean>" } },
                          SendWindowMessages = null,
                          SimulateType = null,
                          Text = new InArgument<string>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("username") },
                          ContinueOnError = null,
                          Target = new UiPath.Core.Activities.Target()
                          {
                            Selector = new InArgument<string>() { Expression = new Literal<string>() { Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl id='email' tag='INPUT' />", DisplayName = "Literal<String>" } },
                            TimeoutMS = new InArgument<int>(),
                            WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                            Id = (Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(Guid)).ConvertFrom("ea82eca6-f8ac-4893-9695-410affba1191"),
                            InformativeScreenshot = "2fbe9873a2419c825ea086393e1bba82",
                          },
                        }, "TypeInto_1"),
                        (Activity)Init(new UiPath.Core.Activities.TypeSecureText()
                        {
                          AlterIfDisabled = null,
                          Activate = new InArgument<bool>() { Expression = new Literal<bool>() { Value = true, DisplayName = "Literal<Boolean>" } },
                          ClickBeforeTyping = null,
                          DelayBefore = null,
                          DelayBetweenKeys = null,
                          DelayMS = null,
                          DeselectAfter = null,
                          DisplayName = "Type Secure Text 'INPUT  password'",
                          EmptyField = new InArgument<bool>() { Expression = new Literal<bool>() { Value = true, DisplayName = "Literal<Boolean>" } },
                          SecureText = new InArgument<System.Security.SecureString>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Security.SecureString>("password") },
                          SendWindowMessages = null,
                          SimulateType = null,
                          ContinueOnError = null,
                          Target = new UiPath.Core.Activities.Target()
                          {
                            Selector = new InArgument<string>() { Expression = new Literal<string>() { Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl id='password' tag='INPUT' />", DisplayName = "Literal<String>" } },
                            TimeoutMS = new InArgument<int>(),
                            WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                            Id = (Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(Guid)).ConvertFrom("7384079f-a954-40cb-9afa-78ebe822997f"),
                            InformativeScreenshot = "6dd764823b659a5e66b46bdd3437a079",
                          },
                        }, "TypeSecureText_1"),
                        (Activity)Init(new UiPath.Core.Activities.Click()
                        {
                          AlterIfDisabled = null,
                          ClickType = click_ClickType,
                          CursorPosition = new UiPath.Core.Activities.CursorPosition()
                          {
                            OffsetX = new InArgument<int>(),
                            OffsetY = new InArgument<int>(),
                            Position = UiPath.Core.Position.Center,
                          },
                          DelayBefore = null,
                          DelayMS = null,
                          DisplayName = "Click 'BUTTON'",
                          KeyModifiers = click_KeyModifiers,
                          MouseButton = click_MouseButton,
                          SendWindowMessages = null,
                          SimulateClick = new InArgument<bool>() { Expression = new Literal<bool>() { Value = true, DisplayName = "Literal<Boolean>" } },
                          CursorMotionType = null,
                          UnblockInput = null,
                          ContinueOnError = null,
                          Target = new UiPath.Core.Activities.Target()
                          {
                            Selector = new InArgument<string>() { Expression = new Literal<string>() { Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl tag='BUTTON' type='submit' />", DisplayName = "Literal<String>" } },
                            TimeoutMS = new InArgument<int>(),
                            WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                            Id = (Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(Guid)).ConvertFrom("98f72744-8749-459f-99ac-981efbef2090"),
                            InformativeScreenshot = "d2f461a2f11ebdcc9a17b813875bd518",
                          },
                        }, "Click_1"),
                        (Activity)Init(new UiPath.Core.Activities.UiElementExists()
                        {
                          DisplayName = "Element Exists 'Dashboard'",
                          Exists = VisualBasicReference_UiElementExists_2_Exists_1,
                          ContinueOnError = null,
                          Target = new UiPath.Core.Activities.Target()
                          {
                            Selector = new InArgument<string>() { Expression = new Literal<string>() { Value = "<html app='msedge.exe' title='ACME System 1 - Dashboard' /><webctrl tag='H1' />", DisplayName = "Literal<String>" } },
                            TimeoutMS = new InArgument<int>(),
                            WaitForReady = new InArgument<UiPath.Core.WaitForReady>(),
                            Id = (Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(Guid)).ConvertFrom("3d92b60e-ac12-486b-9d83-57bf9af82c8d"),
                            InformativeScreenshot = "2291fdb336ae8ebc245f02f8093f9d11",
                          },
                        }, "UiElementExists_2"),
                        (Activity)Init(new If
                        {
                          Condition = new InArgument<bool>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<bool>("not LoginSuccessful") },
                          DisplayName = "If",
                          Then = (Activity)Init(new Sequence
                          {
                            Activities = {
                              (Activity)Init(new UiPath.Core.Activities.InvokeWorkflowFile()
                              {
                                WorkflowFileName = new InArgument<string>() { Expression = new Literal<string>() { Value = "Common\\SendEmail.xaml", DisplayName = "Literal<String>" } },
                                Arguments = new Dictionary<string, Argument> {
                                  {
                                    "in_MailTo",
                                    new InArgument<string>() { Expression = new Literal<string>() { Value = "exceptions@support.example", DisplayName = "Literal<String>" } }
                                  },
                                  {
                                    "in_MailBody",
                                    new InArgument<string>() { Expression = new Literal<string>() { Value = "Hello,<br><br>I'm having trouble logging into the ACME system. Can you help me?<br><br> Regards,", DisplayName = "Literal<String>" } }
                                  },
                                  {
                                    "in_MailSubject",
                                    new InArgument<string>() { Expression = new Literal<string>() { Value = "System 1 Login Error", DisplayName = "Literal<String>" } }
                                  },
                                },
                                TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.CurrentSession,
                                AssemblyName = "Advanced Project",
                                Timeout = null,
                                LogEntry = null,
                                LogExit = null,
                                Level = null,
                                DisplayName = "Common\\SendEmail.xaml - Invoke Workflow File",
                                UnSafe = false,
                                ArgumentsVariable = null,
                                ContinueOnError = null,
                              }, "InvokeWorkflowFile_1"),
                              (Activity)Init(new Throw()
                              {
                                Exception = new InArgument<System.Exception>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>("new BusinessRuleException(\"Invalid credential\")") },
                                DisplayName = "Throw incorrect credential",
                              }, "Throw_2"),
                            },
                            DisplayName = "Sequence",
                          }, "Sequence_5"),
                          Else = (Activity)Init(new Sequence
                          {
                            DisplayName = "Sequence",
                          }, "Sequence_6"),
                        }, "If_2"),
                      },
                      Variables = {
                        new Variable<bool>() { Name = "isSiteExists" },
                        new Variable<bool>() { Name = "LoginSuccessful" }
                      },
                      DisplayName = "Do",
                    }, "Sequence_2"),
                    DisplayName = "ActivityAction`1",
                  },
                  Url = new InArgument<string>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicValue<string>("in_System1URL") },
                  UserDataFolderMode = null,
                  UserDataFolderPath = null,
                  Reference = null,
                  ContentHash = null,
                  DisplayName = "Open Browser",
                  InformativeScreenshot = null,
                  ContinueOnError = null,
                }, "OpenBrowser_1"),
              },
              DisplayName = "System1_Login",
            }, "Sequence_1");
        }

        #endregion

        #region Non-Browsable Properties

        /// <summary>
        /// Maps each node of the most recently built tree to its id string; for example, the Click
        /// node maps to Click_1. It is null until GetImplementation first assigns it, so Init can
        /// only run after that assignment.
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Registers a node under its id and hands the same node back, which lets each child be
        /// registered inline inside its parent's object initializer. An initializer completes
        /// before the surrounding Init call, so children register before their parents: Throw_1,
        /// then Sequence_3, Sequence_4 and If_1, with Sequence_1 registered last.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // The node objects are the keys, and Add throws ArgumentException on a repeated key.
            // Passing one node object to Init twice in a single build therefore fails, while
            // repeated id strings would not, since they are only values.
            IdRefDictionary.Add(node, idRef);
            // The node comes back typed as object, so every caller casts it back, as in
            // (Activity)Init(...) and the (Sequence)Init(...) that returns the whole tree.
            return node;
        }

        #endregion

    }
}
