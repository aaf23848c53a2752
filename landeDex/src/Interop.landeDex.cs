/*
 * Implements the add and remove accessors of seven events on __clsFTP_Event by subscribing sink
 * objects to a COM connection point. The connection point is found lazily: the first add after
 * construction, or after the last sink has been removed, calls Init, which looks it up in the
 * container passed to the constructor. Each add creates its own __clsFTP_SinkHelper, registers it
 * with Advise, and keeps it in a list. Each remove finds the first helper holding an equal
 * delegate, unregisters it with Unadvise, and releases the connection point once the list empties.
 * All add and remove calls lock on the instance, so they do not interleave.
 */
namespace landeDex {
		using System;
		using System.Runtime.InteropServices;
		using System.Collections;
	
	[StructLayout(LayoutKind.Sequential)]
	internal sealed partial class __clsFTP_EventProvider : __clsFTP_Event, IDisposable
	{
		/// <summary>
		/// Set only by the constructor; Init needs it to be non-null when it calls
		/// FindConnectionPoint.
		/// </summary>
		private System.Runtime.InteropServices.UCOMIConnectionPointContainer m_ConnectionPointContainer = null;
		/// <summary>
		/// Holds one __clsFTP_SinkHelper per successful add, across all seven events. It is null
		/// before Init and again after the last helper is removed.
		/// </summary>
		private System.Collections.ArrayList m_aEventSinkHelpers = null;
		/// <summary>
		/// Null means not set up yet, or torn down. Every add tests it to decide whether to call
		/// Init, and every remove resets it to null when it releases the last sink.
		/// </summary>
		private System.Runtime.InteropServices.UCOMIConnectionPoint m_ConnectionPoint = null;
		
		/// <summary>
		/// Resolves the connection point and starts a fresh, empty sink list. It is only called
		/// under the instance lock from an add accessor, while m_ConnectionPoint is null.
		/// </summary>
		private void  Init()
		{
			System.Runtime.InteropServices.UCOMIConnectionPoint tmp = null;
			Guid tmpGUID;
			byte[] tmpBytes = new byte[16];
			tmpBytes[0] = 143;
			tmpBytes[1] = 163;
			tmpBytes[2] = 180;
			tmpBytes[3] = 247;
			tmpBytes[4] = 4;
			tmpBytes[5] = 181;
			tmpBytes[6] = 99;
			tmpBytes[7] = 78;
			tmpBytes[8] = 177;
			tmpBytes[9] = 16;
			tmpBytes[10] = 249;
			tmpBytes[11] = 250;
			tmpBytes[12] = 198;
			tmpBytes[13] = 187;
			tmpBytes[14] = 122;
			tmpBytes[15] = 197;
			// The 16 bytes form the interface ID that FindConnectionPoint looks up in the
			// container.
			tmpGUID = new Guid(tmpBytes);
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpGUID, out tmp);
			m_ConnectionPoint = tmp;
			// A new list replaces any earlier one, so no helper from a torn-down connection point
			// survives.
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}
		
