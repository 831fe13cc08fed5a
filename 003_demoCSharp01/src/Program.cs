/*
 * Runs Form1 as the main window until it is closed.
 */
namespace demo_CSharp01
{
	static class Program
	{
		[System.MTAThreadAttribute()]
		static void Main()
		{
			System.Windows.Forms.Application.Run(new Form1());
		}
	}
}
