/*
 * Application object for the Visual Basic application model, using Windows authentication and
 * saving settings when the application shuts down.
 */
namespace Diff_Age_Calculator.My;

[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
[global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
internal class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase
{
    [global::System.Diagnostics.DebuggerStepThrough()]
    public MyApplication() : base(global::Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
    {
        // The base class reads this at shutdown; the tests turn it off, then back on.
        this.SaveMySettingsOnExit = true;
    }
}
