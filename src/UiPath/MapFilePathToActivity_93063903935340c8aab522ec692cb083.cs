/*
 * Turns a workflow file path, relative to the project root, into a new instance of the compiled
 * activity type for that workflow. The one method compares the path against a fixed set of known
 * strings, one branch per file. On a match it loads the named assembly and creates the named type
 * through reflection. It returns null for any path it does not know. No state is kept between
 * calls, so each call builds a fresh object.
 */
using System;
using System.Activities;

namespace UiPath
{
	/// <summary>
	/// Static holder with no fields, so concurrent calls share nothing beyond the assemblies the
	/// runtime has already loaded.
	/// </summary>
	public static class MapFilePathToActivity_93063903935340c8aab522ec692cb083
	{
		/// <summary>
		/// Returns a new Activity for a known relativePath, or null otherwise. The path must use
		/// backslash separators and match a listed file exactly: string == is ordinal and
		/// case-sensitive, so "framework\\process.xaml" or "Framework/Process.xaml" falls through
		/// to null. A null argument also matches no branch and returns null rather than throwing.
		/// </summary>
		public static Activity MapFilePathToActivity(string relativePath)
		{
			// Each listed string is distinct, so at most one branch can match and the order of the
			// checks does not change the result.
			if (relativePath == "Main.xaml")
			{
				// CreateInstance(assemblyName, typeName) returns an ObjectHandle, and Unwrap
				// yields the created object. It throws if the assembly or type cannot be found or
				// the type has no public parameterless constructor. The cast throws
				// InvalidCastException if the object is not an Activity. This root entry's
				// assembly name has the form "...Hash1_Main", unlike the folder entries below,
				// which insert a dot before the folder.
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1_Main", "Calculate_Client_Security_Hash1.Main").Unwrap();
			}
			// Names in subfolders follow this pattern. The assembly is "Calculate Client Security
			// Hash1." plus the folder and file name joined by an underscore. The type is the
			// namespace with spaces replaced by underscores, then folder and file joined by dots.
			// For example, "Common\\SendEmail.xaml" gives the assembly "Calculate Client Security
			// Hash1.Common_SendEmail" and the type
			// "Calculate_Client_Security_Hash1.Common.SendEmail".
			if (relativePath == "Common\\SendEmail.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Common_SendEmail", "Calculate_Client_Security_Hash1.Common.SendEmail").Unwrap();
			}
			if (relativePath == "Framework\\CloseAllApplications.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_CloseAllApplications", "Calculate_Client_Security_Hash1.Framework.CloseAllApplications").Unwrap();
			}
			if (relativePath == "Framework\\GetAppCredentials.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_GetAppCredentials", "Calculate_Client_Security_Hash1.Framework.GetAppCredentials").Unwrap();
			}
			if (relativePath == "Framework\\GetTransactionData.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_GetTransactionData", "Calculate_Client_Security_Hash1.Framework.GetTransactionData").Unwrap();
			}
			if (relativePath == "Framework\\InitAllApplications.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_InitAllApplications", "Calculate_Client_Security_Hash1.Framework.InitAllApplications").Unwrap();
			}
			if (relativePath == "Framework\\InitAllSettings.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_InitAllSettings", "Calculate_Client_Security_Hash1.Framework.InitAllSettings").Unwrap();
			}
			if (relativePath == "Framework\\KillAllProcesses.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_KillAllProcesses", "Calculate_Client_Security_Hash1.Framework.KillAllProcesses").Unwrap();
			}
			// Traced example: "Framework\\Process.xaml" loads the assembly "Calculate Client
			// Security Hash1.Framework_Process" and creates
			// "Calculate_Client_Security_Hash1.Framework.Process".
			if (relativePath == "Framework\\Process.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_Process", "Calculate_Client_Security_Hash1.Framework.Process").Unwrap();
			}
			if (relativePath == "Framework\\RetryCurrentTransaction.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_RetryCurrentTransaction", "Calculate_Client_Security_Hash1.Framework.RetryCurrentTransaction").Unwrap();
			}
			if (relativePath == "Framework\\SetTransactionStatus.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_SetTransactionStatus", "Calculate_Client_Security_Hash1.Framework.SetTransactionStatus").Unwrap();
			}
			if (relativePath == "Framework\\TakeScreenshot.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Framework_TakeScreenshot", "Calculate_Client_Security_Hash1.Framework.TakeScreenshot").Unwrap();
			}
			// The file name can repeat its folder prefix. "SHA1online\\SHA1_Open.xaml" keeps
			// "SHA1_Open" whole in both the assembly suffix and the type name.
			if (relativePath == "SHA1online\\SHA1_Close.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.SHA1online_SHA1_Close", "Calculate_Client_Security_Hash1.SHA1online.SHA1_Close").Unwrap();
			}
			if (relativePath == "SHA1online\\SHA1_Open.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.SHA1online_SHA1_Open", "Calculate_Client_Security_Hash1.SHA1online.SHA1_Open").Unwrap();
			}
			if (relativePath == "SHA1online\\SHA1_ProcessHash.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.SHA1online_SHA1_ProcessHash", "Calculate_Client_Security_Hash1.SHA1online.SHA1_ProcessHash").Unwrap();
			}
			// Here the folder name also begins the file name, giving the doubled assembly suffix
			// "System1_System1_Close".
			if (relativePath == "System1\\System1_Close.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_Close", "Calculate_Client_Security_Hash1.System1.System1_Close").Unwrap();
			}
			if (relativePath == "System1\\System1_ExtractClientInformation.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_ExtractClientInformation", "Calculate_Client_Security_Hash1.System1.System1_ExtractClientInformation").Unwrap();
			}
			if (relativePath == "System1\\System1_ExtractWIsDataTable.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_ExtractWIsDataTable", "Calculate_Client_Security_Hash1.System1.System1_ExtractWIsDataTable").Unwrap();
			}
			if (relativePath == "System1\\System1_Login.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_Login", "Calculate_Client_Security_Hash1.System1.System1_Login").Unwrap();
			}
			if (relativePath == "System1\\System1_NavigateTo_Dashboard.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_NavigateTo_Dashboard", "Calculate_Client_Security_Hash1.System1.System1_NavigateTo_Dashboard").Unwrap();
			}
			if (relativePath == "System1\\System1_NavigateTo_WIDetails.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_NavigateTo_WIDetails", "Calculate_Client_Security_Hash1.System1.System1_NavigateTo_WIDetails").Unwrap();
			}
			if (relativePath == "System1\\System1_NavigateTo_WorkItems.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_NavigateTo_WorkItems", "Calculate_Client_Security_Hash1.System1.System1_NavigateTo_WorkItems").Unwrap();
			}
			if (relativePath == "System1\\System1_UpdateWorkItem.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.System1_System1_UpdateWorkItem", "Calculate_Client_Security_Hash1.System1.System1_UpdateWorkItem").Unwrap();
			}
			// Test workflow files resolve exactly like the others, under the Tests folder and
			// namespace.
			if (relativePath == "Tests\\GetTransactionDataTestCase.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Tests_GetTransactionDataTestCase", "Calculate_Client_Security_Hash1.Tests.GetTransactionDataTestCase").Unwrap();
			}
			if (relativePath == "Tests\\InitAllApplicationsTestCase.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Tests_InitAllApplicationsTestCase", "Calculate_Client_Security_Hash1.Tests.InitAllApplicationsTestCase").Unwrap();
			}
			if (relativePath == "Tests\\InitAllSettingsTestCase.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Tests_InitAllSettingsTestCase", "Calculate_Client_Security_Hash1.Tests.InitAllSettingsTestCase").Unwrap();
			}
			if (relativePath == "Tests\\MainTestCase.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Tests_MainTestCase", "Calculate_Client_Security_Hash1.Tests.MainTestCase").Unwrap();
			}
			if (relativePath == "Tests\\ProcessTestCase.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Tests_ProcessTestCase", "Calculate_Client_Security_Hash1.Tests.ProcessTestCase").Unwrap();
			}
			if (relativePath == "Tests\\WorkflowTestCaseTemplate.xaml")
			{
				return (Activity)Activator.CreateInstance("Calculate Client Security Hash1.Tests_WorkflowTestCaseTemplate", "Calculate_Client_Security_Hash1.Tests.WorkflowTestCaseTemplate").Unwrap();
			}
			// Reached for any path not listed above, including null and paths with different case
			// or separators. Callers must check for null before using the result, and a new
			// workflow file needs its own branch above this line.
			return null;
		}
	}
}
