/*
 * Automates updating one work item in a web page through UiPath activities. It logs a start
 * message and attaches to an Edge browser given by io_AcmeBrowser. It clicks an on-screen image to
 * open the update view, then types in_Comment, selects in_Status, clicks the update button,
 * presses Enter and logs completion. The constructor registers what the Visual Basic expression
 * texts need, points Implementation at GetImplementation and installs the compiled expression
 * root. GetImplementation builds a new tree on each call and tags every node through Init into
 * IdRefDictionary, which it first reseeds from ConstructorIdRefDictionary.
 */
using System;
using System.Activities;
using System.Collections.Generic;
using System.ComponentModel;
using System.Reflection;
using Microsoft.VisualBasic.Activities;
using UiPath.Core;
using UiPath.Core.Activities;
using UiPath.UIAutomationNext.Activities;
using UiPath.UIAutomationNext.Enums;
namespace Calculate_Client_Security_Hash1.System1
{
    /// <summary>
    /// Browsable(true) keeps the activity visible to designers and property grids that honor this
    /// attribute, and the Category string is the group it is listed under. Neither attribute
    /// affects how the workflow runs.
    /// </summary>
    [System.ComponentModel.BrowsableAttribute(true)]
    [System.ComponentModel.CategoryAttribute("Calculate Client Security Hash1.System1")]
    public class System1_UpdateWorkItem : System.Activities.Activity
    {
        /// <summary>
        /// Whole-number id of the work item. It is read only in the application card's Url
        /// expression, where ToString appends it to a fixed update-page address, so 42 produces an
        /// address ending in 42. No range check exists, so 0 or a negative number is appended just
        /// the same.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.Int32> in_WIID { get; set; }

        /// <summary>
        /// Text for the comment box. Type Into writes it into the textarea whose id is newComment.
        /// It activates the window first and types in simulated mode, so the text goes to the
        /// element rather than through the physical keyboard. EmptyField is left unset, so whether
        /// existing text is cleared first follows the activity's default.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.String> in_Comment { get; set; }

        /// <summary>
        /// This is in/out because the attach scope reads it as the browser to attach to and also
        /// writes the attached browser back through UiBrowser.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input/Output")]
        public System.Activities.InOutArgument<UiPath.Core.Browser> io_AcmeBrowser { get; set; }

        /// <summary>
        /// Status to pick in the update form. The Select Item step evaluates this argument at run
        /// time for the item to choose. The four-entry list on that step ("---", "Open",
        /// "Rejected", "Completed") is a design-time listing, and the shown code does not check
        /// this value against it.
        /// </summary>
        [System.ComponentModel.CategoryAttribute("Input")]
        public System.Activities.InArgument<System.String> in_Status { get; set; }

