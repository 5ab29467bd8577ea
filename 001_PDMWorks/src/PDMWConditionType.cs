/*
 * Lists the comparison conditions a search criterion can apply, numbered implicitly from 0
 * (pdmwIsExactly) to 11 (pdmwLessThanOrEqualTo).
 */
using System;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[Guid("01D6542C-7E6D-4988-8B71-5B5FCC525FDA")]
	public enum PDMWConditionType
	{
		pdmwIsExactly,
		pdmwIsNot,
		pdmwContains,
		pdmwDoesNotContain,
		pdmwIsEmpty,
		pdmwIsNotEmpty,
		pdmwEqualTo,
		pdmwNotEqualTo,
		pdmwGreaterThan,
		pdmwLessThan,
		pdmwGreaterThanOrEqualTo,
		pdmwLessThanOrEqualTo
	}
}
