namespace WindowsApplication1.My;

internal partial class MyApplication
{
    [global::System.Diagnostics.DebuggerStepThrough()]
    public MyApplication() : base(global::Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
    {
        this.IsSingleInstance = false;
        this.EnableVisualStyles = true;
        this.SaveMySettingsOnExit = true;
        this.ShutdownStyle = global::Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterMainFormCloses;
    }

    [global::System.Diagnostics.DebuggerStepThrough()]
    protected override void OnCreateMainForm()
    {
        this.MainForm = global::WindowsApplication1.My.MyProject.Forms.Form1;
    }
}
