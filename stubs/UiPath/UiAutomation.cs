// Stand-in for the UiPath activity library of the namespace UiPath.Core.Activities (its UI
// automation activities and their target descriptions). Compile surface only: the activities get
// their behaviour with the stand-in desktop and browser; until then running one throws.
using System;
using System.Activities;
using System.Collections.Generic;
using System.Security;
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

        protected override void Execute(CodeActivityContext context) =>
            throw new NotImplementedException(GetType().Name + ": the stand-in has no UI automation yet.");
    }

    /// <summary>Base of the UI activities that pick a window and run their Body in it.</summary>
    public abstract class UiScopeActivity : NativeActivity
    {
        public InArgument<bool> ContinueOnError { get; set; }
        public ActivityAction<object> Body { get; set; }
        public string InformativeScreenshot { get; set; }

        protected override void Execute(NativeActivityContext context) =>
            throw new NotImplementedException(GetType().Name + ": the stand-in has no UI automation yet.");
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
    }

    public sealed class GetActiveWindow : UiScopeActivity
    {
        /// <summary>The window found (a window handle of the stand-in desktop).</summary>
        public OutArgument<object> ApplicationWindow { get; set; }
    }

    public sealed class MaximizeWindow : UiActivity
    {
        /// <summary>The window to maximize; unset: the one of the enclosing scope.</summary>
        public InArgument<object> Window { get; set; }
    }

    public sealed class Activate : UiActivity
    {
        public Target Target { get; set; }
        public InArgument<int> DelayMS { get; set; }
        public InArgument<int> DelayBefore { get; set; }
    }

    public sealed class CloseTab : UiActivity
    {
        public InArgument<Browser> Browser { get; set; }
    }

    public sealed class GoBack : UiActivity
    {
        public InArgument<Browser> Browser { get; set; }
    }

    public sealed class UiElementExists : UiActivity
    {
        public Target Target { get; set; }
        public OutArgument<bool> Exists { get; set; }
        public OutArgument<bool> Result { get; set; }
    }

    public sealed class GetValue : UiActivity
    {
        public Target Target { get; set; }
        public OutArgument<string> Value { get; set; }
    }

    public sealed class GetFullText : UiActivity
    {
        public Target Target { get; set; }
        public OutArgument<string> Text { get; set; }
        public InArgument<bool> IgnoreHidden { get; set; }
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
    }

    public sealed class TypeInto : TypeActivity
    {
        public InArgument<string> Text { get; set; }
    }

    public sealed class TypeSecureText : TypeActivity
    {
        public InArgument<SecureString> SecureText { get; set; }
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
    }

    public sealed class SelectItem : UiActivity
    {
        public Target Target { get; set; }
        public InArgument<string> Item { get; set; }
        public List<string> Items { get; set; } = new List<string>();
        public InArgument<bool> AlterIfDisabled { get; set; }
        public InArgument<int> DelayBefore { get; set; }
        public InArgument<int> DelayAfter { get; set; }
    }
}
