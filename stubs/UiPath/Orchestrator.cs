// Stand-in for Orchestrator as the robot sees it (the activities GetRobotCredential, GetAsset and ShouldStop
// of the namespace UiPath.Core.Activities). Assets come from an XML file: the one that the
// environment variable ROBOT_ASSETS names, else Orchestrator.Assets.xml next to this file (copied
// to bin/). Folders are not modelled: an asset is found by name alone. "Stop" is what the robot
// host (stubs/Robot) asks for on Ctrl+C.
using System;
using System.Activities;
using System.IO;
using System.Linq;
using System.Net;
using System.Security;
using System.Xml.Linq;

namespace UiPath.Core.Activities
{
    public enum CacheStrategyEnum
    {
        None
    }

    /// <summary>Hands out the user name and password of a credential asset (<c>&lt;Credential Name= Username= Password= /&gt;</c>).</summary>
    public sealed class GetRobotCredential : CodeActivity
    {
        public const string AssetsVariable = "ROBOT_ASSETS";
        public const string AssetsFile = "Orchestrator.Assets.xml";

        public InArgument<string> AssetName { get; set; }
        public InArgument<string> FolderPath { get; set; }
        public InArgument<int> TimeoutMS { get; set; }
        public CacheStrategyEnum CacheStrategy { get; set; }
        public OutArgument<string> Username { get; set; }
        public OutArgument<SecureString> Password { get; set; }

        protected override void Execute(CodeActivityContext context)
        {
            var asset = Find("Credential", context.GetValue(AssetName));
            context.SetValue(Username, (string)asset.Attribute("Username"));
            context.SetValue(Password, new NetworkCredential("", (string)asset.Attribute("Password")).SecurePassword);
        }

        internal static XElement Find(string kind, string name)
        {
            var file = Environment.GetEnvironmentVariable(AssetsVariable);
            if (string.IsNullOrEmpty(file)) file = Path.Combine(Path.GetDirectoryName(typeof(GetRobotCredential).Assembly.Location), AssetsFile);
            return XDocument.Load(file).Root.Elements(kind).FirstOrDefault(a => (string)a.Attribute("Name") == name)
                ?? throw new InvalidOperationException("Could not find the asset '" + name + "' in " + file + ".");
        }
    }

    /// <summary>Hands out the value of a text asset (<c>&lt;Asset Name= Value= /&gt;</c>).</summary>
    public sealed class GetAsset : CodeActivity
    {
        public InArgument<string> AssetName { get; set; }
        public OutArgument<object> Value { get; set; }

        protected override void Execute(CodeActivityContext context) =>
            context.SetValue(Value, (string)GetRobotCredential.Find("Asset", context.GetValue(AssetName)).Attribute("Value"));
    }

    /// <summary>Answers whether the robot was asked to stop.</summary>
    public sealed class ShouldStop : CodeActivity<bool>
    {
        /// <summary>Set by the robot host when it is asked to stop (Ctrl+C).</summary>
        public static volatile bool StopRequested;

        protected override bool Execute(CodeActivityContext context) => StopRequested;
    }
}
