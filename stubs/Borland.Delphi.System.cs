// Stand-in for Delphi's run-time library unit, Borland.Delphi.System.Unit, which can't be had
// here. Project1/Unit.cs only runs its class constructor before the program's own units;
// this one has nothing to set up.
namespace Borland.Delphi.System
{
	public class Unit
	{
	}
}
