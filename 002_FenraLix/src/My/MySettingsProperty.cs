/*
 * Gives static access to MySettings.Default through the Settings property, under the My.Settings
 * help keyword.
 */
namespace FenraLix.My
{
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System.ComponentModel.Design;
    using System.Diagnostics;
    using System.Runtime.CompilerServices;

    [StandardModule, HideModuleName, DebuggerNonUserCode, CompilerGenerated]
    internal sealed class MySettingsProperty
    {
        [HelpKeyword("My.Settings")]
        internal static MySettings Settings
        {
            get { return MySettings.Default; }
        }
    }
}
