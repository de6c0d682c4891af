/*
 * Starts a Windows Forms application: Main calls Project1, which shows Sample.Form1, after the
 * static constructors have run the Borland.Delphi.System.Unit and Sample.Unit class constructors
 * in that order.
 */
#pragma warning disable 1591

namespace Sample
{
	using System;
	
	public class Unit
	{
		static Unit()
		{
			System.Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(typeof(Borland.Delphi.System.Unit).TypeHandle);
			Sample();
		}
		
		public static void Sample()
		{
		}
	}
}
namespace Project1
{
	using System;
	
	public class Unit
	{
		static Unit()
		{
			System.Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(typeof(Borland.Delphi.System.Unit).TypeHandle);
			// Forcing this class constructor runs Sample() before Main does anything.
			System.Runtime.CompilerServices.RuntimeHelpers.RunClassConstructor(typeof(Sample.Unit).TypeHandle);
		}
		
		[STAThread()]
		public static void Project1()
		{
			// Run blocks until the form closes, which ends the program.
			System.Windows.Forms.Application.Run(new Sample.Form1());
		}

		[STAThread()]
		public static void Main()
		{
			Project1();
		}
	}
}
