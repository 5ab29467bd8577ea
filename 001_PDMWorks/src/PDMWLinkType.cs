/*
 * Link kinds; UnknownLink is zero, the default of an unset value.
 */
using System;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[Guid("D5AD0B4F-A4C9-40AC-9023-9022E68810FB")]
	public enum PDMWLinkType
	{
		UnknownLink,
		NormalLink,
		ForwardLink,
		DeletedLink
	}
}
