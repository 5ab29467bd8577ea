// Stand-in for the vault's COM connection class: there is no vault server and no COM here, so
// this managed class answers PDMWConnection. The vault's documents are the lines of
// PDMWorksVault.txt in the working directory.
using System;
using System.Globalization;
using System.IO;
using System.Runtime.InteropServices;

namespace PDMWorks
{
	/// <summary>
	/// Each line of the vault file is one document, tab-separated: project, name, revision, owner,
	/// date modified (yyyy-MM-dd HH:mm:ss), description, number.
	/// </summary>
	[Guid("0868F3A4-D506-49DF-8F93-3788DD0ACDD2"), ClassInterface(ClassInterfaceType.None)]
	public class PDMWConnectionClass : IPDMWConnection, PDMWConnection
	{
		private const string VaultFile = "PDMWorksVault.txt";

		private string user;

		/// <summary>
		/// A sign-in is not rebuilt: the call is accepted as it comes.
		/// </summary>
		public virtual void Login(string userName, string password, string server, int port, int timeout)
		{
			this.user = userName;
		}

		/// <summary>
		/// Documents are found by name alone; the project is not needed to tell them apart.
		/// </summary>
		public virtual PDMWDocument GetSpecificDocument(string Name, string project)
		{
			if (this.user == null)
			{
				throw new InvalidOperationException("Not logged in to the vault.");
			}
			foreach (string line in File.ReadAllLines(VaultFile))
			{
				string[] fields = line.Split('\t');
				if (fields.Length == 7 && string.Equals(fields[1], Name, StringComparison.OrdinalIgnoreCase))
				{
					DateTime modified = DateTime.ParseExact(fields[4], "yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture);
					return new PDMWVaultDocument(fields[0], fields[1], fields[2], fields[3], modified, fields[5], fields[6]);
				}
			}
			return null;
		}

		public virtual void Logout()
		{
			this.user = null;
		}
	}
}
