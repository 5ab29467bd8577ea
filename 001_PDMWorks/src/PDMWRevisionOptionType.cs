/*
 * Revision options: Default is 0, ReadFromFile is 1 and Other is 2.
 */
using System;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[Guid("A3906258-08C5-4276-B570-30B143921DFE")]
	public enum PDMWRevisionOptionType
	{
		Default,
		ReadFromFile,
		Other
	}
}
