// Stand-in for the UiPath activity library of the namespace UiPath.Core.Activities (its UI
// automation activities and their target descriptions). They act on the stand-in desktop and
// browser of Desktop.cs: a selector's <html …/> or <wnd …/> part picks the window, else the window
// of the enclosing scope (OpenBrowser, BrowserScope, GetActiveWindow, NApplicationCard) is used. An
// element that is not there is an error naming the selector, except for UiElementExists. Waiting,
// delays and input methods have no meaning here and are ignored.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using System.Security;
using StandIn;
using UiPath.Core;

namespace UiPath.Core.Activities
{
    /// <summary>Where a UI activity acts: a selector, with how long and how to wait for it.</summary>
    public class Target
    {
        public InArgument<string> Selector { get; set; }
        public InArgument<int> TimeoutMS { get; set; }
        public InArgument<WaitForReady> WaitForReady { get; set; }
        public string InformativeScreenshot { get; set; }
        public Guid Id { get; set; }
    }

    public class CursorPosition
    {
        public InArgument<int> OffsetX { get; set; }
        public InArgument<int> OffsetY { get; set; }
        public Position Position { get; set; }
    }

    public enum KeyModifiers
    {
        None
    }

    public enum ImageFindProfile
    {
        Basic
    }

    /// <summary>An image to find on the screen (a base64 PNG).</summary>
    public class ImageTarget
    {
        public InArgument<double> Accuracy { get; set; }
        public string TargetImageBase64 { get; set; }
        public InArgument<ImageFindProfile> Profile { get; set; }
        public double InitialScalingFactor { get; set; }
    }

    /// <summary>Base of the UI activities that run no body.</summary>
    public abstract class UiActivity : CodeActivity
    {
        public InArgument<bool> ContinueOnError { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            try { Act(context); }
            catch (Exception) when (context.GetValue(ContinueOnError)) { }
        }

        protected abstract void Act(CodeActivityContext context);

        /// <summary>The window that a Browser/Window argument names, else the enclosing scope's.</summary>
        internal static Window WindowOf(object handle)
        {
            var window = (handle as Browser)?.Window ?? Desktop.Scope
                ?? throw new InvalidOperationException("No browser is given and no browser scope encloses the activity.");
            Desktop.CheckOpen(window);
            return window;
        }

        internal static string SelectorOf(ActivityContext context, Target target) => context.GetValue(target?.Selector);
    }

    /// <summary>Base of the UI activities that pick a window and run their Body in it.</summary>
    public abstract class UiScopeActivity : NativeActivity
    {
        public InArgument<bool> ContinueOnError { get; set; }
        public ActivityAction<object> Body { get; set; }
        public string InformativeScreenshot { get; set; }

        protected override void Execute(NativeActivityContext context)
        {
            try
            {
                var browser = new Browser(Pick(context));
                HandOut(context, browser);
                Desktop.InScope(browser.Window, () => context.ScheduleAction(Body, browser));
            }
            catch (Exception) when (context.GetValue(ContinueOnError)) { }
        }

        /// <summary>The window to run the body in.</summary>
        protected abstract Window Pick(NativeActivityContext context);

        /// <summary>Hands the window out (before the body runs).</summary>
        protected abstract void HandOut(NativeActivityContext context, Browser browser);
    }

    public sealed class OpenBrowser : UiScopeActivity
    {
        public InArgument<string> Url { get; set; }
        public InArgument<BrowserType> BrowserType { get; set; }
        public OutArgument<Browser> UiBrowser { get; set; }
        public InArgument<bool> Private { get; set; }
        public InArgument<bool> Hidden { get; set; }
        public InArgument<bool> NewSession { get; set; }
        public InArgument<string> CommunicationMethod { get; set; }
        public InArgument<string> UserDataFolderMode { get; set; }
        public InArgument<string> UserDataFolderPath { get; set; }
        public InArgument<bool> AutomaticallyDownloadWebDriver { get; set; }
        public string Reference { get; set; }
        public string ContentHash { get; set; }

        /// <summary>Opens the URL in a new window.</summary>
        protected override Window Pick(NativeActivityContext context) => Desktop.Open(context.GetValue(Url));
        protected override void HandOut(NativeActivityContext context, Browser browser) => context.SetValue(UiBrowser, browser);
    }

    public sealed class BrowserScope : UiScopeActivity
    {
        public InArgument<string> Selector { get; set; }
        public InArgument<BrowserType> BrowserType { get; set; }
        public InArgument<Browser> Browser { get; set; }
        public InArgument<Browser> SearchScope { get; set; }
        public InArgument<int> TimeoutMS { get; set; }
        public OutArgument<Browser> UiBrowser { get; set; }
        public string Reference { get; set; }
        public string ContentHash { get; set; }

