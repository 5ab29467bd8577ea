namespace PDMWorks
{
	sealed partial class _IPDMWConnectionEvents_EventProvider
	{
		/// <summary>
		/// Unadvises every sink from the connection point with the cookie it was advised with. Before
		/// Init has run there is no connection point and no sink, so there is nothing to undo.
		/// </summary>
		void UnadviseSinks()
		{
			if (this.m_ConnectionPoint == null)
			{
				return;
			}
			foreach (_IPDMWConnectionEvents_SinkHelper sink in this.m_aEventSinkHelpers)
			{
				this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
			}
		}

		~_IPDMWConnectionEvents_EventProvider()
		{
			this.UnadviseSinks();
		}
	}
}
