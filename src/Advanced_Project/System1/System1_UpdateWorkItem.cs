/*
 * Builds a reusable workflow activity that updates a work item through a browser page using UI
 * automation. It clicks the update button on the work-item list, types the comment from
 * in_Comment, selects the status from in_Status, clicks the update button and sends Enter, then
 * attaches to the update window and closes its tab. The constructor registers the namespaces,
 * assembly references and compiled-expression root that the Visual Basic expressions need, and
 * points Implementation at GetImplementation. GetImplementation builds the activity tree,
 * registering every node with an id string through Init. The two input arguments reach the tree
 * only by name, through expression text.
 */
#pragma warning disable
namespace Advanced_Project.System1 {
    using System;
    using System.Activities;
    using System.Activities.Statements;
    using System.Activities.Expressions;
    using System.Activities.Validation;
    using System.Activities.XamlIntegration;
    using Microsoft.VisualBasic.Activities;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Net.Mail;
    using System.Xml;
    using UiPath.Core;
    using UiPath.Core.Activities;
    using System.Windows.Markup;
    using System.Reflection;
    using Namespace_22a3;
    using UiPath.UIAutomationNext.Enums;
    using UiPath.UIAutomationCore.Contracts;
    
    
    /// <summary>
    /// Browsable(true) lets the designer show the activity, and the Category value sets the group
    /// it is listed under.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Advanced Project.System1")]
    public class System1_UpdateWorkItem : System.Activities.Activity {
        /// <summary>
        /// The constructor only configures metadata. The body is built later, when the runtime
        /// calls the delegate stored in Implementation, so the tree is not created here.
        /// </summary>
        public System1_UpdateWorkItem() {
            // These imports are the namespace context for the Visual Basic expression text in the
            // tree, such as "in_Comment". Removing a namespace here can leave a type used in an
            // expression unresolved.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>(
                        new string[] {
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
                            "UiPath.UIAutomationNext.Enums",
                            "UiPath.UIAutomationCore.Contracts"}));
            // These are the assemblies that types named in expressions are resolved against. They
            // pair with the namespace list above, since a namespace import is of no use if the
            // assembly that holds it is not referenced here.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(
                        new System.Activities.Expressions.AssemblyReference[] {
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels")},
                            new System.Activities.Expressions.AssemblyReference() {
                                AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")}}));
            // A method-group delegate is stored, not a built tree. Each time the runtime asks for
            // the implementation, GetImplementation runs again and returns a fresh set of activity
            // objects.
            this.Implementation = this.GetImplementation;
            // Registers the object that supplies compiled code for the expressions in this
            // activity's implementation, so the two VisualBasicValue nodes do not depend on the
            // text alone at run time. Its code is in Namespace_22a3 and is not shown here.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_22a3.System1_UpdateWorkItem_Expressions(this));
        }
        
        /// <summary>
        /// Builds and returns the root Sequence. Plain locals are filled first, then the target and
        /// cursor objects are configured, then the tree is assembled in one expression. Every node
        /// passes through Init, so IdRefDictionary ends up mapping each node to its id string, for
        /// example the first Click to "Click_1".
        /// </summary>
        private System.Activities.Activity GetImplementation() {
            // Replacing the dictionary on every build matters because Init uses Add. If the
            // dictionary were kept between calls, a second build would still get new node objects,
            // but the old entries would pile up. Creating it here also ensures Init never runs
            // against a null dictionary.
            this.IdRefDictionary = new Dictionary<object, string>();
            // These strings are display names for the Literal expression nodes, reused by every
            // literal of the matching type. Literal_4 is shared by all the boolean literals, and
            // Literal_5 by all the string literals.
            string Literal_2 = "Literal<ClickType>";
            // First step: a simulated single left click, with no key modifiers, at the center of
            // the element matched by Click_1_Target.
            string Click_1_DisplayName = "Click \'Update Work Item\'";
            string Literal_1 = "Literal<KeyModifiers>";
            string Literal_3 = "Literal<MouseButton>";
            string Literal_4 = "Literal<Boolean>";
            // The cursor position and target objects are created empty here and filled in after
            // all the locals are declared.
            UiPath.Core.Activities.CursorPosition Click_1_CursorPosition = new UiPath.Core.Activities.CursorPosition();
            UiPath.Core.Activities.Target Click_1_Target = new UiPath.Core.Activities.Target();
            // This opaque string is used only as the target's InformativeScreenshot value.
            string Target_LVI = "29e4a09ef23b6c40abb6b621f8e52477";
            // This selector names a window whose title ends in " - Work Items". The later
            // selectors name the plain title, so every step after this click expects its elements
            // in that other window.
            string Target_Selector = "<html app=\'msedge.exe\' title=\'ACME System 1 - Work Items\' /><webctrl aaname=\' Up" +
                "date Work Item\' tag=\'BUTTON\' />";
            string Literal_5 = "Literal<String>";
            // Second step: types into the textarea whose id is newComment. Both SimulateType and
            // Activate are true.
            string TypeInto_1_DisplayName = "Type Into \'TEXTAREA  newComment\'";
            // This text becomes the VisualBasicValue expression for the typed text. It binds to
            // the in_Comment property by name, so renaming either one without the other breaks the
            // binding.
            string Argument_10 = "in_Comment";
            UiPath.Core.Activities.Target TypeInto_1_Target = new UiPath.Core.Activities.Target();
            string Target_LVI_6 = "b9c35cd5fde6a73114e41a66d0ea8622";
            string Target_Selector_7 = "<html app=\'msedge.exe\' title=\'ACME System 1\' /><webctrl id=\'newComment\' tag=\'TEXTAR" +
                "EA\' />";
            // Third step: picks an option in the status control. The option text comes from the
            // in_Status expression, for example "Rejected".
            string SelectItem_1_DisplayName = "Select Item \'Status\'";
            // Like Argument_10, this name must match the in_Status property exactly for the
            // expression to bind.
            string Argument_11 = "in_Status";
            // These four strings fill the activity's Items list in this order: "---", "Open",
            // "Rejected", "Completed".
            string In_SelectItem_1_Items_1 = "---";
            string In_SelectItem_1_Items_2 = "Open";
            string In_SelectItem_1_Items_3 = "Rejected";
            string In_SelectItem_1_Items_4 = "Completed";
            UiPath.Core.Activities.Target SelectItem_1_Target = new UiPath.Core.Activities.Target();
            string Target_LVI_1 = "bc956a252e2401c4cc2ebc6d7be6a8a4";
            // Unlike the other targets, this selector is limited to the window named WI-Update,
            // and it matches the element only by its BUTTON tag, with no id.
            string Target_Selector_1 = "<html app=\'msedge.exe\' htmlwindowname=\'WI-Update\' title=\'ACME System 1\' /><webctrl t" +
                "ag=\'BUTTON\' />";
            // Fourth step: the same single simulated left click as the first step, aimed at the
            // button whose id is buttonUpdate.
            string Click_2_DisplayName = "Click \'BUTTON  buttonUpdate\'";
            UiPath.Core.Activities.CursorPosition Click_2_CursorPosition = new UiPath.Core.Activities.CursorPosition();
            UiPath.Core.Activities.Target Click_2_Target = new UiPath.Core.Activities.Target();
            string Target_LVI_2 = "1569749d2ee8ce8f3ca89e2cea121968";
            string Target_Selector_2 = "<html app=\'msedge.exe\' title=\'ACME System 1\' /><webctrl id=\'buttonUpdate\' tag=\'BUT" +
                "TON\' />";
            // Fifth step: sends the key named "enter". SpecialKey is true, so the text is treated
            // as a key name rather than typed as letters. Activate is true and no modifiers are
            // used.
            string SendHotkey_1_DisplayName = "Send Hotkey";
            string Literal_14 = "enter";
            // This target gets only an Id, a timeout and a wait mode below. No Selector or
            // InformativeScreenshot is assigned, unlike the other targets.
            UiPath.Core.Activities.Target SendHotkey_1_Target = new UiPath.Core.Activities.Target();
            // Last step: attaches to an existing browser window of type Edge, found by the
            // Argument_1 selector, and runs BrowserScope_1_Body inside it.
            string Literal_6 = "Literal<BrowserType>";
            string BrowserScope_1_DisplayName = "Attach Browser \'msedge.exe ACME System 1\'";
            // This opaque string is used only as the scope's InformativeScreenshot value.
            string BrowserScope_1_InformativeScreenshot = "ec162e931669bc2dcd2a458560f12c8c";
            // This is the same window description used in Target_Selector_1, so the scope attaches
            // to the WI-Update window.
            string Argument_1 = "<html app=\'msedge.exe\' htmlwindowname=\'WI-Update\' title=\'ACME System 1\' />";
            // The body is an ActivityAction<object>. The scope invokes it with a context value,
            // which its handler receives through the delegate argument declared below.
            System.Activities.ActivityAction<object> BrowserScope_1_Body = new System.Activities.ActivityAction<object>();
            System.Activities.DelegateInArgument<object> BrowserScope_1_Body_ContextTarget = new System.Activities.DelegateInArgument<object>();
            string BrowserScope_1_Body_ContextTarget_DisplayName = "ContextTarget";
            // Display names for the nested sequence, the close-tab step, the action and the root
            // sequence. The root name matches the class name.
            string CloseTab_1_DisplayName = "Close Tab";
            string Sequence_2_DisplayName = "Do";
            string ActivityAction_1_DisplayName = "ActivityAction`1";
            string Sequence_1_DisplayName = "System1_UpdateWorkItem";
            // Center positioning with empty offset arguments means no offset expression is set, so
            // the click lands on the element's center point.
            Click_1_CursorPosition.Position = UiPath.Core.Position.Center;
            Click_1_CursorPosition.OffsetX = new System.Activities.InArgument<int>();
            Click_1_CursorPosition.OffsetY = new System.Activities.InArgument<int>();
            // The Guid is parsed from text through the type converter. A malformed string would
            // throw here, while the tree is being built, before any step runs.
            Click_1_Target.Id = ((System.Guid)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("39717df2-209b-4158-83ec-7a00759deb81")));
            Click_1_Target.InformativeScreenshot = Target_LVI;
            // The selector is wrapped in a Literal<string>, so it is a constant fixed at build
            // time and not an expression evaluated per run.
            Click_1_Target.Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() {
                Value = Target_Selector,
                Result = null,
                DisplayName = Literal_5});
            // These empty InArguments carry no expression, so the timeout and wait-for-ready
            // behavior are left to the activity's own handling of an unset value. The same pattern
            // repeats for each target below.
            Click_1_Target.TimeoutMS = new System.Activities.InArgument<int>();
            Click_1_Target.WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>();
            // Same setup as Click_1_Target: a fixed Guid, a screenshot id and a literal selector,
            // here aimed at the newComment textarea.
            TypeInto_1_Target.Id = ((System.Guid)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("14f6606a-2a8d-4944-a607-40c92b12ee39")));
            TypeInto_1_Target.InformativeScreenshot = Target_LVI_6;
            TypeInto_1_Target.Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() {
                Value = Target_Selector_7,
                Result = null,
                DisplayName = Literal_5});
            TypeInto_1_Target.TimeoutMS = new System.Activities.InArgument<int>();
            TypeInto_1_Target.WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>();
            // Same setup, aimed at the selector restricted to the WI-Update window.
            SelectItem_1_Target.Id = ((System.Guid)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("8f7a1947-ae68-47e6-bef3-de43e5221a07")));
            SelectItem_1_Target.InformativeScreenshot = Target_LVI_1;
            SelectItem_1_Target.Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() {
                Value = Target_Selector_1,
                Result = null,
                DisplayName = Literal_5});
            SelectItem_1_Target.TimeoutMS = new System.Activities.InArgument<int>();
            SelectItem_1_Target.WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>();
            // Same center-with-no-offset setup as the first click.
            Click_2_CursorPosition.Position = UiPath.Core.Position.Center;
            Click_2_CursorPosition.OffsetX = new System.Activities.InArgument<int>();
            Click_2_CursorPosition.OffsetY = new System.Activities.InArgument<int>();
            // Same setup as Click_1_Target, aimed at the buttonUpdate element.
            Click_2_Target.Id = ((System.Guid)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("e9bd82f0-64cb-4bc8-a95b-7c2f6860abd7")));
            Click_2_Target.InformativeScreenshot = Target_LVI_2;
            Click_2_Target.Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() {
                Value = Target_Selector_2,
                Result = null,
                DisplayName = Literal_5});
            Click_2_Target.TimeoutMS = new System.Activities.InArgument<int>();
            Click_2_Target.WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>();
            // Only identity, timeout and wait mode are set here. Compare with the other targets,
            // which also receive a selector and screenshot.
            SendHotkey_1_Target.Id = ((System.Guid)(System.ComponentModel.TypeDescriptor.GetConverter(typeof(System.Guid)).ConvertFrom("adf4a7c3-3a45-4ffe-995c-97f20617ea87")));
            SendHotkey_1_Target.TimeoutMS = new System.Activities.InArgument<int>();
            SendHotkey_1_Target.WaitForReady = new System.Activities.InArgument<UiPath.Core.WaitForReady>();
            // The delegate argument is named, then attached as the body's argument, so the handler
            // has a declared place to receive the value passed by the scope.
            BrowserScope_1_Body_ContextTarget.Name = "ContextTarget";
            BrowserScope_1_Body.Argument = BrowserScope_1_Body_ContextTarget;
            // The handler is a one-step sequence with CloseTab. Browser is left null, so the step
            // relies on the enclosing attach scope for the browser to act on. Both the sequence
            // and the step are registered through Init like every other node.
            BrowserScope_1_Body.Handler = this.Init(new System.Activities.Statements.Sequence() {
                Activities = {
                        this.Init(new UiPath.Core.Activities.CloseTab() {
                            Browser = null,
                            DisplayName = CloseTab_1_DisplayName,
                            ContinueOnError = null}, "CloseTab_1")},
                DisplayName = Sequence_2_DisplayName}, "Sequence_2");
            // The action's display name is set separately because the handler and argument were
            // assigned above, not through an initializer.
            BrowserScope_1_Body.DisplayName = ActivityAction_1_DisplayName;
            // The root Sequence runs its six children in this order: click, type the comment,
            // select the status, click update, send Enter, then attach and close the tab.
            // Reordering them changes what the later selectors find. For instance, the status is
            // chosen before buttonUpdate is clicked, and the tab is closed last. A failing child
            // stops the rest of the sequence, because ContinueOnError is left null on each step.
            return this.Init(new System.Activities.Statements.Sequence() {
                Activities = {
                        this.Init(new UiPath.Core.Activities.Click() {
                            AlterIfDisabled = null,
                            DelayBefore = null,
                            DelayMS = null,
                            SendWindowMessages = null,
                            ClickType = new System.Activities.InArgument<UiPath.Core.ClickType>(new System.Activities.Expressions.Literal<UiPath.Core.ClickType>() {
                                    Value = UiPath.Core.ClickType.CLICK_SINGLE,
                                    Result = null,
                                    DisplayName = Literal_2}),
                            DisplayName = Click_1_DisplayName,
                            KeyModifiers = new System.Activities.InArgument<UiPath.Core.Activities.KeyModifiers>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.KeyModifiers>() {
                                    Value = UiPath.Core.Activities.KeyModifiers.None,
                                    Result = null,
                                    DisplayName = Literal_1}),
                            MouseButton = new System.Activities.InArgument<UiPath.Core.MouseButton>(new System.Activities.Expressions.Literal<UiPath.Core.MouseButton>() {
                                    Value = UiPath.Core.MouseButton.BTN_LEFT,
                                    Result = null,
                                    DisplayName = Literal_3}),
                            SimulateClick = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>() {
                                    Value = true,
                                    Result = null,
                                    DisplayName = Literal_4}),
                            CursorPosition = Click_1_CursorPosition,
                            Target = Click_1_Target,
                            CursorMotionType = null,
                            UnblockInput = null,
                            ContinueOnError = null}, "Click_1"),
                        this.Init(new UiPath.Core.Activities.TypeInto() {
                            AlterIfDisabled = null,
                            DisplayName = TypeInto_1_DisplayName,
                            EmptyField = null,
                            Text = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(Argument_10)),
                            Target = TypeInto_1_Target,
                            DeselectAfter = null,
                            ContinueOnError = null,
                            ClickBeforeTyping = null,
                            DelayBefore = null,
                            DelayBetweenKeys = null,
                            DelayMS = null,
                            SimulateType = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>() {
                                    Value = true,
                                    Result = null,
                                    DisplayName = Literal_4}),
                            Activate = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>() {
                                    Value = true,
                                    Result = null,
                                    DisplayName = Literal_4}),
                            SendWindowMessages = null}, "TypeInto_1"),
                        this.Init(new UiPath.Core.Activities.SelectItem() {
                            AlterIfDisabled = null,
                            ContinueOnError = null,
                            DelayAfter = null,
                            DelayBefore = null,
                            DisplayName = SelectItem_1_DisplayName,
                            Item = new System.Activities.InArgument<string>(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(Argument_11)),
                            Items = new System.Collections.Generic.List<string>() {
                                    In_SelectItem_1_Items_1,
                                    In_SelectItem_1_Items_2,
                                    In_SelectItem_1_Items_3,
                                    In_SelectItem_1_Items_4},
                            Target = SelectItem_1_Target}, "SelectItem_1"),
                        this.Init(new UiPath.Core.Activities.Click() {
                            AlterIfDisabled = null,
                            DelayBefore = null,
                            DelayMS = null,
                            SendWindowMessages = null,
                            ClickType = new System.Activities.InArgument<UiPath.Core.ClickType>(new System.Activities.Expressions.Literal<UiPath.Core.ClickType>() {
                                    Value = UiPath.Core.ClickType.CLICK_SINGLE,
                                    Result = null,
                                    DisplayName = Literal_2}),
                            DisplayName = Click_2_DisplayName,
                            KeyModifiers = new System.Activities.InArgument<UiPath.Core.Activities.KeyModifiers>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.KeyModifiers>() {
                                    Value = UiPath.Core.Activities.KeyModifiers.None,
                                    Result = null,
                                    DisplayName = Literal_1}),
                            MouseButton = new System.Activities.InArgument<UiPath.Core.MouseButton>(new System.Activities.Expressions.Literal<UiPath.Core.MouseButton>() {
                                    Value = UiPath.Core.MouseButton.BTN_LEFT,
                                    Result = null,
                                    DisplayName = Literal_3}),
                            SimulateClick = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>() {
                                    Value = true,
                                    Result = null,
                                    DisplayName = Literal_4}),
                            CursorPosition = Click_2_CursorPosition,
                            Target = Click_2_Target,
                            CursorMotionType = null,
                            UnblockInput = null,
                            ContinueOnError = null}, "Click_2"),
                        this.Init(new UiPath.Core.Activities.SendHotkey() {
                            ClickBeforeTyping = null,
                            DelayBefore = null,
                            DelayBetweenKeys = null,
                            DelayMS = null,
                            EmptyField = null,
                            DisplayName = SendHotkey_1_DisplayName,
                            Key = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() {
                                    Value = Literal_14,
                                    Result = null,
                                    DisplayName = Literal_5}),
                            KeyModifiers = new System.Activities.InArgument<UiPath.Core.Activities.KeyModifiers>(new System.Activities.Expressions.Literal<UiPath.Core.Activities.KeyModifiers>() {
                                    Value = UiPath.Core.Activities.KeyModifiers.None,
                                    Result = null,
                                    DisplayName = Literal_1}),
                            SendWindowMessages = null,
                            SpecialKey = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>() {
                                    Value = true,
                                    Result = null,
                                    DisplayName = Literal_4}),
                            Target = SendHotkey_1_Target,
                            ContinueOnError = null,
                            Activate = new System.Activities.InArgument<bool>(new System.Activities.Expressions.Literal<bool>() {
                                    Value = true,
                                    Result = null,
                                    DisplayName = Literal_4})}, "SendHotkey_1"),
                        this.Init(new UiPath.Core.Activities.BrowserScope() {
                            BrowserType = new System.Activities.InArgument<UiPath.Core.BrowserType>(new System.Activities.Expressions.Literal<UiPath.Core.BrowserType>() {
                                    Value = UiPath.Core.BrowserType.Edge,
                                    Result = null,
                                    DisplayName = Literal_6}),
                            DisplayName = BrowserScope_1_DisplayName,
                            InformativeScreenshot = BrowserScope_1_InformativeScreenshot,
                            Selector = new System.Activities.InArgument<string>(new System.Activities.Expressions.Literal<string>() {
                                    Value = Argument_1,
                                    Result = null,
                                    DisplayName = Literal_5}),
                            Browser = null,
                            SearchScope = null,
                            TimeoutMS = null,
                            UiBrowser = null,
                            Body = BrowserScope_1_Body,
                            Reference = null,
                            ContentHash = null,
                            ContinueOnError = null}, "BrowserScope_1")},
                DisplayName = Sequence_1_DisplayName}, "Sequence_1");
        }
        #region Dependencies
        
        /// <summary>
        /// The dictionary is filled only by Init and reset at the start of each GetImplementation
        /// call. Each key is an activity or expression node object, and each value is its id
        /// string, such as "SelectItem_1".
        /// </summary>
        internal Dictionary<object, string> IdRefDictionary { get; set; }
        
        /// <summary>
        /// Registers a node under its id and returns the same node unchanged, so a registration can
        /// be written inline inside an object initializer.
        /// </summary>
        private object Init(object node, string idRef) {
            // Dictionary.Add throws if the same node object is registered twice. Each node here is
            // newly created and registered once, so duplicate ids would not throw, but a repeated
            // node would.
            this.IdRefDictionary.Add(node, idRef);
            // Returning the argument keeps the call usable as an expression. The caller's object
            // is stored as the key, not a copy.
            return node;
        }
        
        /// <summary>
        /// Typed form of Init that hands the node back with its own type.
        /// </summary>
        private T Init<T>(T node, string idRef) {
            // The cast to object is what selects the non-generic overload. Without it, overload
            // resolution would pick this generic method again, and the call would recurse until
            // the stack overflowed.
            this.Init((object)node, idRef);
            // Returning the node as T lets typed initializers, such as the Sequence in
            // BrowserScope_1_Body.Handler, take the result without a cast.
            return node;
        }
        #endregion
        
        #region Arguments
        /// <summary>
        /// This is the text typed into the newComment field. The tree reads it only through the
        /// expression "in_Comment", so the property name is part of that contract.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> in_Comment { get; set; }
        
        /// <summary>
        /// This is the option text for the status control, read through the expression "in_Status".
        /// A value such as "Completed" matches one of the four listed items.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> in_Status { get; set; }
        #endregion
    }
}
#pragma warning restore
