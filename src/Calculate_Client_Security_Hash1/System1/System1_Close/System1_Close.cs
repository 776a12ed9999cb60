/*
 * Shuts down the System 1 browser session as a UiPath workflow activity. The constructor registers
 * the namespaces and the compiled expression root that the VB texts need, then gives the runtime a
 * delegate that builds the activity tree when asked. The tree is a single Sequence: it logs a
 * start line, attaches to the Edge window matched by the title selector, closes its tab and logs
 * an end line. A failure while attaching or closing stops the Sequence, so the second log line is
 * missing after such a failure.
 */
namespace Calculate_Client_Security_Hash1.System1
{
    /// <summary>
    /// Closes the ACME System 1 browser: attaches to its window and closes the tab, between two
    /// log lines. Its VB texts run through the compiled root System1_Close_Expressions.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.System1")]
    public class System1_Close : System.Activities.Activity
    {
        public System1_Close()
        {
            // Lets the VB texts below resolve short type names:
            // "UiPath.Core.Activities.LogLevel.Info" is fully qualified, and these imports cover
            // the UiPath.Core types the tree uses.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(new string[] {"System", "System.Activities", "System.Activities.Statements", "UiPath.Core", "UiPath.Core.Activities"}));
            // Passes a delegate, not a built tree, so the runtime calls GetImplementation itself
            // whenever it needs the body.
            this.Implementation = this.GetImplementation;
            // Must run in the constructor, before the runtime first evaluates a VB value, so that
            // the three texts in the tree are found in the compiled root.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_f003.System1_Close_Expressions(this));
        }

        /// <summary>
        /// Builds a new tree on each call. The selector has no Browser argument, so the scope finds
        /// the window by title alone, and the trailing * matches any title that starts with that
        /// prefix.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            return new System.Activities.Statements.Sequence
            {
                Activities =
                {
                    new UiPath.Core.Activities.LogMessage
                    {
                        // The VB text keeps its inner quotes because it is a VB string literal;
                        // without them the text would be read as an identifier and would not
                        // compile against the root.
                        Message = new System.Activities.InArgument<System.Object>((System.Activities.Activity<System.Object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"System1_Close yapılıyor...\""))),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>((System.Activities.Activity<UiPath.Core.Activities.LogLevel>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Activities.LogLevel>("UiPath.Core.Activities.LogLevel.Info"))),
                        DisplayName = "Log Message",
                    },
                    new UiPath.Core.Activities.BrowserScope
                    {
                        Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>("<html app='msedge.exe' title='ACME System 1*' />")),
                        Body = new System.Activities.ActivityAction<object>
                        {
                            Argument = new System.Activities.DelegateInArgument<object>("ContextTarget"),
                            Handler = new UiPath.Core.Activities.CloseTab { DisplayName = "Close Tab" },
                        },
                        DisplayName = "Attach Browser 'ACME System 1'",
                    },
                    new UiPath.Core.Activities.LogMessage
                    {
                        Message = new System.Activities.InArgument<System.Object>((System.Activities.Activity<System.Object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<System.Object>("\"System1_Close yapıldı.\""))),
                        Level = new System.Activities.InArgument<UiPath.Core.Activities.LogLevel>((System.Activities.Activity<UiPath.Core.Activities.LogLevel>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Activities.LogLevel>("UiPath.Core.Activities.LogLevel.Info"))),
                        DisplayName = "Log Message",
                    }
                },
                DisplayName = "System1_Close",
            };
        }
    }
}
