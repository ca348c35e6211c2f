/*
 * Main passes the arguments to the Visual Basic application model, which calls OnCreateMainForm to
 * make Form1 the main form; MySettingsProperty returns the default settings.
 */
namespace uygulama26.My
{
	internal sealed class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase
	{
		[global::System.STAThread()]
		internal static void Main(string[] args)
		{
			MyProject.Application.Run(args);
		}

		protected override void OnCreateMainForm()
		{
			this.MainForm = MyProject.Forms.Form1;
		}
	}

	internal sealed class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
	{
	}

	internal static class MySettingsProperty
	{
		internal static MySettings Settings
		{
			get
			{
				return MySettings.Default;
			}
		}
	}
}
