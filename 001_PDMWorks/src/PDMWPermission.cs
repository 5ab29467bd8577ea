/*
 * Access levels for SetUserPermissions; None is zero, the default of an unset value.
 */
using System;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[Guid("C5403093-EEE5-4CF8-B369-46100B72274E")]
	public enum PDMWPermission
	{
		None,
		ReadOnly,
		ReadWrite
	}
}
