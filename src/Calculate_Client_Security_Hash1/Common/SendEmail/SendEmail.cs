/*
 * Defines a workflow activity that sends one Outlook mail message built from three string inputs:
 * recipient, subject and body. The constructor registers the namespaces and assemblies that the
 * Visual Basic expression text may use. It then hooks GetImplementation as the Implementation
 * delegate and attaches a compiled-expression root for that text. When the runtime asks for the
 * implementation, GetImplementation builds a fresh Sequence holding a single SendOutlookMail whose
 * To, Subject and Body read the three input arguments. Each built node is recorded with an ID
 * string in a dictionary seeded from the constructor-time one.
 */
namespace Calculate_Client_Security_Hash1.Common
{
    using System.Collections.Concurrent;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Xml.Serialization;
    using System.Activities;
    using System.Activities.Expressions;
    using System.Activities.XamlIntegration;
    using Microsoft.VisualBasic.Activities;
    using System.Net.Mail;
    using System.Xml;
    
    /// <summary>
    /// Marks the activity as browsable and files it under the given category in designer views that
    /// honour these attributes.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.Common")]
    public class SendEmail : System.Activities.Activity
    {
        /// <summary>
        /// Text bound to the Body of the message; because IsBodyHtml is set to true in
        /// GetImplementation, this text is treated as HTML, so plain line breaks need markup to
        /// show.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> in_MailBody { get; set; }

        /// <summary>
        /// Text bound to the Subject of the message through the expression string built in
        /// GetImplementation.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> in_MailSubject { get; set; }

        /// <summary>
        /// Recipient text passed to the To field; Cc and Bcc are left null, so this is the only
        /// place an address comes from.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<string> in_MailTo { get; set; }

        /// <summary>
        /// The order matters: the constructor dictionary must exist before Implementation can run,
        /// and the namespaces and references are set before the delegate and the compiled root that
        /// depend on them.
        /// </summary>
        public SendEmail()
        {
            // Created empty and nothing in this constructor adds to it, so every build in
            // GetImplementation starts from zero recorded nodes.
            this.ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // These imports decide which short type names the Visual Basic expression text may
            // use; an expression relying on a namespace removed from this list would no longer
            // resolve.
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
                        "UiPath.Mail",
                        "UiPath.Mail.Outlook.Activities",
                        "UiPath.Shared.Activities",
                        "UiPath.Mail.Activities",
                        "System.Reflection"}));
            // Assemblies in which the types named by expressions are looked up; they pair with the
            // namespace list above.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>(new System.Activities.Expressions.AssemblyReference[] {
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("mscorlib") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Core") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Data") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Data.Common") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Drawing") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Linq") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Net.Mail") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xaml") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xml") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Mail.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Mail") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Testing.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Mail.Activities.Design") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata") },
                        new System.Activities.Expressions.AssemblyReference { AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow") }}));
            // Assigned as a method group, so no tree is built here; the activity tree is created
            // each time the runtime invokes this delegate.
            this.Implementation = GetImplementation;
            // Registers Namespace_dbfb.SendEmail_Expressions, constructed around this instance, as
            // the compiled-expression root for the implementation, so the expression strings
            // created in GetImplementation are evaluated through it.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_dbfb.SendEmail_Expressions(this));
        }

        /// <summary>
        /// Builds a new tree on every call. Trace: IdRefDictionary starts as a copy of the empty
        /// constructor dictionary. The inner Init runs first, while the Sequence initializer is
        /// being evaluated, adding SendOutlookMail_1 (count 1). The outer Init then adds Sequence_1
        /// (count 2). Because the dictionary is replaced rather than reused, a second call does not
        /// collide with nodes from the first.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        {
            // Copying instead of assigning the same instance keeps the Adds below from changing
            // ConstructorIdRefDictionary.
            this.IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(this.ConstructorIdRefDictionary);
            // The first three strings are expression text that is resolved by name when the
            // workflow runs, not compile-time references. If in_MailTo, in_MailSubject or
            // in_MailBody is renamed, the matching string must change too, or the build still
            // succeeds and the failure appears only at run time.
            string mailToText = "in_MailTo";
            string mailSubjectText = "in_MailSubject";
            string mailBodyText = "in_MailBody";
            // Display names are only labels; unlike the three expression strings above, changing
            // them does not affect how values are bound.
            string sendMailDisplayName = "Send Outlook Mail Message";
            string sequenceDisplayName = "SendMail";
            // Init records each node under its ID string ("Sequence_1", "SendOutlookMail_1"); a
            // second Add of the same node throws.
            return (System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence
            {
                Activities =
                {
                    (UiPath.Mail.Outlook.Activities.SendOutlookMail)Init(new UiPath.Mail.Outlook.Activities.SendOutlookMail
                    {
                        Attachments = null,
                        ContinueOnError = null,
                        To = new System.Activities.InArgument<string>((System.Activities.Activity<string>)new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(mailToText)),
                        Cc = null,
                        Bcc = null,
                        Subject = new System.Activities.InArgument<string>((System.Activities.Activity<string>)new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(mailSubjectText)),
                        Body = new System.Activities.InArgument<string>((System.Activities.Activity<string>)new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(mailBodyText)),
                        IsBodyHtml = true,
                        TimeoutMS = null,
                        Account = null,
                        SentOnBehalfOfName = null,
                        Files = new System.Collections.Generic.List<System.Activities.InArgument<string>>(),
                        AttachmentsCollection = null,
                        IsDraft = false,
                        MailMessage = null,
                        ReplyTo = null,
                        Importance = UiPath.Mail.MailImportance.Normal,
                        Sensitivity = UiPath.Mail.MailSensitivity.Normal,
                        DisplayName = sendMailDisplayName
                    }, "SendOutlookMail_1")
                },
                DisplayName = sequenceDisplayName
            }, "Sequence_1");
        }

        /// <summary>
        /// Node-to-ID map that only InitFromConstructor writes to; GetImplementation reads it as
        /// the starting point for IdRefDictionary.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary
        {
            get;
            set;
        }

        /// <summary>
        /// Adds the node under its ID and returns the same object, so the call can wrap a node
        /// inline inside an initializer; a node already present as a key makes Add throw.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            this.ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Map for the tree from the most recent GetImplementation call; it is replaced on each
        /// call, so a reference held across calls points at an older tree's entries.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary
        {
            get;
            set;
        }

        /// <summary>
        /// Works like InitFromConstructor but writes to IdRefDictionary, which GetImplementation
        /// must set first; called earlier, the dictionary would still be null and the Add would
        /// fail.
        /// </summary>
        private object Init(object node, string idRef)
        {
            this.IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