		public void  add_FTPEvent(__clsFTP_FTPEventEventHandler eventDelegate)
		{
			// Guards the shared fields together with the matching Exit in the finally block, so a
			// failing Advise still releases the lock.
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				__clsFTP_SinkHelper tmpSinkHelper = new __clsFTP_SinkHelper();
				int tmpCookie = 0;
				// Advise returns a cookie that identifies this subscription. remove_FTPEvent later
				// passes the same cookie to Unadvise.
				m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
				tmpSinkHelper.m_dwCookie = tmpCookie;
				// Only the FTPEvent delegate field of this helper is set, which is why the remove
				// accessors of the other events skip it.
				tmpSinkHelper.m_FTPEventDelegate = eventDelegate;
				// The helper is added only after Advise succeeds. Adding the same delegate twice
				// creates two helpers, and each needs its own remove call.
				m_aEventSinkHelpers.Add(tmpSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		public void  remove_FTPEvent(__clsFTP_FTPEventEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				// A list that is null, after teardown or before Init, counts as zero, so removing
				// before any add does nothing.
				int tmpCount = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
				int i = 0;
				if (0 < tmpCount)
				{
					do 
					{
						__clsFTP_SinkHelper tmpSinkHelper = (__clsFTP_SinkHelper) m_aEventSinkHelpers[i];
						// Helpers created by other add accessors leave this field null and are
						// skipped. Passing a null eventDelegate never matches, so nothing is
						// removed.
						if (tmpSinkHelper.m_FTPEventDelegate != null && tmpSinkHelper.m_FTPEventDelegate.Equals(eventDelegate))
						{
							// Only the first match is removed. The loop breaks right after
							// RemoveAt, so the index shift it causes never affects the scan.
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
							// tmpCount is the count before removal. With two helpers, removing one
							// gives tmpCount 2, so the loop breaks and the connection point stays.
							// Removing the last one gives tmpCount 1 and falls through to the
							// teardown.
							if (tmpCount > 1)
							{
								break;
							}
							// Releases the runtime's reference to the connection point. Nulling
							// both fields makes the next add call Init again.
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						// No match means the loop ends when i reaches tmpCount, leaving the list
						// unchanged.
						i++;
					}
					while (i < tmpCount);
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Follows the same lazy-Init and Advise sequence as add_FTPEvent, but stores the handler
		/// in m_GetPutSuccessDelegate.
		/// </summary>
		public void  add_GetPutSuccess(__clsFTP_GetPutSuccessEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				__clsFTP_SinkHelper tmpSinkHelper = new __clsFTP_SinkHelper();
				int tmpCookie = 0;
				m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
				tmpSinkHelper.m_dwCookie = tmpCookie;
				tmpSinkHelper.m_GetPutSuccessDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(tmpSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Matches only on m_GetPutSuccessDelegate. The single-helper teardown rule from
		/// remove_FTPEvent applies here too.
		/// </summary>
		public void  remove_GetPutSuccess(__clsFTP_GetPutSuccessEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				int tmpCount = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
				int i = 0;
				if (0 < tmpCount)
				{
					do 
					{
						__clsFTP_SinkHelper tmpSinkHelper = (__clsFTP_SinkHelper) m_aEventSinkHelpers[i];
						if (tmpSinkHelper.m_GetPutSuccessDelegate != null && tmpSinkHelper.m_GetPutSuccessDelegate.Equals(eventDelegate))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
							if (tmpCount > 1)
							{
								break;
							}
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						i++;
					}
					while (i < tmpCount);
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a sink whose only delegate set is m_DisconnectedDelegate, sharing the one
		/// connection point with every other event.
		/// </summary>
		public void  add_Disconnected(__clsFTP_DisconnectedEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				__clsFTP_SinkHelper tmpSinkHelper = new __clsFTP_SinkHelper();
				int tmpCookie = 0;
				m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
				tmpSinkHelper.m_dwCookie = tmpCookie;
				tmpSinkHelper.m_DisconnectedDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(tmpSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Unadvises the first helper whose Disconnected delegate equals the argument, and tears
		/// down when it was the only helper left.
		/// </summary>
		public void  remove_Disconnected(__clsFTP_DisconnectedEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				int tmpCount = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
				int i = 0;
				if (0 < tmpCount)
				{
					do 
					{
						__clsFTP_SinkHelper tmpSinkHelper = (__clsFTP_SinkHelper) m_aEventSinkHelpers[i];
						if (tmpSinkHelper.m_DisconnectedDelegate != null && tmpSinkHelper.m_DisconnectedDelegate.Equals(eventDelegate))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
							if (tmpCount > 1)
							{
								break;
							}
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						i++;
					}
					while (i < tmpCount);
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Advises a new sink for the Connected handler. It calls Init first if no connection point
		/// is held.
		/// </summary>
		public void  add_Connected(__clsFTP_ConnectedEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				__clsFTP_SinkHelper tmpSinkHelper = new __clsFTP_SinkHelper();
				int tmpCookie = 0;
				m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
				tmpSinkHelper.m_dwCookie = tmpCookie;
				tmpSinkHelper.m_ConnectedDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(tmpSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Removal keys on m_ConnectedDelegate, so a delegate registered under another event cannot
		/// be removed here.
		/// </summary>
		public void  remove_Connected(__clsFTP_ConnectedEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				int tmpCount = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
				int i = 0;
				if (0 < tmpCount)
				{
					do 
					{
						__clsFTP_SinkHelper tmpSinkHelper = (__clsFTP_SinkHelper) m_aEventSinkHelpers[i];
						if (tmpSinkHelper.m_ConnectedDelegate != null && tmpSinkHelper.m_ConnectedDelegate.Equals(eventDelegate))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
							if (tmpCount > 1)
							{
								break;
							}
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						i++;
					}
					while (i < tmpCount);
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Same registration steps as the other add accessors, storing the handler in
		/// m_FTPErrorDelegate.
		/// </summary>
		public void  add_FTPError(__clsFTP_FTPErrorEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				__clsFTP_SinkHelper tmpSinkHelper = new __clsFTP_SinkHelper();
				int tmpCookie = 0;
				m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
				tmpSinkHelper.m_dwCookie = tmpCookie;
				tmpSinkHelper.m_FTPErrorDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(tmpSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Removes at most one FTPError helper per call. The list count is taken before removal to
		/// decide whether to release the connection point.
		/// </summary>
		public void  remove_FTPError(__clsFTP_FTPErrorEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				int tmpCount = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
				int i = 0;
				if (0 < tmpCount)
				{
					do 
					{
						__clsFTP_SinkHelper tmpSinkHelper = (__clsFTP_SinkHelper) m_aEventSinkHelpers[i];
						if (tmpSinkHelper.m_FTPErrorDelegate != null && tmpSinkHelper.m_FTPErrorDelegate.Equals(eventDelegate))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
							if (tmpCount > 1)
							{
								break;
							}
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						i++;
					}
					while (i < tmpCount);
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a Cancelled handler through a fresh sink and cookie.
		/// </summary>
		public void  add_Cancelled(__clsFTP_CancelledEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				__clsFTP_SinkHelper tmpSinkHelper = new __clsFTP_SinkHelper();
				int tmpCookie = 0;
				m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
				tmpSinkHelper.m_dwCookie = tmpCookie;
				tmpSinkHelper.m_CancelledDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(tmpSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Matches on m_CancelledDelegate and follows the shared teardown rule when the list held
		/// one helper.
		/// </summary>
		public void  remove_Cancelled(__clsFTP_CancelledEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				int tmpCount = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
				int i = 0;
				if (0 < tmpCount)
				{
					do 
					{
						__clsFTP_SinkHelper tmpSinkHelper = (__clsFTP_SinkHelper) m_aEventSinkHelpers[i];
						if (tmpSinkHelper.m_CancelledDelegate != null && tmpSinkHelper.m_CancelledDelegate.Equals(eventDelegate))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
							if (tmpCount > 1)
							{
								break;
							}
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						i++;
					}
					while (i < tmpCount);
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a TransferProgress handler, calling Init lazily as the other add accessors do.
		/// </summary>
		public void  add_TransferProgress(__clsFTP_TransferProgressEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				__clsFTP_SinkHelper tmpSinkHelper = new __clsFTP_SinkHelper();
				int tmpCookie = 0;
				m_ConnectionPoint.Advise(tmpSinkHelper, out tmpCookie);
				tmpSinkHelper.m_dwCookie = tmpCookie;
				tmpSinkHelper.m_TransferProgressDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(tmpSinkHelper);
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		
		/// <summary>
		/// Unregisters the first matching TransferProgress helper. The teardown depends on the
		/// total count across all events, not just on this event's handlers.
		/// </summary>
		public void  remove_TransferProgress(__clsFTP_TransferProgressEventHandler eventDelegate)
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				int tmpCount = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
				int i = 0;
				if (0 < tmpCount)
				{
					do 
					{
						__clsFTP_SinkHelper tmpSinkHelper = (__clsFTP_SinkHelper) m_aEventSinkHelpers[i];
						if (tmpSinkHelper.m_TransferProgressDelegate != null && tmpSinkHelper.m_TransferProgressDelegate.Equals(eventDelegate))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
							if (tmpCount > 1)
							{
								break;
							}
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						i++;
					}
					while (i < tmpCount);
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}
		/// <summary>
		/// The cast throws if the object does not implement UCOMIConnectionPointContainer. No
		/// connection point is looked up until the first add.
		/// </summary>
		public __clsFTP_EventProvider(System.Object container)
		{
			m_ConnectionPointContainer = (System.Runtime.InteropServices.UCOMIConnectionPointContainer) container;
		}

		/// <summary>
		/// Runs Object's protected Finalize through reflection, then suppresses finalization so the
		/// garbage collector does not finalize this instance later.
		/// </summary>
		public void Dispose()
		{
			typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).Invoke(this, null);
			System.GC.SuppressFinalize(this);
		}

	}
}