        /// <summary>The window of the Browser handle, else the one that the selector names.</summary>
        protected override Window Pick(NativeActivityContext context)
        {
            var browser = context.GetValue(Browser);
            if (browser != null) return UiActivity.WindowOf(browser);
            var selector = context.GetValue(Selector);
            if (string.IsNullOrEmpty(selector)) throw new InvalidOperationException("Attach Browser: neither a browser nor a selector is given.");
            return Desktop.GetWindow(selector);
        }

        protected override void HandOut(NativeActivityContext context, Browser browser) => context.SetValue(UiBrowser, browser);
    }

    public sealed class GetActiveWindow : UiScopeActivity
    {
        /// <summary>The window found (a Browser handle of the stand-in desktop).</summary>
        public OutArgument<object> ApplicationWindow { get; set; }

        protected override Window Pick(NativeActivityContext context) =>
            Desktop.Active ?? throw new InvalidOperationException("Get Active Window: no window is open.");

        protected override void HandOut(NativeActivityContext context, Browser browser) => context.SetValue(ApplicationWindow, browser);
    }

    public sealed class MaximizeWindow : UiActivity
    {
        /// <summary>The window to maximize; unset: the one of the enclosing scope.</summary>
        public InArgument<object> Window { get; set; }

        protected override void Act(CodeActivityContext context) => WindowOf(context.GetValue(Window)).Maximized = true;
    }

    public sealed class Activate : UiActivity
    {
        public Target Target { get; set; }
        public InArgument<int> DelayMS { get; set; }
        public InArgument<int> DelayBefore { get; set; }

        /// <summary>Brings the window of the target (checking the element, if one is named) to the front.</summary>
        protected override void Act(CodeActivityContext context)
        {
            var selector = SelectorOf(context, Target);
            var window = Desktop.GetWindow(selector);
            if (Selector.Parse(selector).Any(p => p.Tag == "webctrl")) Desktop.GetElement(selector);
            Desktop.Activate(window);
        }
    }

    public sealed class CloseTab : UiActivity
    {
        public InArgument<Browser> Browser { get; set; }

        protected override void Act(CodeActivityContext context) => Desktop.Close(WindowOf(context.GetValue(Browser)));
    }

    public sealed class GoBack : UiActivity
    {
        public InArgument<Browser> Browser { get; set; }

        protected override void Act(CodeActivityContext context) => WindowOf(context.GetValue(Browser)).GoBack();
    }

    public sealed class NavigateTo : UiActivity
    {
        public InArgument<string> Url { get; set; }

        /// <summary>Loads the URL in the window of the enclosing browser scope.</summary>
        protected override void Act(CodeActivityContext context) => WindowOf(null).Navigate(WebApps.Load(context.GetValue(Url)));
    }

    public sealed class UiElementExists : UiActivity
    {
        public Target Target { get; set; }
        public OutArgument<bool> Exists { get; set; }
        public OutArgument<bool> Result { get; set; }

        protected override void Act(CodeActivityContext context)
        {
            var selector = SelectorOf(context, Target);
            var exists = Selector.Parse(selector).Any(p => p.Tag == "webctrl") ? Desktop.FindElement(selector) != null : Desktop.FindWindow(selector) != null;
            context.SetValue(Exists, exists);
            context.SetValue(Result, exists);
        }
    }

    public sealed class GetValue : UiActivity
    {
        public Target Target { get; set; }
        public OutArgument<string> Value { get; set; }

        /// <summary>The value of an input, else the element's text.</summary>
        protected override void Act(CodeActivityContext context)
        {
            var element = Desktop.GetElement(SelectorOf(context, Target));
            context.SetValue(Value, element.Tag == "INPUT" || element.Tag == "TEXTAREA" ? element.Value : element.InnerText);
        }
    }

    public sealed class GetFullText : UiActivity
    {
        public Target Target { get; set; }
        public OutArgument<string> Text { get; set; }
        public InArgument<bool> IgnoreHidden { get; set; }

        protected override void Act(CodeActivityContext context) =>
            context.SetValue(Text, Desktop.GetElement(SelectorOf(context, Target)).InnerText);
    }

    public sealed class Click : UiActivity
    {
        public Target Target { get; set; }
        public CursorPosition CursorPosition { get; set; }
        public InArgument<ClickType> ClickType { get; set; }
        public InArgument<MouseButton> MouseButton { get; set; }
        public InArgument<KeyModifiers> KeyModifiers { get; set; }
        public InArgument<bool> SimulateClick { get; set; }
        public InArgument<bool> SendWindowMessages { get; set; }
        public InArgument<string> CursorMotionType { get; set; }
        public InArgument<int> DelayMS { get; set; }
        public InArgument<int> DelayBefore { get; set; }
        public InArgument<bool> AlterIfDisabled { get; set; }
        public InArgument<bool> UnblockInput { get; set; }

