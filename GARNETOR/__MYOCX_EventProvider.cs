/*
 * Connects managed delegates to a COM object's outgoing events through the connection-point
 * mechanism. The constructor keeps the object as a connection-point container. The first add of
 * any handler calls Init, which looks up one connection point by interface id and starts an empty
 * sink list. Each add creates its own sink helper holding that one delegate, registers it with
 * Advise and stores the returned cookie on it. Each remove unregisters the first matching helper
 * for its event with Unadvise, and when that was the last sink it releases the connection point so
 * the next add connects again.
 */
namespace GARNETOR
{
    using System.Runtime.InteropServices;

    internal sealed class __MYOCX_EventProvider : __MYOCX_Event, System.IDisposable
    {	
        
        /// <summary>
        /// Set once by the constructor and used by Init each time the connection point has to be
        /// looked up again.
        /// </summary>
        private UCOMIConnectionPointContainer m_ConnectionPointContainer;
        
        /// <summary>
        /// Holds one helper per registered handler across all events; it is null until the first
        /// add and is nulled again together with the connection point.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null means not connected; every add tests it to decide whether Init must run first.
        /// </summary>
        private UCOMIConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Called only from the add methods while the connection point is null, and the list is
        /// nulled together with it, so resetting the list here never drops live helpers.
        /// </summary>
        private void Init()
        {
            	UCOMIConnectionPoint connectionPoint = null;
            	// The 16-byte array forms the interface id of the event interface whose connection
            	// point is requested.
            	System.Guid iid = new System.Guid(new byte[] {178, 16, 214, 141, 112, 112, 145, 66, 180, 100, 247, 0, 188, 35, 136, 115});
            	
            	// The connection point comes back through the out parameter and is stored in the
            	// field only after the call returns.
            	m_ConnectionPointContainer.FindConnectionPoint(ref iid, out connectionPoint);
            	
            	m_ConnectionPoint = connectionPoint;
            	
            	m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// A new helper is made on every call, so adding the same delegate twice gives two sinks
        /// with separate cookies, and each needs its own remove.
        /// </summary>
        public void add_TextReplaceClick(__MYOCX_TextReplaceClickEventHandler TextReplaceClickDelegate)
        {
            	// Locking on the instance makes adds and removes run one at a time, so the list
            	// and connection point always change together.
            	lock (this)
            	{
                		if (m_ConnectionPoint == null)
                		{
                			this.Init();
                		}
                		__MYOCX_SinkHelper sinkHelper = new __MYOCX_SinkHelper();
                		int cookie = 0;
                		// Advise runs before the helper is put in the list, so if it throws, no
                		// unregistered helper is left behind.
                		m_ConnectionPoint.Advise(sinkHelper, out cookie);
                		// The cookie is kept so the matching remove can pass it to Unadvise for
                		// exactly this sink.
                		sinkHelper.m_dwCookie = cookie;
                		sinkHelper.m_TextReplaceClickDelegate = TextReplaceClickDelegate;
                		m_aEventSinkHelpers.Add(sinkHelper);
            	}
        }
        
        public void remove_TextReplaceClick(__MYOCX_TextReplaceClickEventHandler TextReplaceClickDelegate)
        {
            	// Before the first add, or after the last removal, the sink list is null and nothing
            	// is removed.
            	lock (this)
            	{
                		// The count is read once, before anything is removed; the loop stops right
                		// after its one RemoveAt, so it never indexes past the shortened list.
                		int count = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
                		for (int i = 0;(i < count); i = (i + 1))
                		{
                    			__MYOCX_SinkHelper sinkHelper = ((__MYOCX_SinkHelper)(m_aEventSinkHelpers[i]));
                    			// Helpers made for other events have this field null and are
                    			// skipped; delegate Equals compares target and method, so a
                    			// separately built delegate for the same method and target also
                    			// matches.
                    			if (sinkHelper.m_TextReplaceClickDelegate != null && sinkHelper.m_TextReplaceClickDelegate.Equals(TextReplaceClickDelegate))
                    			{
                        				m_aEventSinkHelpers.RemoveAt(i);
                        				m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                        				// count is the size before removal: with 3 helpers it is
                        				// 3, so the 2 left keep the connection open; with 1 helper
                        				// it is 1, the list is now empty, and the code falls
                        				// through to release.
                        				if ((count > 1))
                        				{
                            					break;
                        				}
                        				// Releasing and nulling the connection point and list lets
                        				// the next add call Init and connect again.
                        				Marshal.ReleaseComObject(m_ConnectionPoint);
                        				m_ConnectionPoint = null;
                        				m_aEventSinkHelpers = null;
                        				break;
                    			}
                		}
            	}
        }
        
        /// <summary>
        /// Same steps as the text-replace add, with the delegate stored in the find-next field of
        /// its helper.
        /// </summary>
        public void add_TextFindNextClick(__MYOCX_TextFindNextClickEventHandler TextFindNextClickDelegate)
        {
            	lock (this)
            	{
                		if (m_ConnectionPoint == null)
                		{
                			this.Init();
                		}
                		__MYOCX_SinkHelper sinkHelper = new __MYOCX_SinkHelper();
                		int cookie = 0;
                		m_ConnectionPoint.Advise(sinkHelper, out cookie);
                		sinkHelper.m_dwCookie = cookie;
                		sinkHelper.m_TextFindNextClickDelegate = TextFindNextClickDelegate;
                		m_aEventSinkHelpers.Add(sinkHelper);
            	}
        }
        
        public void remove_TextFindNextClick(__MYOCX_TextFindNextClickEventHandler TextFindNextClickDelegate)
        {
            	lock (this)
            	{
                		// Only the first matching helper is removed per call, even if the same
                		// delegate was added more than once.
                		int count = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
                		for (int i = 0;(i < count); i = (i + 1))
                		{
                    			__MYOCX_SinkHelper sinkHelper = ((__MYOCX_SinkHelper)(m_aEventSinkHelpers[i]));
                    			if (sinkHelper.m_TextFindNextClickDelegate != null && sinkHelper.m_TextFindNextClickDelegate.Equals(TextFindNextClickDelegate))
                    			{
                        				m_aEventSinkHelpers.RemoveAt(i);
                        				m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                        				if ((count > 1))
                        				{
                            					break;
                        				}
                        				Marshal.ReleaseComObject(m_ConnectionPoint);
                        				m_ConnectionPoint = null;
                        				m_aEventSinkHelpers = null;
                        				break;
                    			}
                		}
            	}
        }
        
        /// <summary>
        /// Same steps as the other adds; a mouse-up helper has only its mouse-up field set.
        /// </summary>
        public void add_MouseUp(__MYOCX_MouseUpEventHandler MouseUpDelegate)
        {
            	lock (this)
            	{
                		if (m_ConnectionPoint == null)
                		{
                			this.Init();
                		}
                		__MYOCX_SinkHelper sinkHelper = new __MYOCX_SinkHelper();
                		int cookie = 0;
                		m_ConnectionPoint.Advise(sinkHelper, out cookie);
                		sinkHelper.m_dwCookie = cookie;
                		sinkHelper.m_MouseUpDelegate = MouseUpDelegate;
                		m_aEventSinkHelpers.Add(sinkHelper);
            	}
        }
        
        /// <summary>
        /// Looks only at helpers whose mouse-up field is set, and drops the connection once the
        /// removed helper was the only one in the list.
        /// </summary>
        public void remove_MouseUp(__MYOCX_MouseUpEventHandler MouseUpDelegate)
        {
            	lock (this)
            	{
                		int count = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
                		for (int i = 0;(i < count); i = (i + 1))
                		{
                    			__MYOCX_SinkHelper sinkHelper = ((__MYOCX_SinkHelper)(m_aEventSinkHelpers[i]));
                    			if (sinkHelper.m_MouseUpDelegate != null && sinkHelper.m_MouseUpDelegate.Equals(MouseUpDelegate))
                    			{
                        				m_aEventSinkHelpers.RemoveAt(i);
                        				m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                        				if ((count > 1))
                        				{
                            					break;
                        				}
                        				Marshal.ReleaseComObject(m_ConnectionPoint);
                        				m_ConnectionPoint = null;
                        				m_aEventSinkHelpers = null;
                        				break;
                    			}
                		}
            	}
        }
        
        /// <summary>
        /// Same steps as the other adds; this helper carries only the double-click delegate.
        /// </summary>
        public void add_MouseDblClick(__MYOCX_MouseDblClickEventHandler MouseDblClickDelegate)
        {
            	lock (this)
            	{
                		if (m_ConnectionPoint == null)
                		{
                			this.Init();
                		}
                		__MYOCX_SinkHelper sinkHelper = new __MYOCX_SinkHelper();
                		int cookie = 0;
                		m_ConnectionPoint.Advise(sinkHelper, out cookie);
                		sinkHelper.m_dwCookie = cookie;
                		sinkHelper.m_MouseDblClickDelegate = MouseDblClickDelegate;
                		m_aEventSinkHelpers.Add(sinkHelper);
            	}
        }
        
        /// <summary>
        /// Matches only helpers holding a double-click delegate; a removal that empties the list
        /// also releases the connection point.
        /// </summary>
        public void remove_MouseDblClick(__MYOCX_MouseDblClickEventHandler MouseDblClickDelegate)
        {
            	lock (this)
            	{
                		int count = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
                		for (int i = 0;(i < count); i = (i + 1))
                		{
                    			__MYOCX_SinkHelper sinkHelper = ((__MYOCX_SinkHelper)(m_aEventSinkHelpers[i]));
                    			if (sinkHelper.m_MouseDblClickDelegate != null && sinkHelper.m_MouseDblClickDelegate.Equals(MouseDblClickDelegate))
                    			{
                        				m_aEventSinkHelpers.RemoveAt(i);
                        				m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                        				if ((count > 1))
                        				{
                            					break;
                        				}
                        				Marshal.ReleaseComObject(m_ConnectionPoint);
                        				m_ConnectionPoint = null;
                        				m_aEventSinkHelpers = null;
                        				break;
                    			}
                		}
            	}
        }
        
        /// <summary>
        /// Same steps as the other adds; this helper carries only the mouse-down delegate.
        /// </summary>
        public void add_MouseDown(__MYOCX_MouseDownEventHandler MouseDownDelegate)
        {
            	lock (this)
            	{
                		if (m_ConnectionPoint == null)
                		{
                			this.Init();
                		}
                		__MYOCX_SinkHelper sinkHelper = new __MYOCX_SinkHelper();
                		int cookie = 0;
                		m_ConnectionPoint.Advise(sinkHelper, out cookie);
                		sinkHelper.m_dwCookie = cookie;
                		sinkHelper.m_MouseDownDelegate = MouseDownDelegate;
                		m_aEventSinkHelpers.Add(sinkHelper);
            	}
        }
        
        /// <summary>
        /// Matches only helpers holding a mouse-down delegate; removing the sole remaining helper
        /// releases the connection point.
        /// </summary>
        public void remove_MouseDown(__MYOCX_MouseDownEventHandler MouseDownDelegate)
        {
            	lock (this)
            	{
                		int count = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
                		for (int i = 0;(i < count); i = (i + 1))
                		{
                    			__MYOCX_SinkHelper sinkHelper = ((__MYOCX_SinkHelper)(m_aEventSinkHelpers[i]));
                    			if (sinkHelper.m_MouseDownDelegate != null && sinkHelper.m_MouseDownDelegate.Equals(MouseDownDelegate))
                    			{
                        				m_aEventSinkHelpers.RemoveAt(i);
                        				m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
                        				if ((count > 1))
                        				{
                            					break;
                        				}
                        				Marshal.ReleaseComObject(m_ConnectionPoint);
                        				m_ConnectionPoint = null;
                        				m_aEventSinkHelpers = null;
                        				break;
                    			}
                		}
            	}
        }
        
        /// <summary>
        /// The cast throws InvalidCastException if the object does not support the container
        /// interface; no connection point is looked up until the first add.
        /// </summary>
        public __MYOCX_EventProvider(object riidDispIID)
        {
            	m_ConnectionPointContainer = ((UCOMIConnectionPointContainer)(riidDispIID));
        }
        
        public void Dispose()
        {
            	// Runs the non-public instance Finalize found by reflection, then suppresses
            	// finalization so the collector does not run it again for this object.
            	typeof(__MYOCX_EventProvider).GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            	System.GC.SuppressFinalize(this);
        }
    }
}
