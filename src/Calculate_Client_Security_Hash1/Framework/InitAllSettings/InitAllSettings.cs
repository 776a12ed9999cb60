using System;
using System.Activities;
using System.Activities.Expressions;
using System.Activities.Statements;
using System.Collections;
using System.Collections.Generic;
using System.Data;
using UiPath.Excel.Activities;

namespace Calculate_Client_Security_Hash1.Framework;

/// <summary>
/// Reads the sheets in_ConfigSheets of the workbook in_ConfigFile (columns Name and Value, a header
/// row) into one dictionary: each row's Value under its Name. A later row or sheet with the same
/// Name wins; a row without a Name is left out. Then each Orchestrator asset that the sheet Assets
/// lists (columns Name and Asset) is read into the dictionary under its Name.
/// </summary>
[System.ComponentModel.Browsable(true)]
[System.ComponentModel.Category("Calculate Client Security Hash1.Framework")]
public class InitAllSettings : Activity
{
    /// <summary>
    /// Path of the configuration workbook, relative to the folder the robot runs in; Data\Config.xlsx
    /// when the caller passes nothing.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<string> in_ConfigFile { get; set; }

    /// <summary>
    /// Names of the sheets to read, in order (Settings and Constants when the caller passes nothing).
    /// A sheet that the workbook lacks fails the run.
    /// </summary>
    [System.ComponentModel.Category("Input")]
    public InArgument<string[]> in_ConfigSheets { get; set; }

    /// <summary>
    /// A new dictionary: Name → Value of every row of the sheets read.
    /// </summary>
    [System.ComponentModel.Category("Output")]
    public OutArgument<Dictionary<string, object>> out_Config { get; set; }

    /// <summary>
    /// The value of the last asset that the sheet Assets lists.
    /// </summary>
    [System.ComponentModel.Category("Output")]
    public OutArgument<object> out_AssetValue { get; set; }

    public InitAllSettings()
    {
        in_ConfigFile = new InArgument<string>(new Literal<string>("Data\\Config.xlsx"));
        in_ConfigSheets = new InArgument<string[]>(new Literal<string[]>(new[] { "Settings", "Constants" }));
        // Assigning the delegate means the activity tree is built when the runtime asks for it.
        Implementation = BuildImplementation;
    }

    private Activity BuildImplementation()
    {
        var config = new Variable<Dictionary<string, object>>("config");
        var sheet = new DelegateInArgument<string>("sheet");
        var settings = new Variable<DataTable>("settings");
        var assets = new Variable<DataTable>("assets");
        var asset = new DelegateInArgument<DataRow>("asset");
        var assetValue = new Variable<object>("assetValue");

        return new Sequence
        {
            DisplayName = "Initialize All Settings",
            Variables = { config, assets },
            Activities =
            {
                new Assign
                {
                    To = new OutArgument<Dictionary<string, object>>(config),
                    Value = new InArgument<Dictionary<string, object>>(ctx => new Dictionary<string, object>()),
                    DisplayName = "Assign config"
                },
                new UiPath.Core.Activities.ForEach<string>
                {
                    Values = new InArgument<IEnumerable>(new ArgumentValue<IEnumerable>("in_ConfigSheets")),
                    Body = new ActivityAction<string>
                    {
                        Argument = sheet,
                        Handler = new Sequence
                        {
                            DisplayName = "Read the sheet",
                            Variables = { settings },
                            Activities =
                            {
                                new ReadRange
                                {
                                    WorkbookPath = new InArgument<string>(new ArgumentValue<string>("in_ConfigFile")),
                                    SheetName = new InArgument<string>(sheet),
                                    AddHeaders = true,
                                    DataTable = new OutArgument<DataTable>(settings),
                                    DisplayName = "Read Range"
                                },
                                new Assign
                                {
                                    // Fills the same dictionary: each row's Value under its trimmed Name.
                                    To = new OutArgument<Dictionary<string, object>>(config),
                                    Value = new InArgument<Dictionary<string, object>>(ctx =>
                                    {
                                        var filled = config.Get(ctx);
                                        foreach (DataRow row in settings.Get(ctx).Rows)
                                        {
                                            var name = row["Name"].ToString().Trim();
                                            if (name.Length > 0) filled[name] = row["Value"];
                                        }
                                        return filled;
                                    }),
                                    DisplayName = "Add the rows to config"
                                }
                            }
                        }
                    },
                    DisplayName = "For each sheet"
                },
                new ReadRange
                {
                    WorkbookPath = new InArgument<string>(new ArgumentValue<string>("in_ConfigFile")),
                    SheetName = new InArgument<string>("Assets"),
                    AddHeaders = true,
                    DataTable = new OutArgument<DataTable>(assets),
                    DisplayName = "Read Range Assets"
                },
                new UiPath.Core.Activities.ForEach<DataRow>
                {
                    Values = new InArgument<IEnumerable>(ctx => assets.Get(ctx).Rows),
                    Body = new ActivityAction<DataRow>
                    {
                        Argument = asset,
                        Handler = new Sequence
                        {
                            DisplayName = "Get the asset",
                            Variables = { assetValue },
                            Activities =
                            {
                                new UiPath.Core.Activities.GetAsset
                                {
                                    AssetName = new InArgument<string>(ctx => asset.Get(ctx)["Asset"].ToString()),
                                    Value = new OutArgument<object>(assetValue),
                                    DisplayName = "Get Asset"
                                },
                                new Assign
                                {
                                    To = new OutArgument<object>(new ArgumentReference<object>("out_AssetValue")),
                                    Value = new InArgument<object>(ctx => config.Get(ctx)[asset.Get(ctx)["Name"].ToString()] = assetValue.Get(ctx)),
                                    DisplayName = "Add the asset to config"
                                }
                            }
                        }
                    },
                    DisplayName = "For each asset"
                },
                new Assign
                {
                    To = new OutArgument<Dictionary<string, object>>(new ArgumentReference<Dictionary<string, object>>("out_Config")),
                    Value = new InArgument<Dictionary<string, object>>(ctx => config.Get(ctx)),
                    DisplayName = "Assign out_Config"
                }
            }
        };
    }
}
