/*
 * Defines three named integer values, 0 through 2, for the catch type.
 */
namespace PCDLRN
{
	#region Imports from file CatchType.tlh

	public enum CATCHTYPE
	{
		PCD__OFF = 0,
		PCD_CATCH_IN_INTEGER = 1,
		PCD_TRIGGER_ERROR = 2
	}

	#endregion
}
