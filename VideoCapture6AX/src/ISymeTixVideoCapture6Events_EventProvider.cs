/*
 * Connects a COM object's outgoing ISymeTixVideoCapture6Events connection point to .NET delegates.
 * Each add_ method gives its delegate a new sink helper, registers that helper with the connection
 * point and keeps the returned cookie. Each remove_ method finds the helper holding the given
 * delegate, unregisters it and drops it from the list. The container, the connection point and the
 * helper list are shared by all these methods, which lock on this instance. Init looks up the
 * connection point on the first add, and the last remove releases it, so a later add starts again
 * from Init.
 */
using System;
using System.Runtime.InteropServices;
using System.Collections;
using System.Reflection;
namespace VideoCapture6AX
{
	internal sealed partial class ISymeTixVideoCapture6Events_EventProvider : IDisposable
	{
		/// <summary>
		/// Looks up the connection point for the event interface and starts a new, empty helper
		/// list. Every add_ method calls it when m_ConnectionPoint is null, which is true before
		/// the first subscription and again after the last helper has been removed.
		/// </summary>
		private void Init()
		{
			// The IID is the GUID of the event interface type. It is copied into a local because
			// FindConnectionPoint takes it by ref, and a property value cannot be passed that way.
			System.Guid guid = typeof(ISymeTixVideoCapture6Events).GUID;
			// This ComTypes signature has no PreserveSig, so a failing HRESULT, for example when
			// the container does not expose this interface, is thrown as an exception. The add_
			// that called Init then throws and subscribes nothing. A null container gives a
			// NullReferenceException here instead.
			m_ConnectionPointContainer.FindConnectionPoint(ref guid, out m_ConnectionPoint);

			// Holds one sink helper for each successful add_ call, in subscription order. The
			// remove_ methods scan it from the front and set it back to null together with
			// m_ConnectionPoint.
			m_aEventSinkHelpers = new System.Collections.ArrayList();
		}

