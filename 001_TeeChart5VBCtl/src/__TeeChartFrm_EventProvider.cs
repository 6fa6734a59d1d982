/*
 * Manages the COM connection point that carries __TeeChartFrm events to sink helpers. The
 * constructor only stores the container. Init finds the connection point and creates the sink
 * list. Finalize then unadvises each stored cookie and releases the point while holding a lock on
 * this instance.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using IConnectionPoint = System.Runtime.InteropServices.ComTypes.IConnectionPoint;

namespace TeeChart5VBCtl
{
	internal sealed class __TeeChartFrm_EventProvider : __TeeChartFrm_Event, IDisposable
	{
		private IConnectionPointContainer m_ConnectionPointContainer;
		private System.Collections.ArrayList m_aEventSinkHelpers;
		private IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			System.Guid eventInterfaceId = typeof(__TeeChartFrm).GUID;
			m_ConnectionPointContainer.FindConnectionPoint(ref eventInterfaceId, out m_ConnectionPoint);
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}

		public __TeeChartFrm_EventProvider(Object obj)
		{
			// The cast throws InvalidCastException if obj does not implement
			// IConnectionPointContainer.
			m_ConnectionPointContainer = (IConnectionPointContainer) obj;
		}

		public void Finalize()
		{
			System.Threading.Monitor.Enter(this);
			try
			{
				// Without Init there is no connection point, and the sink list is still null.
				if (m_ConnectionPoint != null)
				{
					foreach (__TeeChartFrm_SinkHelper sinkHelper in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					m_aEventSinkHelpers = null;
					Marshal.ReleaseComObject(m_ConnectionPoint);
					m_ConnectionPoint = null;
				}
			}
			finally
			{
				System.Threading.Monitor.Exit(this);
			}
		}

		public void Dispose()
		{
			// A repeated call does nothing, because the first call sets the connection point to
			// null.
			Finalize();
			GC.SuppressFinalize(this);
		}
	}
}
