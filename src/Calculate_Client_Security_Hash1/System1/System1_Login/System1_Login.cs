/*
 * Logs a robot into the System 1 web application and hands the opened browser back to the caller.
 * The constructor registers VB namespaces, assembly references and a compiled expression root,
 * then points Implementation at GetImplementation, which builds the tree. That tree reads a stored
 * credential into two variables, opens Edge at the input URL and maximizes the window. It then
 * checks that the log-in page is there, fills in and submits the form, and checks for the
 * dashboard heading. A missing log-in page raises a SystemException. A missing dashboard first
 * invokes a shared mail workflow and then raises a BusinessRuleException.
 */
namespace Calculate_Client_Security_Hash1.System1
{
    /// <summary>
    /// Both attributes only affect how the activity is listed in the designer: it is visible there
    /// and grouped under the project's System1 category.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.System1")]
    public class System1_Login : System.Activities.Activity
    {
        /// <summary>
        /// Read only through the VB text "in_System1URL" in Open Browser. The text must keep this
        /// exact property name, or the compiled root cannot bind it.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> in_System1URL { get; set; }

        /// <summary>
        /// Written by Open Browser through the VB reference "out_AcmeBrowser". Callers such as the
        /// data extraction step pass this browser on so that they can attach to the same window.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Output")]
        public System.Activities.OutArgument<UiPath.Core.Browser> out_AcmeBrowser { get; set; }


