// Stand-in for the UiPath activity library of the namespaces UiPath.UIAutomationNext (.Enums
// and .Activities): the application card and its target app, acting on the stand-in desktop
// and browser of Desktop.cs.
using System;
using System.Activities;
using System.Drawing;
using StandIn;
using UiPath.Core;
using UiPath.UIAutomationNext.Enums;

namespace UiPath.UIAutomationNext
{
    /// <summary>The application (browser window) a card attaches to or opens.</summary>
    public class TargetApp
    {
        public InArgument<string> Selector { get; set; }
        public InArgument<string> Url { get; set; }
        public NBrowserType BrowserType { get; set; }
        public string Title { get; set; }
        public bool IsExactTitleEnabled { get; set; }
        public Rectangle Area { get; set; }
        public string InformativeScreenshot { get; set; }
        public string IconBase64 { get; set; }
    }
}

namespace UiPath.UIAutomationNext.Enums
{
    public enum NBrowserType { Edge }
    public enum NAppAttachMode { SingleWindow }
    public enum NAppCloseMode { Never }
    public enum NWindowResize { None }
    public enum NApplicationCardVersion { V2 }
    public enum NInteractionMode { Simulate }
}

namespace UiPath.UIAutomationNext.Activities
{
    /// <summary>
    /// Attaches to the window that the target app's selector fits, else opens its Url in a new
    /// window, and runs Body in it (OutUiElement: the Browser handle). Opening and closing modes,
    /// resizing and input methods are not modelled.
    /// </summary>
    public sealed class NApplicationCard : NativeActivity
    {
        public TargetApp TargetApp { get; set; }
        public ActivityAction<object> Body { get; set; }
        public NAppAttachMode AttachMode { get; set; }
        public InArgument<string> OpenMode { get; set; }
        public InArgument<NAppCloseMode> CloseMode { get; set; }
        public NWindowResize WindowResize { get; set; }
        public NInteractionMode InteractionMode { get; set; }
        public NApplicationCardVersion Version { get; set; }
        public InArgument<string> UserDataFolderMode { get; set; }
        public InArgument<string> UserDataFolderPath { get; set; }
        public InArgument<bool> IsIncognito { get; set; }
        public InArgument<string> WebDriverMode { get; set; }
        public bool? IsCVEnabled { get; set; }
        public object OCREngine { get; set; }
        public string ScopeGuid { get; set; }
        public string ConnectionId { get; set; }
        public string ConnectionName { get; set; }
        public bool IsAuthenticationRequired { get; set; }
        public InArgument<bool> ContinueOnError { get; set; }
        public InArgument<double> Timeout { get; set; }
        /// <summary>Not read: the card attaches by the target app's selector.</summary>
        public InArgument<object> InUiElement { get; set; }
        /// <summary>The element (of the stand-in browser) attached to.</summary>
        public OutArgument<object> OutUiElement { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            try
            {
                var selector = context.GetValue(TargetApp.Selector);
                var window = (string.IsNullOrEmpty(selector) ? null : Desktop.FindWindow(selector)) ?? Desktop.Open(context.GetValue(TargetApp.Url));
                var browser = new Browser(window);
                context.SetValue(OutUiElement, browser);
                Desktop.InScope(window, () => context.ScheduleAction(Body, browser));
            }
            catch (Exception) when (context.GetValue(ContinueOnError)) { }
        }
    }
}

