/*
 * Reads the credential asset named by in_Credential and hands its user name and password back
 * through the two output arguments. The single GetRobotCredential step is wired to this activity's
 * own arguments by their names as strings.
 */
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Security;
using UiPath.Core.Activities;

namespace Calculate_Client_Security_Hash1.Framework;

/// <summary>
/// Hands out the user name and password of the credential asset in_Credential.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Framework")]
public class GetAppCredentials : Activity
{
    /// <summary>
    /// Name of the credential asset.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<string> in_Credential { get; set; }

    [System.ComponentModel.Category("Output")]
    public OutArgument<string> out_Username { get; set; }

    /// <summary>
    /// The password comes back as a SecureString, not as plain text.
    /// </summary>
    [System.ComponentModel.Category("Output")]
    public OutArgument<SecureString> out_Password { get; set; }

    public GetAppCredentials()
    {
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation() => new Sequence
    {
        DisplayName = "Get App Credentials",
        Activities =
        {
            new GetRobotCredential
            {
                // ArgumentValue and ArgumentReference look the arguments up by name at run time.
                // Renaming a property without changing these strings breaks the binding.
                AssetName = new InArgument<string>(new ArgumentValue<string>("in_Credential")),
                Username = new OutArgument<string>(new ArgumentReference<string>("out_Username")),
                Password = new OutArgument<SecureString>(new ArgumentReference<SecureString>("out_Password")),
                DisplayName = "Get Credential"
            }
        }
    };
}