        protected override void Act(CodeActivityContext context) => Desktop.Click(Desktop.GetElement(SelectorOf(context, Target)));
    }

    public sealed class ClickImage : UiActivity
    {
        public Target Target { get; set; }
        public ImageTarget Image { get; set; }
        public CursorPosition CursorPosition { get; set; }
        public InArgument<ClickType> ClickType { get; set; }
        public InArgument<MouseButton> MouseButton { get; set; }
        public InArgument<KeyModifiers> KeyModifiers { get; set; }
        public InArgument<bool> SendWindowMessages { get; set; }
        public InArgument<int> DelayMS { get; set; }
        public InArgument<int> DelayBefore { get; set; }

        /// <summary>There is no screen to search for the image: nothing happens.</summary>
        protected override void Act(CodeActivityContext context) { }
    }

    /// <summary>What TypeInto and TypeSecureText share.</summary>
    public abstract class TypeActivity : UiActivity
    {
        public Target Target { get; set; }
        public InArgument<bool> Activate { get; set; }
        public InArgument<bool> EmptyField { get; set; }
        public InArgument<bool> ClickBeforeTyping { get; set; }
        public InArgument<bool> DeselectAfter { get; set; }
        public InArgument<bool> SimulateType { get; set; }
        public InArgument<bool> SendWindowMessages { get; set; }
        public InArgument<bool> AlterIfDisabled { get; set; }
        public InArgument<int> DelayMS { get; set; }
        public InArgument<int> DelayBefore { get; set; }
        public InArgument<int> DelayBetweenKeys { get; set; }

        /// <summary>Types the text into the element, after emptying it if EmptyField is set.</summary>
        protected void TypeText(CodeActivityContext context, string text)
        {
            var element = Desktop.GetElement(SelectorOf(context, Target));
            element.Value = (context.GetValue(EmptyField) ? "" : element.Value) + text;
        }
    }

    public sealed class TypeInto : TypeActivity
    {
        public InArgument<string> Text { get; set; }

        protected override void Act(CodeActivityContext context) => TypeText(context, context.GetValue(Text));
    }

    public sealed class TypeSecureText : TypeActivity
    {
        public InArgument<SecureString> SecureText { get; set; }

        protected override void Act(CodeActivityContext context) =>
            TypeText(context, new NetworkCredential("", context.GetValue(SecureText)).Password);
    }

    public sealed class SendHotkey : UiActivity
    {
        public Target Target { get; set; }
        public InArgument<string> Key { get; set; }
        public InArgument<bool> SpecialKey { get; set; }
        public InArgument<KeyModifiers> KeyModifiers { get; set; }
        public InArgument<bool> Activate { get; set; }
        public InArgument<bool> EmptyField { get; set; }
        public InArgument<bool> ClickBeforeTyping { get; set; }
        public InArgument<bool> SendWindowMessages { get; set; }
        public InArgument<int> DelayMS { get; set; }
        public InArgument<int> DelayBefore { get; set; }
        public InArgument<int> DelayBetweenKeys { get; set; }

        /// <summary>Checks that the target (the named element, else the scope's window) is there; a key changes nothing on the stand-in pages, except that it closes the window of a page that it closes (the update popup after a save).</summary>
        protected override void Act(CodeActivityContext context)
        {
            var selector = SelectorOf(context, Target);
            var window = string.IsNullOrEmpty(selector) ? WindowOf(null) : Desktop.GetWindow(selector);
            if (!string.IsNullOrEmpty(selector)) Desktop.GetElement(selector);
            if (window.Page.ClosesOnKey?.Invoke(context.GetValue(Key)) == true) Desktop.Close(window);
        }
    }

    public sealed class SelectItem : UiActivity
    {
        public Target Target { get; set; }
        public InArgument<string> Item { get; set; }
        public List<string> Items { get; set; } = new List<string>();
        public InArgument<bool> AlterIfDisabled { get; set; }
        public InArgument<int> DelayBefore { get; set; }
        public InArgument<int> DelayAfter { get; set; }

        /// <summary>Chooses the item in the drop-down; an item that it does not offer is an error.</summary>
        protected override void Act(CodeActivityContext context)
        {
            var selector = SelectorOf(context, Target);
            var element = Desktop.GetElement(selector);
            var item = context.GetValue(Item);
            if (element.Options == null || !element.Options.Contains(item))
                throw new InvalidOperationException("Cannot select the item '" + item + "' in the element of the selector " + selector + ".");
            element.Value = element.InnerText = item;
        }
    }
}
