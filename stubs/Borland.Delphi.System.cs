// Stand-in for Delphi's run-time library unit, Borland.Delphi.System.Unit, which can't be had
// here. 003_Sample/src/Unit.cs only runs its class constructor before the program's own units;
// this one has nothing to set up.
namespace Borland.Delphi.System
{
	public class Unit
	{
	}
}
