// Stand-in for the UiPath activity library of the namespaces UiPath.Mail and
// UiPath.Mail.Outlook.Activities. There is no Outlook: the message goes to the robot's log.
using System.Activities;
using System.Collections.Generic;
using System.Net.Mail;
using UiPath.Core.Activities;

namespace UiPath.Mail
{
    public enum MailImportance { Normal }
    public enum MailSensitivity { Normal }
}

namespace UiPath.Mail.Outlook.Activities
{
    /// <summary>"Sends" a mail by writing <c>Info Mail to: …; subject: …; body: …</c> to the log.</summary>
    public sealed class SendOutlookMail : CodeActivity
    {
        public InArgument<string> To { get; set; }
        public InArgument<string> Cc { get; set; }
        public InArgument<string> Bcc { get; set; }
        public InArgument<string> ReplyTo { get; set; }
        public InArgument<string> Subject { get; set; }
        public InArgument<string> Body { get; set; }
        public bool IsBodyHtml { get; set; }
        public bool IsDraft { get; set; }
        public InArgument<string> Account { get; set; }
        public InArgument<string> SentOnBehalfOfName { get; set; }
        public InArgument<IEnumerable<string>> Attachments { get; set; }
        public InArgument<IEnumerable<string>> AttachmentsCollection { get; set; }
        public List<InArgument<string>> Files { get; set; } = new List<InArgument<string>>();
        public InArgument<MailMessage> MailMessage { get; set; }
        public MailImportance Importance { get; set; }
        public MailSensitivity Sensitivity { get; set; }
        public InArgument<int> TimeoutMS { get; set; }
        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            RobotLog.Write(LogLevel.Info, "Mail to: " + context.GetValue(To) + "; subject: " + context.GetValue(Subject) + "; body: " + context.GetValue(Body));
    }
}