		/// <summary>
		/// Subscribes newDel to OnAudioVUMeterImageS2I by giving it a sink helper of its own. Every
		/// call makes a separate COM advise, so three subscriptions, to any mix of events, mean
		/// three helpers and three cookies on the one connection point.
		/// </summary>
		public void add_OnAudioVUMeterImageS2I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler newDel)
		{
			// Every add_ and remove_ on this provider takes this same lock. That keeps the null
			// test, Init, Advise and the list update together as one step with respect to all of
			// them.
			lock(this)
			{
				// True before the first subscription and after the last helper was removed,
				// because the remove_ methods null this field when the list empties.
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				// The helper is the sink object that the connection point calls back. Only its
				// OnAudioVUMeterImageS2I delegate field is set, so its other event fields stay
				// null and the remove_ methods for those events skip it.
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				// If Advise throws, the exception leaves before the helper reaches the list. The
				// list therefore holds only helpers that received a cookie.
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				// The cookie is stored on the helper because Unadvise needs exactly this value
				// later to detach that registration.
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnAudioVUMeterImageS2IDelegate = newDel;
				// Example: after handlers A and then B are added to this event, the list is
				// [helperA, helperB], and each helper has its own cookie.
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Unsubscribes by finding the first helper whose OnAudioVUMeterImageS2I field Equals
		/// rmDel. If the same delegate was added twice, one call removes one of the two
		/// registrations. A delegate that was never added matches nothing, and so does a null
		/// rmDel, so the call changes nothing.
		/// </summary>
		public void remove_OnAudioVUMeterImageS2I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler rmDel)
		{
			lock(this)
			{
				// Null before any add_ and after the last helper was removed; in either case there
				// is nothing to unadvise.
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					// The count can be cached because the loop breaks right after its single
					// RemoveAt, so it never reads past the shortened list.
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						// The null check skips helpers created by other add_ methods, whose field
						// for this event is null. Delegate.Equals compares target and method, so a
						// separately created delegate for the same method on the same object also
						// matches.
						if(null != eventSinkHelper.m_OnAudioVUMeterImageS2IDelegate && true==eventSinkHelper.m_OnAudioVUMeterImageS2IDelegate.Equals(rmDel))
						{
							// The helper leaves the list before Unadvise runs. If Unadvise throws,
							// the helper stays removed and the release step below is skipped.
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							// eventCount was read before RemoveAt, so 1 here means the list is now
							// empty. Example: with [helperA, helperB], removing A sees eventCount
							// 2 and keeps the connection point; removing B next sees 1 and
							// releases it.
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								// Releasing the runtime callable wrapper and nulling the field
								// makes the next add_ run Init again, which fetches a new
								// connection point and a new list.
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							// Stops after the first match; without it the loop would keep indexing
							// up to the old count.
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Follows the same registration path as the other add_ methods, storing newDel in the
		/// helper's OnAudioVUMeterValues field. Adding the same delegate twice is allowed and
		/// produces two helpers with two cookies.
		/// </summary>
		public void add_OnAudioVUMeterValues(ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnAudioVUMeterValuesDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Examines only OnAudioVUMeterValues fields. Example: with list [stopHelper, valuesHelper]
		/// and rmDel equal to valuesHelper's delegate, i=0 is skipped by the null check and i=1
		/// matches. Because eventCount was 2, the connection point stays open.
		/// </summary>
		public void remove_OnAudioVUMeterValues(ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnAudioVUMeterValuesDelegate && true==eventSinkHelper.m_OnAudioVUMeterValuesDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnChangedFrame. If this is the first subscription on the provider,
		/// Init runs first, and a failing FindConnectionPoint makes this call throw without adding
		/// anything.
		/// </summary>
		public void add_OnChangedFrame(ISymeTixVideoCapture6Events_OnChangedFrameEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnChangedFrameDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes at most one OnChangedFrame subscription per call. Handlers for OnChangedFrameI
		/// live in a different helper field and are never matched here.
		/// </summary>
		public void remove_OnChangedFrame(ISymeTixVideoCapture6Events_OnChangedFrameEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnChangedFrameDelegate && true==eventSinkHelper.m_OnChangedFrameDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Stores newDel only in the OnChangedFrameI field of a new helper. The list grows by one
		/// on every call and is never checked for duplicates.
		/// </summary>
		public void add_OnChangedFrameI(ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnChangedFrameIDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// The release test counts the whole shared list, not just OnChangedFrameI helpers.
		/// Removing the last remaining helper of any event therefore releases the connection point
		/// and nulls the list.
		/// </summary>
		public void remove_OnChangedFrameI(ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnChangedFrameIDelegate && true==eventSinkHelper.m_OnChangedFrameIDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Each call makes one Advise call on the connection point. The cookie it returns is what
		/// later identifies this OnDVDeviceEvent registration to Unadvise.
		/// </summary>
		public void add_OnDVDeviceEvent(ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnDVDeviceEventDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Unadvise uses the cookie saved at add time for the matched helper. Helpers after it keep
		/// their own cookies, and their list positions shift down by one after RemoveAt.
		/// </summary>
		public void remove_OnDVDeviceEvent(ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnDVDeviceEventDelegate && true==eventSinkHelper.m_OnDVDeviceEventDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnError subscription under the shared lock, so a remove_ on another thread
		/// cannot observe the state between Init and the final Add.
		/// </summary>
		public void add_OnError(ISymeTixVideoCapture6Events_OnErrorEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnErrorDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// If OnError handlers A and B were added in that order and both equal rmDel, the scan
		/// reaches A's helper first and removes only it; B stays advised until another
		/// remove_OnError call.
		/// </summary>
		public void remove_OnError(ISymeTixVideoCapture6Events_OnErrorEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnErrorDelegate && true==eventSinkHelper.m_OnErrorDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Gives newDel its own helper and cookie for OnVideoFrameH. Subscribing to other events at
		/// the same time does not share or reuse this helper.
		/// </summary>
		public void add_OnVideoFrameH(ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnVideoFrameHDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Example: with five helpers in the list and the OnVideoFrameH match at index 3,
		/// eventCount is 5, RemoveAt(3) leaves four helpers, and the connection point remains in
		/// use.
		/// </summary>
		public void remove_OnVideoFrameH(ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnVideoFrameHDelegate && true==eventSinkHelper.m_OnVideoFrameHDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnVideoFrameI. After a full cleanup, this call runs Init again and
		/// obtains a new connection point before advising.
		/// </summary>
		public void add_OnVideoFrameI(ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnVideoFrameIDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// An rmDel of the right delegate type that was never subscribed walks the whole list
		/// without a match and leaves the list and the connection point untouched.
		/// </summary>
		public void remove_OnVideoFrameI(ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnVideoFrameIDelegate && true==eventSinkHelper.m_OnVideoFrameIDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnKeyDown subscription; the helper enters the list only after Advise has
		/// returned its cookie.
		/// </summary>
		public void add_OnKeyDown(ISymeTixVideoCapture6Events_OnKeyDownEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnKeyDownDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Matches only helpers whose OnKeyDown field is set and Equals rmDel. An OnKeyUp
		/// subscription made with a delegate to the same method is a different type and never
		/// matches.
		/// </summary>
		public void remove_OnKeyDown(ISymeTixVideoCapture6Events_OnKeyDownEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnKeyDownDelegate && true==eventSinkHelper.m_OnKeyDownDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnKeyUp under the shared lock. Two quick add_ calls from different
		/// threads are serialised and produce two list entries.
		/// </summary>
		public void add_OnKeyUp(ISymeTixVideoCapture6Events_OnKeyUpEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnKeyUpDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// If this call removes the only helper of any event, it releases the connection point.
		/// Example: a lone OnKeyUp handler gives eventCount 1, so removing it nulls both shared
		/// fields.
		/// </summary>
		public void remove_OnKeyUp(ISymeTixVideoCapture6Events_OnKeyUpEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnKeyUpDelegate && true==eventSinkHelper.m_OnKeyUpDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Stores newDel in a new helper's OnMotion field. The helper's cookie is written right
		/// after Advise so the later remove can pass it to Unadvise.
		/// </summary>
		public void add_OnMotion(ISymeTixVideoCapture6Events_OnMotionEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMotionDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Finds the first OnMotion helper equal to rmDel, removes it from the list, then unadvises
		/// it. That order means a throwing Unadvise still leaves the list without that helper.
		/// </summary>
		public void remove_OnMotion(ISymeTixVideoCapture6Events_OnMotionEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMotionDelegate && true==eventSinkHelper.m_OnMotionDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Subscribes newDel to OnMouseLeftDoubleClick with its own advise. There is no sharing
		/// between double-click, down and up handlers of the same button.
		/// </summary>
		public void add_OnMouseLeftDoubleClick(ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseLeftDoubleClickDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes one OnMouseLeftDoubleClick registration. Handlers for OnMouseLeftDown and
		/// OnMouseLeftUp sit in other fields and are skipped by the null check.
		/// </summary>
		public void remove_OnMouseLeftDoubleClick(ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseLeftDoubleClickDelegate && true==eventSinkHelper.m_OnMouseLeftDoubleClickDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers an OnMouseLeftDown handler. If Init or Advise throws, the list and the
		/// connection point stay as they were before this call, apart from what Init itself already
		/// assigned.
		/// </summary>
		public void add_OnMouseLeftDown(ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseLeftDownDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// With list [leftDownA, leftUpB, leftDownC] and rmDel equal to C's delegate, index 0 fails
		/// Equals, index 1 fails the null check, and index 2 matches. eventCount is 3, so no
		/// release happens.
		/// </summary>
		public void remove_OnMouseLeftDown(ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseLeftDownDelegate && true==eventSinkHelper.m_OnMouseLeftDownDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnMouseLeftUp handler as a separately advised helper and appends it to the end
		/// of the shared list.
		/// </summary>
		public void add_OnMouseLeftUp(ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseLeftUpDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Unsubscribes one OnMouseLeftUp handler. When the list held only that helper, the
		/// connection point is released and the next add_ of any event calls Init again.
		/// </summary>
		public void remove_OnMouseLeftUp(ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseLeftUpDelegate && true==eventSinkHelper.m_OnMouseLeftUpDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Gives newDel its own helper for OnMouseMiddleDoubleClick. The cookie is kept on that
		/// helper, not in a separate table.
		/// </summary>
		public void add_OnMouseMiddleDoubleClick(ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseMiddleDoubleClickDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Scans for an OnMouseMiddleDoubleClick helper equal to rmDel. A miss leaves everything
		/// unchanged, including when the list is null.
		/// </summary>
		public void remove_OnMouseMiddleDoubleClick(ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseMiddleDoubleClickDelegate && true==eventSinkHelper.m_OnMouseMiddleDoubleClickDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnMouseMiddleDown using the lazily created connection point.
		/// </summary>
		public void add_OnMouseMiddleDown(ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseMiddleDownDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes the first matching OnMouseMiddleDown helper and unadvises it by its cookie.
		/// Example: a list of one helper reaches the cleanup branch because eventCount is 1.
		/// </summary>
		public void remove_OnMouseMiddleDown(ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseMiddleDownDelegate && true==eventSinkHelper.m_OnMouseMiddleDownDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnMouseMiddleUp subscription. Each add_ appends, so helpers stay in the order
		/// their events were subscribed.
		/// </summary>
		public void add_OnMouseMiddleUp(ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseMiddleUpDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Only the OnMouseMiddleUp field is compared. The same delegate instance cannot appear in
		/// another event's field, because each field has its own delegate type.
		/// </summary>
		public void remove_OnMouseMiddleUp(ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseMiddleUpDelegate && true==eventSinkHelper.m_OnMouseMiddleUpDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Subscribes newDel to OnMouseRightDoubleClick with a new helper and cookie.
		/// </summary>
		public void add_OnMouseRightDoubleClick(ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseRightDoubleClickDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes one OnMouseRightDoubleClick subscription. The connection point is released only
		/// if that helper was the last entry in the whole list.
		/// </summary>
		public void remove_OnMouseRightDoubleClick(ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseRightDoubleClickDelegate && true==eventSinkHelper.m_OnMouseRightDoubleClickDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnMouseRightDown. If m_ConnectionPoint is already set, Init is
		/// skipped and the existing list keeps growing.
		/// </summary>
		public void add_OnMouseRightDown(ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseRightDownDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Example: handlers X for OnMouseRightDown and Y for OnStart give [xHelper, yHelper].
		/// Removing X sees eventCount 2, so Y's registration and the connection point remain.
		/// </summary>
		public void remove_OnMouseRightDown(ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseRightDownDelegate && true==eventSinkHelper.m_OnMouseRightDownDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnMouseRightUp handler with its own Advise call and appends its helper to the
		/// shared list.
		/// </summary>
		public void add_OnMouseRightUp(ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseRightUpDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Finds and drops the first OnMouseRightUp helper whose delegate Equals rmDel, then
		/// breaks. Any later duplicates need further calls.
		/// </summary>
		public void remove_OnMouseRightUp(ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseRightUpDelegate && true==eventSinkHelper.m_OnMouseRightUpDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnMouseWheelDown. The new helper's other event fields stay null, so
		/// only this event's remove_ can find it.
		/// </summary>
		public void add_OnMouseWheelDown(ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseWheelDownDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes one OnMouseWheelDown handler. The unadvise uses the matched helper's own cookie,
		/// never the index it had in the list.
		/// </summary>
		public void remove_OnMouseWheelDown(ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseWheelDownDelegate && true==eventSinkHelper.m_OnMouseWheelDownDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Subscribes newDel to OnMouseWheelUp with a separate advise, independent of any
		/// OnMouseWheelDown handler.
		/// </summary>
		public void add_OnMouseWheelUp(ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseWheelUpDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Looks only at OnMouseWheelUp fields. When the list had one entry, a match also releases
		/// the connection point and nulls the list.
		/// </summary>
		public void remove_OnMouseWheelUp(ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseWheelUpDelegate && true==eventSinkHelper.m_OnMouseWheelUpDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnMouseX1DoubleClick handler, creating the connection point first if no
		/// subscriptions are active.
		/// </summary>
		public void add_OnMouseX1DoubleClick(ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseX1DoubleClickDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes the first OnMouseX1DoubleClick helper equal to rmDel. Example: with two such
		/// helpers for different objects' methods, only the one with the same target and method
		/// matches.
		/// </summary>
		public void remove_OnMouseX1DoubleClick(ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseX1DoubleClickDelegate && true==eventSinkHelper.m_OnMouseX1DoubleClickDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnMouseX1Down with a new sink helper and its cookie.
		/// </summary>
		public void add_OnMouseX1Down(ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseX1DownDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Drops one OnMouseX1Down registration. RemoveAt happens before Unadvise, and break
		/// follows, so the shortened list is never indexed further.
		/// </summary>
		public void remove_OnMouseX1Down(ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseX1DownDelegate && true==eventSinkHelper.m_OnMouseX1DownDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnMouseX1Up handler; as with all add_ methods, the helper goes into the list
		/// only after a successful Advise.
		/// </summary>
		public void add_OnMouseX1Up(ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseX1UpDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Unsubscribes one OnMouseX1Up handler, releasing the connection point if the list becomes
		/// empty.
		/// </summary>
		public void remove_OnMouseX1Up(ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseX1UpDelegate && true==eventSinkHelper.m_OnMouseX1UpDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Subscribes newDel to OnMouseX2DoubleClick through its own helper and advise cookie.
		/// </summary>
		public void add_OnMouseX2DoubleClick(ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseX2DoubleClickDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Matches the OnMouseX2DoubleClick field against rmDel. Helpers for the X1 button events
		/// are never considered here.
		/// </summary>
		public void remove_OnMouseX2DoubleClick(ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseX2DoubleClickDelegate && true==eventSinkHelper.m_OnMouseX2DoubleClickDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers an OnMouseX2Down handler on the shared connection point, under the lock on
		/// this instance.
		/// </summary>
		public void add_OnMouseX2Down(ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseX2DownDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes one OnMouseX2Down helper. Example: list [a, b] where b matches; RemoveAt(1)
		/// leaves [a], Unadvise uses b's cookie, and eventCount 2 means no release.
		/// </summary>
		public void remove_OnMouseX2Down(ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseX2DownDelegate && true==eventSinkHelper.m_OnMouseX2DownDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds newDel for OnMouseX2Up as one more advised helper at the end of the list.
		/// </summary>
		public void add_OnMouseX2Up(ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnMouseX2UpDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes the first OnMouseX2Up helper equal to rmDel. A null list, meaning no active
		/// subscriptions, makes the call return without work.
		/// </summary>
		public void remove_OnMouseX2Up(ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnMouseX2UpDelegate && true==eventSinkHelper.m_OnMouseX2UpDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnStart. Subscribing the same handler to OnStop as well needs a
		/// separate add_OnStop call and creates a second helper.
		/// </summary>
		public void add_OnStart(ISymeTixVideoCapture6Events_OnStartEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnStartDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Only OnStart fields are compared. Removing the single remaining helper triggers the
		/// shared cleanup, after which another add_ re-runs Init.
		/// </summary>
		public void remove_OnStart(ISymeTixVideoCapture6Events_OnStartEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnStartDelegate && true==eventSinkHelper.m_OnStartDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnStop subscription with its own helper, cookie and list entry.
		/// </summary>
		public void add_OnStop(ISymeTixVideoCapture6Events_OnStopEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnStopDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Example: after add_OnStart(h1) and add_OnStop(h2), the list is [startHelper,
		/// stopHelper]. remove_OnStop(h2) skips index 0, matches index 1, and keeps the connection
		/// point because eventCount was 2.
		/// </summary>
		public void remove_OnStop(ISymeTixVideoCapture6Events_OnStopEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnStopDelegate && true==eventSinkHelper.m_OnStopDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnTVTunerTuneChannels. The provider places no limit on how many
		/// helpers the list may hold.
		/// </summary>
		public void add_OnTVTunerTuneChannels(ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnTVTunerTuneChannelsDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes one OnTVTunerTuneChannels subscription, unadvising it with its saved cookie and
		/// releasing the connection point if the list is left empty.
		/// </summary>
		public void remove_OnTVTunerTuneChannels(ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnTVTunerTuneChannelsDelegate && true==eventSinkHelper.m_OnTVTunerTuneChannelsDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Subscribes newDel to OnAudioVUMeterImageS1H. Each of the four OnAudioVUMeterImage events
		/// keeps handlers in its own field, so they never interfere with each other.
		/// </summary>
		public void add_OnAudioVUMeterImageS1H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnAudioVUMeterImageS1HDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Matches only OnAudioVUMeterImageS1H fields. Handlers for S1I, S2H or S2I with the same
		/// underlying method are different delegate types and are never removed here.
		/// </summary>
		public void remove_OnAudioVUMeterImageS1H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnAudioVUMeterImageS1HDelegate && true==eventSinkHelper.m_OnAudioVUMeterImageS1HDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Registers newDel for OnAudioVUMeterImageS1I with a new advised helper.
		/// </summary>
		public void add_OnAudioVUMeterImageS1I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnAudioVUMeterImageS1IDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Removes the first OnAudioVUMeterImageS1I helper equal to rmDel. When eventCount was 1,
		/// the connection point and list are cleared together.
		/// </summary>
		public void remove_OnAudioVUMeterImageS1I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnAudioVUMeterImageS1IDelegate && true==eventSinkHelper.m_OnAudioVUMeterImageS1IDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Adds an OnAudioVUMeterImageS2H handler, running Init first if no connection point is
		/// currently held.
		/// </summary>
		public void add_OnAudioVUMeterImageS2H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler newDel)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
				{
					Init();
				}
				VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
				int nCookie;
				m_ConnectionPoint.Advise(eventSinkHelper, out nCookie);
				eventSinkHelper.m_dwCookie = nCookie;
				eventSinkHelper.m_OnAudioVUMeterImageS2HDelegate = newDel;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}

		/// <summary>
		/// Unsubscribes one OnAudioVUMeterImageS2H handler. Like every remove_ here, it stops at
		/// the first match and leaves later duplicates advised.
		/// </summary>
		public void remove_OnAudioVUMeterImageS2H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler rmDel)
		{
			lock(this)
			{
				if (null != m_aEventSinkHelpers)
				{
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper eventSinkHelper;
					int eventCount = m_aEventSinkHelpers.Count;		
					for(int i=0;i<eventCount;++i)
					{
						eventSinkHelper = (VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)m_aEventSinkHelpers[i];
						if(null != eventSinkHelper.m_OnAudioVUMeterImageS2HDelegate && true==eventSinkHelper.m_OnAudioVUMeterImageS2HDelegate.Equals(rmDel))
						{
							m_aEventSinkHelpers.RemoveAt(i);
							m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
							if (eventCount == 1) // if we removed the last element, then clean up
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Keeps the COM object as a connection point container and does nothing else. Looking up
		/// the connection point waits for the first add_.
		/// </summary>
		public ISymeTixVideoCapture6Events_EventProvider(object pPointContainer)
		{
			// The cast throws InvalidCastException for an object that does not implement
			// IConnectionPointContainer. A null argument passes the cast and only fails when the
			// first add_ reaches Init.
			m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)pPointContainer;
		}

		#region IDisposable
		/// <summary>
		/// Runs the instance's non-public Finalize method through reflection, so disposal and
		/// finalization share one cleanup path. It then asks the garbage collector not to run the
		/// finalizer a second time.
		/// </summary>
		public void Dispose()
		{
		    // Finalize is protected, so the lookup needs the NonPublic and Instance binding flags.
		    // Invoke passes null because Finalize takes no arguments.
		    typeof(ISymeTixVideoCapture6Events_EventProvider).GetMethod("Finalize", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(this, null);
		    // Runs only after the reflective call returns. If that call throws, finalization is
		    // not suppressed.
		    GC.SuppressFinalize(this);
		}
		#endregion
	}
}
