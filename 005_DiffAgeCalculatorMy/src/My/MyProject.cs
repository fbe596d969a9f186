/*
 * Holds one application object, created when the class is first initialized, and hands it out
 * through a static property.
 */
namespace Diff_Age_Calculator.My;

[global::Microsoft.VisualBasic.HideModuleName()]
[global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
internal static class MyProject
{
    /// <summary>
    /// Every read of Application returns this same instance, so a change such as
    /// SaveMySettingsOnExit is seen by all callers.
    /// </summary>
    private static readonly global::Diff_Age_Calculator.My.MyApplication m_Application = new global::Diff_Age_Calculator.My.MyApplication();

    [global::System.ComponentModel.Design.HelpKeyword("My.Application")]
    internal static global::Diff_Age_Calculator.My.MyApplication Application
    {
        [global::System.Diagnostics.DebuggerHidden()]
        get
        {
            return m_Application;
        }
    }
}
