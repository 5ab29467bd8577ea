/*
 * Property kinds passed to AddCriteria next to a separate propertyName, numbered from 0
 * (pdmwAllProperties) to 9.
 */
using System;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	[Guid("64780DB1-08E1-4AA5-A385-ECE63045F77D")]
	public enum PDMWPropertyType
	{
		pdmwAllProperties,
		pdmwDisplayInfo,
		pdmwDocumentName,
		pdmwNumber,
		pdmwDescription,
		pdmwRevision,
		pdmwOwner,
		pdmwStatus,
		pdmwConfigurationName,
		pdmwUserDefinedProperty
	}
}