        /// <summary>
        /// Order matters here: the id-ref dictionary is created first, so that InitFromConstructor
        /// could be used by anything later in the constructor. The compiled root is set last, after
        /// the namespaces, the references and the implementation delegate are in place.
        /// </summary>
        public System1_Login()
        {
            // Starts empty. GetImplementation copies it on every build, so anything recorded here
            // becomes the base set of node ids for every tree.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports decide which short names the VB texts may use, for example
            // BusinessRuleException and SystemException in the two Throw values. Removing a
            // namespace that a text relies on breaks that text.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {"System.Activities", "System.Activities.Statements", "System.Activities.Expressions", "System.Activities.Validation", "System.Activities.XamlIntegration", "Microsoft.VisualBasic", "Microsoft.VisualBasic.Activities", "System", "System.Collections", "System.Collections.Generic", "System.Collections.ObjectModel", "System.Data", "System.Diagnostics", "System.Drawing", "System.IO", "System.Linq", "System.Net.Mail", "System.Xml", "System.Xml.Linq", "UiPath.Core", "UiPath.Core.Activities", "System.Windows.Markup", "GlobalVariablesNamespace", "GlobalConstantsNamespace", "System.Reflection", "UiPath.UIAutomationNext.Enums", "UiPath.UIAutomationCore.Contracts", "System.Security", "System.Runtime.Serialization", "System.Linq.Expressions"}));
            // The assemblies the VB texts are allowed to reference. Together with the imports
            // above, they form the compile context for every expression in the tree.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Runtime.InteropServices")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("NPOI")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data")},
                    new System.Activities.Expressions.AssemblyReference() {AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")}}));
            // Like the Close activity, this gives the runtime a delegate that builds the body on
            // demand instead of a tree built ahead of time.
            this.Implementation = this.GetImplementation;
            // Every VB value and reference below, from "email" to "not LoginSuccessful", is looked
            // up in this compiled root. A text edited here must therefore match its compiled
            // counterpart.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_646b.System1_Login_Expressions(this));
        }

        /// <summary>
        /// Builds the whole tree fresh on each call. It creates the variables and the targets
        /// first, builds the outer Sequence, and then fills in the Open Browser body that the
        /// Sequence already holds.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // A new copy on every build, so nodes that Init records for one tree never land in the
            // constructor dictionary or in a later tree.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // Filled by Get Credential with the user name and typed into the email field. It is
            // declared on the outer Sequence, so the nested browser body can still read it.
            System.Activities.Variable<string> emailVariable = new System.Activities.Variable<string>()
            {
                Name = "email"
            };
            // Holds the password as a SecureString from Get Credential to Type Secure Text. No
            // activity in the tree turns it into a plain string.
            System.Activities.Variable<System.Security.SecureString> passwordVariable = new System.Activities.Variable<System.Security.SecureString>()
            {
                Name = "password"
            };
            // Created without a Handler because the tree that fills it is built after the outer
            // Sequence. Open Browser runs this body once the browser is open.
            System.Activities.ActivityAction<object> openBrowserBody = new System.Activities.ActivityAction<object>
            {
                Argument = new System.Activities.DelegateInArgument<object>()
                {
                Name = "ContextTarget"
                },
                DisplayName = "ActivityAction`1"
            };
            // Set by the first Element Exists check. It is scoped to the inner Do sequence, which
            // is the only place that reads it.
            System.Activities.Variable<bool> isSiteExistsVariable = new System.Activities.Variable<bool>()
            {
                Name = "isSiteExists"
            };
            // Set by the dashboard Element Exists check after the submit click. It is false when
            // the dashboard heading is not found, and that leads into the mail-then-throw branch.
            System.Activities.Variable<bool> loginSuccessfulVariable = new System.Activities.Variable<bool>()
            {
                Name = "LoginSuccessful"
            };
            // The body of Get Active Window: a single Maximize Window, so the window is maximized
            // before any element is looked up or typed into.
            System.Activities.ActivityAction<object> activeWindowBody = new System.Activities.ActivityAction<object>
            {
                Argument = new System.Activities.DelegateInArgument<object>()
                {
                Name = "ContextTarget"
                },
                Handler = new System.Activities.Statements.Sequence
                {
                    Activities =
                    {
                        new UiPath.Core.Activities.MaximizeWindow
                        {
                            // Window is left unset, so no window is passed in explicitly; the
                            // maximize acts within the window context that Get Active Window
                            // supplies to this body.
                            ContinueOnError = null,
                            Window = null,
                            DisplayName = "Maximize Window",
                        }
                    },
                    DisplayName = "Do",
                },
                DisplayName = "ActivityAction`1"
            };
            // Matches any anchor on a page whose title is the full log-in page title, with no
            // wildcard. It therefore finds something only while that exact page is showing, which
            // makes it a check that the site loaded.
            UiPath.Core.Activities.Target siteLinkTarget = new UiPath.Core.Activities.Target
            {
                Selector = new System.Activities.InArgument<string>()
                {Expression = new System.Activities.Expressions.Literal<string>()
                {
                Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl tag='A' />"
                , DisplayName = "Literal<String>"
                }, EvaluationOrder = -1},
                TimeoutMS = new System.Activities.InArgument<int>(){Expression = null},
                WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>(){Expression = null},
                InformativeScreenshot = "38677031752d231a9e5a87d4a889c184",
            Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("cff46a1e-a78a-4de8-96ed-d3de1fada378"),
            };
            // Finds the INPUT with id 'email' on the log-in page. Type Into clears it first
            // (EmptyField true), so text left over from an earlier attempt is not appended to.
            UiPath.Core.Activities.Target emailInputTarget = new UiPath.Core.Activities.Target
            {
                Selector = new System.Activities.InArgument<string>()
                {Expression = new System.Activities.Expressions.Literal<string>()
                {
                Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl id='email' tag='INPUT' />"
                , DisplayName = "Literal<String>"
                }, EvaluationOrder = -1},
                TimeoutMS = new System.Activities.InArgument<int>(){Expression = null},
                WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>(){Expression = null},
                InformativeScreenshot = "2fbe9873a2419c825ea086393e1bba82",
            Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("ea82eca6-f8ac-4893-9695-410affba1191"),
            };
            // Finds the INPUT with id 'password' on the log-in page. Type Secure Text also clears
            // it before typing.
            UiPath.Core.Activities.Target passwordInputTarget = new UiPath.Core.Activities.Target
            {
                Selector = new System.Activities.InArgument<string>()
                {Expression = new System.Activities.Expressions.Literal<string>()
                {
                Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl id='password' tag='INPUT' />"
                , DisplayName = "Literal<String>"
                }, EvaluationOrder = -1},
                TimeoutMS = new System.Activities.InArgument<int>(){Expression = null},
                WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>(){Expression = null},
                InformativeScreenshot = "6dd764823b659a5e66b46bdd3437a079",
            Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("7384079f-a954-40cb-9afa-78ebe822997f"),
            };
            // Finds a submit-type BUTTON on the log-in page. The Click that uses it is simulated,
            // a single left click aimed at the element's centre.
            UiPath.Core.Activities.Target submitButtonTarget = new UiPath.Core.Activities.Target
            {
                Selector = new System.Activities.InArgument<string>()
                {Expression = new System.Activities.Expressions.Literal<string>()
                {
                Value = "<html app='msedge.exe' title='ACME System 1 - Log In' /><webctrl tag='BUTTON' type='submit' />"
                , DisplayName = "Literal<String>"
                }, EvaluationOrder = -1},
                TimeoutMS = new System.Activities.InArgument<int>(){Expression = null},
                WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>(){Expression = null},
                InformativeScreenshot = "d2f461a2f11ebdcc9a17b813875bd518",
            Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("98f72744-8749-459f-99ac-981efbef2090"),
            };
            // Looks for an H1 only in a window titled as the dashboard. If the log-in is rejected
            // and the log-in page stays open, the title does not match, so the check reports
            // false.
            UiPath.Core.Activities.Target dashboardHeadingTarget = new UiPath.Core.Activities.Target
            {
                Selector = new System.Activities.InArgument<string>()
                {Expression = new System.Activities.Expressions.Literal<string>()
                {
                Value = "<html app='msedge.exe' title='ACME System 1 - Dashboard' /><webctrl tag='H1' />"
                , DisplayName = "Literal<String>"
                }, EvaluationOrder = -1},
                TimeoutMS = new System.Activities.InArgument<int>(){Expression = null},
                WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>(){Expression = null},
                InformativeScreenshot = "2291fdb336ae8ebc245f02f8093f9d11",
            Id = (System.Guid)System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("3d92b60e-ac12-486b-9d83-57bf9af82c8d"),
            };
            // Runs strictly in order: start log, Get Credential, Open Browser with its body, end
            // log. The credential comes from the named asset without caching. Because both failure
            // branches throw, the end log line is written only when every step, including both
            // checks, has passed.
            System.Activities.Statements.Sequence implementation = new System.Activities.Statements.Sequence
            {
                Variables =
                {
                    emailVariable,
                    passwordVariable
                },
                Activities =
                {
                    new UiPath.Core.Activities.LogMessage
                    {
                        // A VB string literal with its quotes kept, as in the Close activity; the
                        // log level is also a VB text resolved through the compiled root.
                        Message = new System.Activities.InArgument<System.Object>((System.Activities.Activity<System.Object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"System1_Login yapılıyor...\""))),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>((System.Activities.Activity<UiPath.Core.Activities.LogLevel>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Activities.LogLevel>("UiPath.Core.Activities.LogLevel.Info"))),
                        DisplayName = "Log Message",
                    },
                    new UiPath.Core.Activities.GetRobotCredential
                    {
                        Username = new System.Activities.OutArgument<System.String>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.String>("email") },
                        Password = new System.Activities.OutArgument<System.Security.SecureString>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Security.SecureString>("password") },
                        AssetName = new System.Activities.InArgument<System.String>() { Expression = new System.Activities.Expressions.Literal<System.String>() { Value = "AcmeCredential", DisplayName = "Literal<String>" } },
                        TimeoutMS = null,
                        FolderPath = new System.Activities.InArgument<System.String>() { Expression = new System.Activities.Expressions.Literal<System.String>() { Value = "robot.user@mail.example's workspace", DisplayName = "Literal<String>" } },
                        CacheStrategy = UiPath.Core.Activities.CacheStrategyEnum.None,
                        DisplayName = "Get Credential",
                    },
                    new UiPath.Core.Activities.OpenBrowser
                    {
                        Url = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("in_System1URL"))),
                        BrowserType = new System.Activities.InArgument<UiPath.Core.BrowserType>((System.Activities.Activity<UiPath.Core.BrowserType>)(new System.Activities.Expressions.Literal<UiPath.Core.BrowserType>(UiPath.Core.BrowserType.Edge) {DisplayName = "Literal<BrowserType>"})),
                        Private = null,
                        CommunicationMethod = null,
                        NewSession = null,
                        UserDataFolderMode = null,
                        UserDataFolderPath = null,
                        AutomaticallyDownloadWebDriver = null,
                        UiBrowser = new System.Activities.OutArgument<UiPath.Core.Browser>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser>("out_AcmeBrowser") },
                        Hidden = null,
                        Reference = null,
                        ContentHash = null,
                        Body = openBrowserBody,
                        InformativeScreenshot = null,
                        ContinueOnError = null,
                        DisplayName = "Open Browser",
                    },
                    new UiPath.Core.Activities.LogMessage
                    {
                        Message = new System.Activities.InArgument<System.Object>((System.Activities.Activity<System.Object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"System1_Login yapıldı.\""))),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>((System.Activities.Activity<UiPath.Core.Activities.LogLevel>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Activities.LogLevel>("UiPath.Core.Activities.LogLevel.Info"))),
                        DisplayName = "Log Message",
                    }
                },
                DisplayName = "System1_Login",
            };

            // Filled in after the outer Sequence already holds openBrowserBody. Because it is the
            // same object, this Handler is part of the returned tree. It must stay before the
            // return, or Open Browser would run an empty body.
            openBrowserBody.Handler = new System.Activities.Statements.Sequence
                         {
                         Variables =
                         {
                            isSiteExistsVariable,
                            loginSuccessfulVariable
                         },
                         Activities =
                         {
                            new UiPath.Core.Activities.GetActiveWindow
                            {
                                // Maximizes the window first; only then are the log-in elements
                                // looked up.
                                Body = activeWindowBody,
                                ApplicationWindow = null,
                                InformativeScreenshot = null,
                                ContinueOnError = null,
                                DisplayName = "Get Active Window",
                            },
                            new UiPath.Core.Activities.UiElementExists
                            {
                                Exists = new System.Activities.OutArgument<System.Boolean>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Boolean>("isSiteExists") },
                                Target = siteLinkTarget,
                                ContinueOnError = null,
                                DisplayName = "Element Exists 'A  /'",
                                Result = null,
                            },
                            new System.Activities.Statements.If
                            {
                                Condition = new System.Activities.InArgument<System.Boolean>((System.Activities.Activity<System.Boolean>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>("not isSiteExists"))),
                                Then = new System.Activities.Statements.Sequence
                                {
                                    Activities =
                                    {
                                        new System.Activities.Statements.Throw
                                        {
                                            // Raised when no link was found on the log-in page,
                                            // which ends the whole activity before any credential
                                            // is typed in. VB texts are not case-sensitive, so
                                            // "New" here and "new" in the later Throw both
                                            // compile.
                                            Exception = new System.Activities.InArgument<System.Exception>((System.Activities.Activity<System.Exception>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>("New SystemException(\"Site açılmadı!\")"))),
                                            DisplayName = "Throw",
                                        }
                                    },
                                    DisplayName = "Then",
                                },
                                Else = new System.Activities.Statements.Sequence
                                {
                                    DisplayName = "Else",
                                },
                                DisplayName = "If",
                            },
                            new UiPath.Core.Activities.TypeInto
                            {
                                Text = new System.Activities.InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.String>("email"))),
                                EmptyField = new System.Activities.InArgument<System.Boolean>() { Expression = new System.Activities.Expressions.Literal<System.Boolean>() { Value = true, DisplayName = "Literal<Boolean>" } },
                                Activate = new System.Activities.InArgument<System.Boolean>() { Expression = new System.Activities.Expressions.Literal<System.Boolean>() { Value = true, DisplayName = "Literal<Boolean>" } },
                                DeselectAfter = null,
                                SimulateType = null,
                                SendWindowMessages = null,
                                AlterIfDisabled = null,
                                DelayMS = null,
                                DelayBefore = null,
                                DelayBetweenKeys = null,
                                ClickBeforeTyping = null,
                                Target = emailInputTarget,
                                ContinueOnError = null,
                                DisplayName = "Type Into 'INPUT  email'",
                            },
                            new UiPath.Core.Activities.TypeSecureText
                            {
                                SecureText = new System.Activities.InArgument<System.Security.SecureString>((System.Activities.Activity<System.Security.SecureString>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Security.SecureString>("password"))),
                                EmptyField = new System.Activities.InArgument<System.Boolean>() { Expression = new System.Activities.Expressions.Literal<System.Boolean>() { Value = true, DisplayName = "Literal<Boolean>" } },
                                Activate = new System.Activities.InArgument<System.Boolean>() { Expression = new System.Activities.Expressions.Literal<System.Boolean>() { Value = true, DisplayName = "Literal<Boolean>" } },
                                DeselectAfter = null,
                                SimulateType = null,
                                SendWindowMessages = null,
                                AlterIfDisabled = null,
                                DelayMS = null,
                                DelayBefore = null,
                                DelayBetweenKeys = null,
                                ClickBeforeTyping = null,
                                Target = passwordInputTarget,
                                ContinueOnError = null,
                                DisplayName = "Type Secure Text 'INPUT  password'",
                            },
                            new UiPath.Core.Activities.Click
                            {
                                KeyModifiers = new System.Activities.InArgument<UiPath.Core.Activities.KeyModifiers>() { Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.KeyModifiers>() { Value = UiPath.Core.Activities.KeyModifiers.None, DisplayName = "Literal<KeyModifiers>" } },
                                SimulateClick = new System.Activities.InArgument<System.Boolean>() { Expression = new System.Activities.Expressions.Literal<System.Boolean>() { Value = true, DisplayName = "Literal<Boolean>" } },
                                SendWindowMessages = null,
                                CursorMotionType = null,
                                CursorPosition = new UiPath.Core.Activities.CursorPosition
                                {
                                    OffsetX = new System.Activities.InArgument<System.Int32>() { Expression = null },
                                    OffsetY = new System.Activities.InArgument<System.Int32>() { Expression = null },
                                    Position = UiPath.Core.Position.Center,
                                },
                                ClickType = new System.Activities.InArgument<UiPath.Core.ClickType>() { Expression = new System.Activities.Expressions.Literal<UiPath.Core.ClickType>() { Value = UiPath.Core.ClickType.Single, DisplayName = "Literal<ClickType>" } },
                                MouseButton = new System.Activities.InArgument<UiPath.Core.MouseButton>() { Expression = new System.Activities.Expressions.Literal<UiPath.Core.MouseButton>() { Value = UiPath.Core.MouseButton.Left, DisplayName = "Literal<MouseButton>" } },
                                DelayMS = null,
                                DelayBefore = null,
                                AlterIfDisabled = null,
                                UnblockInput = null,
                                Target = submitButtonTarget,
                                ContinueOnError = null,
                                DisplayName = "Click 'BUTTON'",
                            },
                            new UiPath.Core.Activities.UiElementExists
                            {
                                Exists = new System.Activities.OutArgument<System.Boolean>() { Expression = new Microsoft.VisualBasic.Activities.VisualBasicReference<System.Boolean>("LoginSuccessful") },
                                Target = dashboardHeadingTarget,
                                ContinueOnError = null,
                                DisplayName = "Element Exists 'Dashboard'",
                                Result = null,
                            },
                            new System.Activities.Statements.If
                            {
                                Condition = new System.Activities.InArgument<System.Boolean>((System.Activities.Activity<System.Boolean>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Boolean>("not LoginSuccessful"))),
                                Then = new System.Activities.Statements.Sequence
                                {
                                    Activities =
                                    {
                                        new UiPath.Core.Activities.InvokeWorkflowFile
                                        {
                                            // Runs the shared mail workflow in the current session
                                            // with three named arguments: recipient, HTML body and
                                            // subject. The argument keys must match that
                                            // workflow's own argument names. The Throw that
                                            // follows runs only after the invocation returns, so a
                                            // failure while sending the mail would surface in
                                            // place of the BusinessRuleException.
                                            WorkflowFileName = new System.Activities.InArgument<System.String>() { Expression = new System.Activities.Expressions.Literal<System.String>() { Value = "Common\\SendEmail.xaml", DisplayName = "Literal<String>" } },
                                            TargetSession = UiPath.Core.Activities.InvokeWorkflowTargetSession.Current,
                                            UnSafe = false,
                                            Arguments = new System.Collections.Generic.Dictionary<System.String, System.Activities.Argument>()
                                            {
                                
                                                {
                                                    "in_MailTo", new System.Activities.InArgument<System.String>() { Expression = new System.Activities.Expressions.Literal<System.String>() { Value = "exceptions@mail.example", DisplayName = "Literal<String>" } }
                                                }
                                                ,
                                                {
                                                    "in_MailBody", new System.Activities.InArgument<System.String>() { Expression = new System.Activities.Expressions.Literal<System.String>() { Value = "Hello,<br><br>The usernameor theemailis incorrect.Please checkand restart<br><br>Thank you", DisplayName = "Literal<String>" } }
                                                }
                                                ,
                                                {
                                                    "in_MailSubject", new System.Activities.InArgument<System.String>() { Expression = new System.Activities.Expressions.Literal<System.String>() { Value = "System 1 Login Error", DisplayName = "Literal<String>" } }
                                                }
                                            },
                                            AssemblyName = "Calculate Client Security Hash1",
                                            LogEntry = null,
                                            LogExit = null,
                                            ArgumentsVariable = null,
                                            Level = null,
                                            ContinueOnError = null,
                                            Timeout = null,
                                            DisplayName = "Common\\SendEmail.xaml - Invoke Workflow File",
                                        },
                                        new System.Activities.Statements.Throw
                                        {
                                            Exception = new System.Activities.InArgument<System.Exception>((System.Activities.Activity<System.Exception>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Exception>("new BusinessRuleException(\"Invalid credential\")"))),
                                            DisplayName = "Throw incorrect credential",
                                        }
                                    },
                                    DisplayName = "Then",
                                },
                                Else = new System.Activities.Statements.Sequence
                                {
                                    DisplayName = "Else",
                                },
                                DisplayName = "If",
                            }
                         },
                     
                        DisplayName = "Do",
                    };
            
            // The returned Sequence now contains the filled Open Browser body, because
            // openBrowserBody.Handler was set above.
            return implementation;
        }

        /// <summary>
        /// Maps tree nodes to id strings recorded while the constructor runs. It is created at the
        /// very start of the constructor and only read again when GetImplementation copies it.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }

        /// <summary>
        /// Records a node with its id and returns that same node, so a call can wrap an object
        /// inline where the tree is built.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node is recorded twice, so each
            // node can be recorded only once.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Per-build map of nodes to ids. It stays null until GetImplementation has run, and each
        /// build replaces it with a new copy of the constructor dictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }

        /// <summary>
        /// Works like InitFromConstructor but records into the per-build dictionary, so it can only
        /// be used while GetImplementation is running or afterwards.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // This throws NullReferenceException if called before IdRefDictionary has been set,
            // and ArgumentException if the same node is added a second time.
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
