// Stand-in for a vault document that the COM server would hand out: it holds the values of one
// line of the vault file. The document's actions need the vault server, which is not here.
using System;

namespace PDMWorks
{
	public class PDMWVaultDocument : PDMWDocument
	{
		public PDMWVaultDocument(string project, string name, string revision, string owner, DateTime dateModified, string description, string number)
		{
			this.Project = project;
			this.Name = name;
			this.Revision = revision;
			this.Owner = owner;
			this.DateModified = dateModified;
			this.Description = description;
			this.Number = number;
		}

		public string Project { get; private set; }
		public string Name { get; private set; }
		public string Revision { get; private set; }
		public string Owner { get; private set; }
		public DateTime DateModified { get; private set; }
		public string Description { get; private set; }
		public string Number { get; private set; }

		/// <summary>
		/// Every action from here down throws NotSupportedException and touches no vault, unlike
		/// the PDMWorks COM document, which carries out the call through the vault server.
		/// </summary>
		public int Save(string saveDir = "") { throw new NotSupportedException(); }
		public int AddNote(string action, string note) { throw new NotSupportedException(); }
		public int SaveEmbeddedEDW(string saveFileName) { throw new NotSupportedException(); }
		public string GetEmbeddedEDWAsBase64() { throw new NotSupportedException(); }
		public int TakeOwnership() { throw new NotSupportedException(); }
		public int ChangeStatus(string i_bstrStatus) { throw new NotSupportedException(); }
		public int ReleaseOwnership() { throw new NotSupportedException(); }
		public string GetStatus() { throw new NotSupportedException(); }
		public void ChangeProject(string project, bool bSelectedItem, PDMWChildrenType i_childrenType, bool bIgnoreLinks) { throw new NotSupportedException(); }
		public int ChangeOwner(string Owner) { throw new NotSupportedException(); }
		public int BumpRevision(string i_cstrNewRev, string i_cstrNote) { throw new NotSupportedException(); }
	}
}