        /// <summary>
        /// Runs once per instance, before any execution. The id dictionary must exist before
        /// Implementation is invoked. The namespaces, references and compiled root are attached to
        /// this instance so that the Visual Basic strings inside the built tree can be resolved
        /// against this activity's own arguments. Examples of such strings are "in_Status" and the
        /// URL concatenation.
        /// </summary>
        public System1_UpdateWorkItem()
        { 
            // Created first and never reassigned here. GetImplementation passes it to the
            // Dictionary copy constructor, which throws ArgumentNullException on null. Removing
            // this line would therefore break every build, even though no Init call happens inside
            // the constructor itself.
            ConstructorIdRefDictionary = new System.Collections.Generic.Dictionary<object, string>();
            // Namespaces that the Visual Basic expression texts may use without qualification. For
            // example, io_AcmeBrowser resolves to Browser in UiPath.Core, and ToString on the id
            // comes from System. An expression naming a type outside these namespaces would need a
            // fully qualified name, as the LogLevel expressions already use.
            System.Activities.Expressions.TextExpression.SetNamespacesForImplementation(this, new System.Collections.Generic.List<string>{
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
                "UiPath.UIAutomationCore.Contracts",
                "System.Linq.Expressions",
                "System.Runtime.Serialization",
                "UiPath.UIAutomationNext.Activities",
                "UiPath.Shared.Activities",
                "UiPath.Platform.ObjectLibrary"
            });
            // Assemblies searched when those expression texts are resolved to types and members.
            // This list pairs with the namespace list above: a namespace is only usable in an
            // expression if one of these assemblies defines it. Each entry gives a simple name
            // only, with no version.
            System.Activities.Expressions.TextExpression.SetReferencesForImplementation(this, new System.Collections.Generic.List<System.Activities.Expressions.AssemblyReference>{
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("Microsoft.VisualBasic")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("mscorlib")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel.TypeConverter")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Core")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Data")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Data.Common")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Data.DataSetExtensions")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Drawing")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Common")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Drawing.Primitives")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Linq")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.ObjectModel")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Private.CoreLib")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Xaml")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Xml")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Xml.Linq")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.UiAutomation.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.Studio.Constants")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Reflection.DispatchProxy")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Reflection.TypeExtensions")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Reflection.Metadata")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationCore")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.Design")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.System.Activities.ViewModels")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.Workflow")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities.Design")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("NPOI")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Memory.Data")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Console")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Configuration.ConfigurationManager")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Security.Permissions")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.ComponentModel")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Memory")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Private.Uri")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Linq.Expressions")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Private.ServiceModel")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Formatters")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Private.DataContractSerialization")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("System.Runtime.Serialization.Primitives")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.UIAutomationNext.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.Testing.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.OCR.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.Mail.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.Excel.Activities")},
                new System.Activities.Expressions.AssemblyReference{ AssemblyName = new System.Reflection.AssemblyName("UiPath.Platform")}
            });
            // Implementation is a Func<Activity>, which the workflow runtime invokes when it needs
            // this activity's body rather than at construction. Assigning the method group here
            // means no node of the tree exists until then, so the ids and the URL expression are
            // produced lazily.
            this.Implementation = GetImplementation;
            // Ties this instance to the expression class in Namespace_c806, so the expression
            // texts in the tree are served by compiled code matched to them instead of being
            // parsed at run time. Editing an expression string below without matching code in that
            // class can leave it without a compiled counterpart.
            System.Activities.Expressions.CompiledExpressionInvoker.SetCompiledExpressionRootForImplementation(this, new Namespace_c806.System1_UpdateWorkItem_Expressions(this));
        }

        /// <summary>
        /// Builds the body as an outer Sequence: start log, then the browser attach scope, then the
        /// end log. Inside the scope, Get Active Window wraps a Sequence that clicks the image and
        /// then opens the application card. The card's own Sequence runs Type Into, Select Item,
        /// Click and Send Hotkey in that order. Each node's initializer finishes before Init wraps
        /// it, so inner nodes are recorded before the nodes that enclose them.
        /// </summary>
        private System.Activities.Activity GetImplementation()
        { 
            // Reseeds the per-build dictionary from the constructor's entries before any Init
            // call. Without it, Init would throw NullReferenceException on the first build,
            // because the property would still be null. Replacing the dictionary rather than
            // reusing it also keeps entries from an earlier tree from piling up across repeated
            // builds.
            IdRefDictionary = new System.Collections.Generic.Dictionary<object, string>(ConstructorIdRefDictionary);
            // Start marker at Info level. Its message is a quoted Visual Basic string literal, so
            // the escaped inner quotes are required; without them the text would be parsed as an
            // expression. It is built ahead of the returned Sequence and placed first in it, so it
            // runs before the browser scope.
            var logMessage_1 = (UiPath.Core.Activities.LogMessage)Init(new UiPath.Core.Activities.LogMessage {
              Message = new InArgument<object>((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"System1_UpdateWorkItem yapılıyor...\""))),
              Level = new InArgument<UiPath.Core.Activities.LogLevel>((System.Activities.Activity<UiPath.Core.Activities.LogLevel>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Activities.LogLevel>("UiPath.Core.Activities.LogLevel.Info"))),
              DisplayName = "Log Message"
            }, "LogMessage_1");
            // Attaches to Edge using the browser held in io_AcmeBrowser, with Selector left null
            // so the Browser argument identifies it. The image click uses accuracy 0.8 and scaling
            // factor 1.25, clicking once with the left button at the image center inside the
            // work-items list window. The application card then attaches in SingleWindow mode to
            // the window named WI-Update, with CloseMode Never and Simulate interaction. There
            // Select Item targets a BUTTON, the update button gets a simulated click, and Enter is
            // sent with Activate set and no selector.
            var browserScope = (UiPath.Core.Activities.BrowserScope)Init(new UiPath.Core.Activities.BrowserScope {
              Selector = null,
              BrowserType = new InArgument<UiPath.Core.BrowserType>
              {
                Expression = new System.Activities.Expressions.Literal<UiPath.Core.BrowserType>
                {
                  Value = UiPath.Core.BrowserType.Edge,
                  Result = null,
                  DisplayName = "Literal<BrowserType>"
                },
                EvaluationOrder = -1
              },
              UiBrowser = new OutArgument<UiPath.Core.Browser>
              {
                Expression = ((System.Activities.Activity<System.Activities.Location<UiPath.Core.Browser>>)(new Microsoft.VisualBasic.Activities.VisualBasicReference<UiPath.Core.Browser> {
                  ExpressionText = "io_AcmeBrowser",
                  Result = null,
                  DisplayName = "VisualBasicReference<Browser>"
                })),
                EvaluationOrder = -1
              },
              SearchScope = null,
              Browser = new InArgument<Browser>(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Browser>("io_AcmeBrowser")),
              Reference = null,
              TimeoutMS = null,
              ContentHash = null,
              Body = new System.Activities.ActivityAction<System.Object>
              {
                Argument = new System.Activities.DelegateInArgument<System.Object> { Name = "ContextTarget" },
                DisplayName = "ActivityAction`1",
                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence {
                  Activities =
                  {
                    (System.Activities.Activity)(Init(new UiPath.Core.Activities.GetActiveWindow {
                      ApplicationWindow = null,
                      Body = new System.Activities.ActivityAction<System.Object>
                      {
                        Argument = new System.Activities.DelegateInArgument<System.Object> { Name = "ContextTarget" },
                        DisplayName = "ActivityAction`1",
                        Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence {
                          Activities =
                          {
                            (System.Activities.Activity)(Init(new UiPath.Core.Activities.ClickImage {
                              Image = new UiPath.Core.Activities.ImageTarget
                              {
                                Accuracy = new InArgument<double>
                                {
                                  Expression = new System.Activities.Expressions.Literal<double>
                                  {
                                    Value = 0.8d,
                                    Result = null,
                                    DisplayName = "Literal<Double>"
                                  },
                                  EvaluationOrder = -1
                                },
                                TargetImageBase64 = "iVBORw0KGgoAAAANSUhEUgAAAK4AAAAYCAYAAABjn8aGAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAAfySURBVHhe7VrPa9tKEH7/ky8+GEMg9OCLfaggIHKoCzWBmhJRqHkQBEEYTCC4BBMwgeJAcQg+BBWiHIqg4BJceOgQDAGRgwjk35g3s7uyV+uVfyRu3gvV4YN4V7s7M/vt7Mxs/np4eIAMGV4aMuJmeJHIiJvhRWKtxI2u++C8r4J14kN4r/8mQ4Z1YG3Eja67UCvkIJfjqDS9jLwZfhvWQ9xwAA2JtBl5M/xuPJ24NwGMkZzBlxrkFeISrPNQO85vUr8DvqaP4bvDxjvfNX2PwPi0Nn+9NNx40G72YazrWwWoD9nH/hal9uVyNriR0vcQgbuHfQWU/UlOYAy9dzjPu96KuujHjS/b4JyNpe+eF08ibhwe5Hd6EKSQ96UTl8m58mZrELlgoz75A3+mb/i5hMTMo+3yGn2H0C6hDHsuRIn2VbFO4vrgoC610xdIXDWm1ZG38mnA2nTj/zjiPoQw2MW5trowSrSPoLuVg9LnLiNo6fNQ6kMEPaiiHdIcwPLIiCt5WtyEEA2/TSRMkteYQ1rCysRlv2vQux5Bb8+EIvblNipQP/RYqJIYO8br/X1FfGOCfR5AMEPcCEZnDtRfb04OWrFcBft0JDyb2DDRR5hs1H0Iw1MbzFd51p5/ZYJ1pJFDQfClit9bMAil9pse1ISn9Zs4n0Ls8NzCMaj3jWgLh9Bv1qGyEctcxys7lpkg5G664B9yOxXLDrihhoB3PrRe45plDFHG8XgVyjgmL1+bQ5Ltfgze4TKyoa2u2lAT9iuaNu4rhlD3AfRxbzfJIRY2oabbW4GViZskbQhesyIpMSWvbqyMxxG3BJVyHopv29C/9KB/hEZia0ox6O0ALFJ8owrtMw+8sw5Yrw2o7RiJ9UZdE38XodrsgYtzeWddaGyTIfPCu0UQ+B50PuBcWw5bzw8oPh1D/0MRDWsgWfvgMTksMJhNFuj+sw0lJRzgxOSxbfTNxr8lIiASZEaiOWWUp2CCc+ri2n3o7Brs4FWafvLAYehR3G6h3C70Tn0IVQIiSXo7OPdGHfoBX0sPZVwUgH/ZgTquaeyT/j4EFJdHPrTpEKDduWy4brPKDs6MbOUKklt8h/tTJ51KFjR2imD83cX9wLH7JtPLPAkUeThWIu4i0hLmhQcyHkfcWXLQZlNsaF/ypGd4SPEibr68GXceOBQnTtYbQmdrUzKoQOSBTaTH9rhNDRWiS1rPhM61GBPjVxdMSQ4t7pF4OL/RHYk2kXjtDpBY+DvEQ4c6TsMCHt/G4QPTjYitEG10TIfQhO4/9FuQI9cA907+TiIgeTZ2+GbnmoVCXIbZUCE4QRkKeADl2wTB90eVLbkuP7Co574n7QcPoXKyU5KwNHHXSVrC44irSV4EGXjSI5TVJDKjbtLj6iEMK41Xievt4+/NBnTJSyfAvZBM+lkoRBWyTwmgrC+FEXOTtNs+94DsQOiIRojbO+gJae+qgkyLoJtPJS567zf4zdsWDFS7YDhmTL4Vc71B5zOZCxHv9ZXUhmC2ntGDYynirpu0hMcRN3mNcsiG5QaderQp+JWsrHcfQXgzwqsPr6YjB6xtEe9KxkoSV6wldNYixUPEGH/lsbZHtmKhgwHdX9N+dsBE6Yt7orhElq5b3McPjY5oBFX2PNS+Tj1mOnTzqcQV688Bdywpsql7LaA6DRkLiRuTlk7qukhLWEjcqxWJywiTvrmcBNP1gvMGi0uZDpjkGVt1sI/aYJPHloylJW6KMZcChhSGICsjaakNQ7lfIrN/gDHj5CCsibgYm7e+j9Hz49wFTBRv5W900M2XQtzmvNuGkCLbuok7IS0JhQmBhZk6+1vCY0hL4Fd3NTXGmulnypWg/TP5XXzd8jhwyVBBXK2lPZQ9UfAX4yVjJY0nrnrtQ8Gy4Fd+7euIlcfyTWWzhT7Wuc9kmRJ1cahQ/UKJzALixu03fX6L6uZLYBniCrvNlPpUPAtxed2xfoxxynGdTazisaRl+EGehcjjaspZLti0SWX08nGbUC4ZwOPVe2bh9Y6E/sF/j47ocClJR5yNx8SNDaXEVA/XHUyw8DvJWKrxeHKGm8ZIIo0NKB4tYhas84hJsEqBbbMHidmXNH448p8amKglD+r85KwiEsYliYugsiU5A+dqTkK5FHFFcqaZK8Kbs1TYRD0p4XwW4vrQoqyTrmYxsYwnkZYhQsG4B2d10P0WtA5aYMf1V3alSUaYyJAHY7fDy2GHarkFEZM0LrdcdKFBZRo2Nva4SsmMlW5qsFkoQpFqkJKx2KsWZsUOfsfKYXEZieRgpRuU48SGKo0r4/yJTF4PHm+TPEpNV+6nlzT1mXeVctjMhmva79GL03zlFvipN4huPuH9TSoTinLYxDkUoXpIZTK06YFaJnwO4o7xKsGNZkkEJTG3Ibg2CbYO0saIILjogPVWkJWA8Wb1Ywc8NZaNlbsYQkeQmwhvnw5n/5EnHLJHiriQbe71wD1OPkBE1z2w42QMvzHet8H9FYrnVxu8eCODAdhmka09ea6lQvuRNXmAYDLjGkMNCbWIi/gpmxK/lmnDAs0DRPsikL5bgbiIyG+xWnhFfbGbQD8uOLfBZDLkoeWL9rtRQrb8K0N5IHoO4orJKrYLAWXeF7jR5jpJuyJSlMvwZyKVuLxsMz051Y8OtE4WP2v+NmTEzSAh3eOK8CD6r4iqIiNuBglzkrP/GTLiZpDwcoibIcMED/AvtIohwp1mDcoAAAAASUVORK5CYII=",
                                Profile = new InArgument<ImageFindProfile>
                                {
                                  Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.ImageFindProfile>
                                  {
                                    Value = UiPath.Core.Activities.ImageFindProfile.Basic,
                                    Result = null,
                                    DisplayName = "Literal<ImageFindProfile>"
                                  },
                                  EvaluationOrder = -1
                                },
                                InitialScalingFactor = 1.25d
                              },
                              CursorPosition = new UiPath.Core.Activities.CursorPosition {
                                OffsetX = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                OffsetY = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                Position = UiPath.Core.Position.Center
                              },
                              ClickType = new InArgument<UiPath.Core.ClickType>
                              {
                                Expression = new System.Activities.Expressions.Literal<UiPath.Core.ClickType>
                                {
                                  Value = UiPath.Core.ClickType.CLICK_SINGLE,
                                  Result = null,
                                  DisplayName = "Literal<ClickType>"
                                },
                                EvaluationOrder = -1
                              },
                              MouseButton = new InArgument<UiPath.Core.MouseButton>
                              {
                                Expression = new System.Activities.Expressions.Literal<UiPath.Core.MouseButton>
                                {
                                  Value = UiPath.Core.MouseButton.BTN_LEFT,
                                  Result = null,
                                  DisplayName = "Literal<MouseButton>"
                                },
                                EvaluationOrder = -1
                              },
                              KeyModifiers = new InArgument<UiPath.Core.Activities.KeyModifiers>
                              {
                                Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.KeyModifiers>
                                {
                                  Value = UiPath.Core.Activities.KeyModifiers.None,
                                  Result = null,
                                  DisplayName = "Literal<KeyModifiers>"
                                },
                                EvaluationOrder = -1
                              },
                              DelayMS = null,
                              DelayBefore = null,
                              SendWindowMessages = null,
                              ContinueOnError = null,
                              Target = new UiPath.Core.Activities.Target
                              {
                                Selector = new InArgument<String>
                                {
                                  Expression = new System.Activities.Expressions.Literal<String>
                                  {
                                    Value = "<html app='msedge.exe' title='ACME System 1 - Work Items' />",
                                    Result = null,
                                    DisplayName = "Literal<String>"
                                  },
                                  EvaluationOrder = -1
                                },
                                TimeoutMS = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                WaitForReady = new InArgument<UiPath.Core.WaitForReady> { Expression = null, EvaluationOrder = -1 },
                                Id = System.Guid.Parse("81344bf7-81c7-4f7c-abef-c3e8204ca735")
                              },
                              DisplayName = "Click Image 'Update Work Item'"
                            }, "ClickImage_1")),
                            (System.Activities.Activity)(Init(new UiPath.UIAutomationNext.Activities.NApplicationCard {
                              TargetApp = new UiPath.UIAutomationNext.TargetApp
                              {
                                Selector = new InArgument<System.String>
                                {
                                  Expression = new System.Activities.Expressions.Literal<string>
                                  {
                                    Value = "<html app='msedge.exe' htmlwindowname='WI-Update' title='ACME System 1' />",
                                    Result = null,
                                    DisplayName = "Literal<String>"
                                  },
                                  EvaluationOrder = -1
                                },
                                Url = new InArgument<string>((System.Activities.Activity<string>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<string>(@"""https://acme-test.uipath.com/work-items/update/"" + in_WIID.ToString"))),
                                BrowserType = UiPath.UIAutomationNext.Enums.NBrowserType.Edge,
                                InformativeScreenshot = "91458525dd8499884407cdea396bad94.jpg",
                                IconBase64 = "iVBORw0KGgoAAAANSUhEUgAAABAAAAAQCAYAAAAf8/9hAAAAAXNSR0IArs4c6QAAAARnQU1BAACxjwv8YQUAAAAJcEhZcwAADsMAAA7DAcdvqGQAAABuSURBVDhPY0AC8UD8Hoj/Y8H9QEwQ3AdiBQgTBYAMWADE88E8PACkEBuAiRM0hJABIIDXEHwGCECYYIDTEFwGNAAxSA4dYwCsgjjAqAHD1wBQTsSWmdABSA0o42GABCAGSYBMx4dBFoHUAgEDAwBN0Tbbkk+sUQAAAABJRU5ErkJggg==",
                                Title = "ACME System 1",
                                IsExactTitleEnabled = false,
                                Area = new System.Drawing.Rectangle{ X=2696, Y=31, Width=1002, Height=838}
                              },
                              AttachMode = UiPath.UIAutomationNext.Enums.NAppAttachMode.SingleWindow,
                              OpenMode = null,
                              CloseMode = new InArgument<UiPath.UIAutomationNext.Enums.NAppCloseMode>
                              {
                                Expression = new System.Activities.Expressions.Literal<UiPath.UIAutomationNext.Enums.NAppCloseMode>
                                {
                                  Value = UiPath.UIAutomationNext.Enums.NAppCloseMode.Never,
                                  Result = null,
                                  DisplayName = "Literal<NAppCloseMode>"
                                },
                                EvaluationOrder = -1
                              },
                              WindowResize = UiPath.UIAutomationNext.Enums.NWindowResize.None,
                              UserDataFolderMode = null,
                              UserDataFolderPath = null,
                              IsIncognito = null,
                              WebDriverMode = null,
                              Version = UiPath.UIAutomationNext.Enums.NApplicationCardVersion.V2,
                              IsCVEnabled = default(System.Nullable<System.Boolean>),
                              ScopeGuid = "d94bded8-5c4e-485b-ae4a-6f6c71c01d07",
                              ConnectionId = null,
                              ConnectionName = null,
                              IsAuthenticationRequired = false,
                              ContinueOnError = null,
                              Timeout = null,
                              InUiElement = null,
                              OutUiElement = null,
                              Body = new System.Activities.ActivityAction<System.Object>
                              {
                                Argument = new System.Activities.DelegateInArgument<System.Object> { Name = "WSSessionData" },
                                DisplayName = "ActivityAction`1",
                                Handler = (System.Activities.Activity)Init(new System.Activities.Statements.Sequence {
                                  Activities =
                                  {
                                    (System.Activities.Activity)(Init(new UiPath.Core.Activities.TypeInto {
                                      Text = new InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<String>("in_Comment"))),
                                      DeselectAfter = null,
                                      Activate = new InArgument<System.Boolean>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<System.Boolean>
                                        {
                                          Value = true,
                                          Result = null,
                                          DisplayName = "Literal<Boolean>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      SimulateType = new InArgument<System.Boolean>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<System.Boolean>
                                        {
                                          Value = true,
                                          Result = null,
                                          DisplayName = "Literal<Boolean>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      SendWindowMessages = null,
                                      AlterIfDisabled = null,
                                      DelayMS = null,
                                      DelayBefore = null,
                                      DelayBetweenKeys = null,
                                      ClickBeforeTyping = null,
                                      EmptyField = null,
                                      ContinueOnError = null,
                                      Target = new UiPath.Core.Activities.Target
                                      {
                                        Selector = new InArgument<String>
                                        {
                                          Expression = new System.Activities.Expressions.Literal<String>
                                          {
                                            Value = "<html app='msedge.exe' title='ACME System 1' /><webctrl id='newComment' tag='TEXTAREA' />",
                                            Result = null,
                                            DisplayName = "Literal<String>"
                                          },
                                          EvaluationOrder = -1
                                        },
                                        TimeoutMS = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                        WaitForReady = new InArgument<UiPath.Core.WaitForReady> { Expression = null, EvaluationOrder = -1 },
                                        InformativeScreenshot = "b9c35cd5fde6a73114e41a66d0ea8622",
                                        Id = System.Guid.Parse("14f6606a-2a8d-4944-a607-40c92b12ee39")
                                      },
                                      DisplayName = "Type Into 'TEXTAREA  newComment'"
                                    }, "TypeInto_1")),
                                    (System.Activities.Activity)(Init(new UiPath.Core.Activities.SelectItem {
                                      Item = new InArgument<System.String>((System.Activities.Activity<System.String>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<String>("in_Status"))),
                                      Items = new System.Collections.Generic.List<string>{
                                        "---",
                                        "Open",
                                        "Rejected",
                                        "Completed"
                                      },
                                      DelayBefore = null,
                                      DelayAfter = null,
                                      AlterIfDisabled = null,
                                      ContinueOnError = null,
                                      Target = new UiPath.Core.Activities.Target
                                      {
                                        Selector = new InArgument<System.String>
                                        {
                                          Expression = new System.Activities.Expressions.Literal<string>
                                          {
                                            Value = "<html app='msedge.exe' htmlwindowname='WI-Update' title='ACME System 1' /><webctrl tag='BUTTON' />",
                                            Result = null,
                                            DisplayName = "Literal<String>"
                                          },
                                          EvaluationOrder = -1
                                        },
                                        TimeoutMS = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                        WaitForReady = new InArgument<UiPath.Core.WaitForReady> { Expression = null, EvaluationOrder = -1 },
                                        InformativeScreenshot = "bc956a252e2401c4cc2ebc6d7be6a8a4",
                                        Id = System.Guid.Parse("8f7a1947-ae68-47e6-bef3-de43e5221a07")
                                      },
                                      DisplayName = "Select Item 'Status'"
                                    }, "SelectItem_1")),
                                    (System.Activities.Activity)(Init(new UiPath.Core.Activities.Click {
                                      KeyModifiers = new InArgument<UiPath.Core.Activities.KeyModifiers>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.KeyModifiers>
                                        {
                                          Value = UiPath.Core.Activities.KeyModifiers.None,
                                          Result = null,
                                          DisplayName = "Literal<KeyModifiers>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      SimulateClick = new InArgument<System.Boolean>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<System.Boolean>
                                        {
                                          Value = true,
                                          Result = null,
                                          DisplayName = "Literal<Boolean>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      SendWindowMessages = null,
                                      CursorMotionType = null,
                                      CursorPosition = new UiPath.Core.Activities.CursorPosition {
                                        OffsetX = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                        OffsetY = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                        Position = UiPath.Core.Position.Center
                                      },
                                      ClickType = new InArgument<UiPath.Core.ClickType>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<UiPath.Core.ClickType>
                                        {
                                          Value = UiPath.Core.ClickType.CLICK_SINGLE,
                                          Result = null,
                                          DisplayName = "Literal<ClickType>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      MouseButton = new InArgument<UiPath.Core.MouseButton>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<UiPath.Core.MouseButton>
                                        {
                                          Value = UiPath.Core.MouseButton.BTN_LEFT,
                                          Result = null,
                                          DisplayName = "Literal<MouseButton>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      DelayMS = null,
                                      DelayBefore = null,
                                      AlterIfDisabled = null,
                                      UnblockInput = null,
                                      ContinueOnError = null,
                                      Target = new UiPath.Core.Activities.Target
                                      {
                                        Selector = new InArgument<String>
                                        {
                                          Expression = new System.Activities.Expressions.Literal<String>
                                          {
                                            Value = "<html app='msedge.exe' title='ACME System 1' /><webctrl id='buttonUpdate' tag='BUTTON' />",
                                            Result = null,
                                            DisplayName = "Literal<String>"
                                          },
                                          EvaluationOrder = -1
                                        },
                                        TimeoutMS = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                        WaitForReady = new InArgument<UiPath.Core.WaitForReady> { Expression = null, EvaluationOrder = -1 },
                                        InformativeScreenshot = "1569749d2ee8ce8f3ca89e2cea121968",
                                        Id = System.Guid.Parse("e9bd82f0-64cb-4bc8-a95b-7c2f6860abd7")
                                      },
                                      DisplayName = "Click 'BUTTON  buttonUpdate'"
                                    }, "Click_2")),
                                    (System.Activities.Activity)(Init(new UiPath.Core.Activities.SendHotkey {
                                      KeyModifiers = new InArgument<UiPath.Core.Activities.KeyModifiers>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<UiPath.Core.Activities.KeyModifiers>
                                        {
                                          Value = UiPath.Core.Activities.KeyModifiers.None,
                                          Result = null,
                                          DisplayName = "Literal<KeyModifiers>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      Key = new InArgument<string>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<string>
                                        {
                                          Value = "enter",
                                          Result = null,
                                          DisplayName = "Literal<String>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      SpecialKey = new InArgument<System.Boolean>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<System.Boolean>
                                        {
                                          Value = true,
                                          Result = null,
                                          DisplayName = "Literal<Boolean>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      SendWindowMessages = null,
                                      DelayMS = null,
                                      DelayBefore = null,
                                      DelayBetweenKeys = null,
                                      ClickBeforeTyping = null,
                                      EmptyField = null,
                                      ContinueOnError = null,
                                      Activate = new InArgument<System.Boolean>
                                      {
                                        Expression = new System.Activities.Expressions.Literal<System.Boolean>
                                        {
                                          Value = true,
                                          Result = null,
                                          DisplayName = "Literal<Boolean>"
                                        },
                                        EvaluationOrder = -1
                                      },
                                      Target = new UiPath.Core.Activities.Target
                                      {
                                        TimeoutMS = new InArgument<Int32> { Expression = null, EvaluationOrder = -1 },
                                        WaitForReady = new InArgument<UiPath.Core.WaitForReady> { Expression = null, EvaluationOrder = -1 },
                                        Id = System.Guid.Parse("adf4a7c3-3a45-4ffe-995c-97f20617ea87")
                                      },
                                      DisplayName = "Send Hotkey"
                                    }, "SendHotkey_1"))
                                  },
                                  DisplayName = "Do"
                                }, "Sequence_4")
                              },
                              InteractionMode = UiPath.UIAutomationNext.Enums.NInteractionMode.Simulate,
                              OCREngine = null,
                              DisplayName = "Use Browser Edge: ACME System 1"
                            }, "NApplicationCard_1"))
                          },
                          DisplayName = "Do"
                        }, "Sequence_3")
                      },
                      InformativeScreenshot = null,
                      ContinueOnError = null,
                      DisplayName = "Get Active Window"
                    }, "GetActiveWindow_1"))
                  },
                  DisplayName = "Do"
                }, "Sequence_2")
              },
              InformativeScreenshot = null,
              ContinueOnError = null,
              DisplayName = "Attach Browser 'msedge.exe ACME System 1'"
            }, "BrowserScope_1");
            // Order matters here. The first log marks the start, browserScope does all the UI work,
            // and the last log marks success. A failure inside browserScope ends the run before the
            // closing log. Each call returns a freshly built tree. Nothing is cached between calls.
            return (System.Activities.Statements.Sequence)Init(new System.Activities.Statements.Sequence {
              Activities =
              {
                logMessage_1,
                browserScope,
                (System.Activities.Activity)(Init(new UiPath.Core.Activities.LogMessage {
                  Message = new InArgument<object>((System.Activities.Activity<object>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<object>("\"System1_UpdateWorkItem yapıldı.\""))),
                  Level = new InArgument<UiPath.Core.Activities.LogLevel>((System.Activities.Activity<UiPath.Core.Activities.LogLevel>)(new Microsoft.VisualBasic.Activities.VisualBasicValue<UiPath.Core.Activities.LogLevel>("UiPath.Core.Activities.LogLevel.Info"))),
                  DisplayName = "Log Message"
                }, "LogMessage_2")),
              },
              DisplayName = "System1_UpdateWorkItem"
            }, "Sequence_1");
        }
        /// <summary>
        /// Holds entries registered during construction through InitFromConstructor, each keyed by
        /// node object with its id string. It seeds IdRefDictionary on every build. The constructor
        /// here adds none, so each build starts from an empty copy unless other code in the
        /// assembly fills it through the internal setter.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> ConstructorIdRefDictionary { get; set; }

        /// <summary>
        /// Records a node with its id in ConstructorIdRefDictionary and hands the same object back.
        /// Returning the node lets the call wrap an object initializer inline and be cast at the
        /// call site.
        /// </summary>
        private object InitFromConstructor(object node, string idRef)
        {
            // Add is used rather than the indexer, so registering a node twice throws
            // ArgumentException instead of overwriting its id. A null node throws
            // ArgumentNullException.
            ConstructorIdRefDictionary.Add(node, idRef);
            return node;
        }

        /// <summary>
        /// Maps each node of the most recently built tree to its id; for example, the Type Into
        /// node maps to "TypeInto_1". It is replaced, not cleared, on every GetImplementation call,
        /// so code holding the previous instance keeps seeing the earlier tree's nodes.
        /// </summary>
        internal System.Collections.Generic.Dictionary<object, string> IdRefDictionary { get; set; }

        /// <summary>
        /// Works like InitFromConstructor but writes to the per-build dictionary. Every node that
        /// carries an id in GetImplementation goes through it, and the cast at each call site
        /// depends on it returning the very object it was given.
        /// </summary>
        private object Init(object node, string idRef)
        {
            // A node passed twice, or a null node, throws here instead of silently replacing an
            // id. The id strings themselves are not checked for uniqueness. In this tree they
            // differ by suffix, such as "Sequence_1" through "Sequence_4", and "Click_2" is the
            // only Click id.
            IdRefDictionary.Add(node, idRef);
            return node;
        }
    }
}
