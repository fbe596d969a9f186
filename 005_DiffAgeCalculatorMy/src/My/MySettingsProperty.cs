/*
 * Exposes the shared default settings under a second name; the property returns MySettings.Default
 * itself, not a new object.
 */
namespace Diff_Age_Calculator.My;

[global::Microsoft.VisualBasic.HideModuleName()]
[global::System.Diagnostics.DebuggerNonUserCode()]
[global::System.Runtime.CompilerServices.CompilerGenerated()]
internal static class MySettingsProperty
{
    [global::System.ComponentModel.Design.HelpKeyword("My.Settings")]
    internal static global::Diff_Age_Calculator.My.MySettings Settings
    {
        get
        {
            return global::Diff_Age_Calculator.My.MySettings.Default;
        }
    }
}
