/*
 * Defines a workflow activity that attaches to an Edge window whose title is 'SHA1 online' and
 * closes its current tab. The constructor registers the namespaces and assemblies that text
 * expressions may use and hooks in the compiled-expression root. It also points Implementation at
 * GetImplementation. When the runtime asks for the body, GetImplementation builds a fresh tree: an
 * outer sequence holding a browser scope, whose body runs a Close Tab step. Each node is tagged
 * with a string id through Init, which records it in IdRefDictionary.
 */
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using UiPath.Core;
using UiPath.Core.Activities;


namespace Calculate_Client_Security_Hash1.SHA1online
{
    /// <summary>
    /// Browsable and Category attributes make the activity visible in a designer toolbox under the
    /// given category; they do not change how it runs.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute(@"Calculate Client Security Hash1.SHA1online")]
    public class SHA1_Close : System.Activities.Activity
    {
        /// <summary>
        /// Setup order matters: the dictionary that Init-style helpers read is created first, then
        /// the expression environment, and only then the Implementation delegate.
        /// </summary>
        public SHA1_Close()
        {
            // Starts empty and is later copied into IdRefDictionary, so ids registered during
            // construction carry over into every built tree.
            this.ConstructorIdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>();
            // Lists the namespaces that expressions inside this activity are resolved against,
            // such as the ones used by UiPath.Core types.
            global::System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new global::System.Collections.Generic.List<string>{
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
            "UiPath.UIAutomationCore.Contracts",
            });
            // Assemblies that expressions may load types from; an assembly missing here makes any
            // expression that needs its types fail to resolve.
            global::System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new global::System.Collections.Generic.List<global::System.Activities.Expressions.AssemblyReference>{
            new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("Microsoft.VisualBasic")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("mscorlib")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Activities")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Core")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Data")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Data.Common")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Common")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Drawing.Primitives")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Linq")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.ObjectModel")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Private.CoreLib")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Xaml")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Xml")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("System.Xml.Linq")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("UiPath.System.Activities")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("UiPath.Studio.Constants")},
             new global::System.Activities.Expressions.AssemblyReference{AssemblyName = new global::System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
            });
            // Assigns a delegate rather than a built tree, so the tree is created only when the
            // runtime asks for the implementation.
            this.Implementation = this.GetImplementation;
            // Supplies the object that evaluates this activity's expressions, passing this
            // activity so it can reach the nodes.
            global::System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_8fb0.SHA1_Close_Expressions(this));
        }
        
        /// <summary>
        /// Builds the whole tree on each call from new objects; it keeps no per-run state except
        /// the id dictionary.
        /// </summary>
        private global::System.Activities.Activity GetImplementation()
        {
            // A new copy per build keeps the ids in step with the current tree instead of adding
            // to entries from an earlier call.
            this.IdRefDictionary = new global::System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The selector matches a window by process name and title; renaming the page title
            // breaks the attach.
            string browserSelector = @"<html app='msedge.exe' title='SHA1 online' />";
            string literalStringDisplayName = "Literal<String>";
            string literalBrowserTypeDisplayName = "Literal<BrowserType>";
            // The browser the scope hands to its body arrives through this argument; the Close Tab
            // step below does not read it directly.
            var contextTarget = new global::System.Activities.DelegateInArgument<object>
            {
                Name = "ContextTarget"
            };
            // Built before the outer tree because the scope below takes it as its Body.
            var scopeBody = new global::System.Activities.ActivityAction<object>
            {
                Argument = contextTarget,
                DisplayName = "ActivityAction`1"
            };
            // Init runs on the inner node first, because its argument is evaluated before the
            // call, so 'CloseTab_1' is recorded before 'Sequence_2', and both before
            // 'BrowserScope_1' and 'Sequence_1'.
            scopeBody.Handler = (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.Sequence
            {
                DisplayName = "Do",
                Activities =
                {
                    (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.CloseTab
                    {
                        // Browser is left unset, so this step gets no browser of its own and acts
                        // inside the browser scope that runs it as its body.
                        DisplayName = "Close Tab",
                        ContinueOnError = default(global::System.Activities.InArgument<bool>),
                        Browser = default(global::System.Activities.InArgument<global::UiPath.Core.Browser>)
                    }, "CloseTab_1")
                }
            }, "Sequence_2");
            // The outer sequence is the single root returned to the runtime; it only wraps the
            // browser scope.
            return (global::System.Activities.Activity)this.Init(new global::System.Activities.Statements.Sequence
            {
                DisplayName = "SHA1_Close",
                Activities =
                {
                    (global::System.Activities.Activity)this.Init(new global::UiPath.Core.Activities.BrowserScope
                    {
                        // A literal holds a fixed value, so the selector cannot change between
                        // runs without editing this code.
                        Selector = new global::System.Activities.InArgument<string>
                        {
                            Expression = new global::System.Activities.Expressions.Literal<string>
                            {
                                Value = browserSelector,
                                Result = default(global::System.Activities.OutArgument<string>),
                                DisplayName = literalStringDisplayName
                            },
                            EvaluationOrder = -1
                        },
                        BrowserType = new global::System.Activities.InArgument<global::UiPath.Core.BrowserType>
                        {
                            Expression = new global::System.Activities.Expressions.Literal<global::UiPath.Core.BrowserType>
                            {
                                // The browser type must stay consistent with the app named in
                                // the selector.
                                Value = global::UiPath.Core.BrowserType.Edge,
                                Result = default(global::System.Activities.OutArgument<global::UiPath.Core.BrowserType>),
                                DisplayName = literalBrowserTypeDisplayName
                            },
                            EvaluationOrder = -1
                        },
                        SearchScope = default(global::System.Activities.InArgument<global::UiPath.Core.Browser>),
                        Browser = default(global::System.Activities.InArgument<global::UiPath.Core.Browser>),
                        TimeoutMS = default(global::System.Activities.InArgument<int>),
                        UiBrowser = default(global::System.Activities.OutArgument<global::UiPath.Core.Browser>),
                        Reference = null,
                        ContentHash = null,
                        Body = scopeBody,
                        InformativeScreenshot = "30c39745b4526c1ccadd1f5dd2455d6a",
                        ContinueOnError = default(global::System.Activities.InArgument<bool>),
                        DisplayName = "Attach Browser 'msedge.exe SHA1 online'"
                    }, "BrowserScope_1")
                }
            }, "Sequence_1");
        }
        
        /// <summary>
        /// Holds ids recorded while the constructor runs; GetImplementation copies it as the
        /// starting set for each build.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }
        
        private object InitFromConstructor(object node, string idRef)
        {
            // Dictionary.Add throws ArgumentException if the same node object is registered twice,
            // so each node may be tagged only once.
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }
        
        /// <summary>
        /// Maps each node of the most recently built tree to its id string, for example the Close
        /// Tab node to 'CloseTab_1'.
        /// </summary>
        internal global::System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }
        
        /// <summary>
        /// Returns its argument unchanged so a node can be tagged inline inside an object
        /// initializer: Init(seq, "Sequence_1") records seq under "Sequence_1" and yields seq.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
        
    }
}
