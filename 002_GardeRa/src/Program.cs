/*
 * Runs Form1 as the application's main window on an STA thread.
 */
namespace GardeRa
{
	internal static class Program
	{
		[global::System.STAThread()]
		private static void Main()
		{
			global::System.Windows.Forms.Application.Run(new Form1());
		}
	}
}
