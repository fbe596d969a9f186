/*
 * Provides the entry point: Main applies the base class's text rendering setting, then runs the
 * application model on MyProject's per-thread MyApplication, which makes Form1 the main form.
 */
namespace WindowsApplication1.My;

[global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Never)]
[global::System.CodeDom.Compiler.GeneratedCodeAttribute("MyTemplate", "8.0.0.0")]
internal partial class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase
{
    [global::System.STAThread()]
    [global::System.Diagnostics.DebuggerHidden()]
    [global::System.ComponentModel.EditorBrowsable(global::System.ComponentModel.EditorBrowsableState.Advanced)]
    internal static void Main(string[] Args)
    {
        try
        {
            // Must run before any window is created, because this default can no longer be changed
            // after that.
            global::System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase.UseCompatibleTextRendering);
        }
        finally
        {
        }

        global::WindowsApplication1.My.MyProject.Application.Run(Args);
    }
}
