// Stand-in for the UiPath activity library of the namespace UiPath.Core: the browser handle, the
// enums that the UI activities take, and the business and selector exceptions. Only what the
// project names.
using System;

namespace UiPath.Core
{
    /// <summary>A handle to a browser window of the stand-in desktop (stubs/UiPath/Desktop.cs).</summary>
    public class Browser
    {
        public Browser(StandIn.Window window) { Window = window; }
        public StandIn.Window Window { get; }
        public override string ToString() => "Browser " + Window;
    }

    public enum BrowserType
    {
        Edge = 6
    }

    public enum WaitForReady
    {
        // The workflows leave it unset (an empty argument), so no value is named.
    }

    public enum ClickType
    {
        CLICK_SINGLE,
        Single = CLICK_SINGLE
    }

    public enum MouseButton
    {
        BTN_LEFT,
        Left = BTN_LEFT
    }

    public enum Position
    {
        Center
    }

    /// <summary>A UI element that a selector names is not there (a real robot's selector timeout).</summary>
    public class SelectorNotFoundException : Exception
    {
        public SelectorNotFoundException(string message) : base(message) { }
    }

    /// <summary>An exception that marks a business outcome (e.g. rejected credentials), not a fault.</summary>
    public class BusinessRuleException : Exception
    {
        public BusinessRuleException(string message) : base(message) { }
    }
}
