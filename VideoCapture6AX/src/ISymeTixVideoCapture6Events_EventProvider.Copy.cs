namespace VideoCapture6AX {
    using System;
    
    /// <summary>
    /// Event Interface
    /// </summary>
    internal sealed partial class ISymeTixVideoCapture6Events_EventProvider : System.IDisposable {
        /// <summary>
        /// Looks up the event connection point on the container given to the constructor. It is
        /// called with the lock held, either from the first add after construction or from the
        /// first add after the last remove.
        /// </summary>
        private void Init() {
			  System.Runtime.InteropServices.ComTypes.IConnectionPoint pCP = null;
			  // Guid(byte[]) needs exactly 16 bytes. It reads the first three groups in
			  // little-endian order, so the bytes do not match the GUID's text form read left to
			  // right.
			  System.Guid IID = new System.Guid(new byte[] {
                34//'"' 
                ,28//'\x1c' 
                ,100//'d' 
                ,214//'\xd6' 
                ,113//'q' 
                ,221//'\xdd' 
                ,51//'3' 
                ,67//'C' 
                ,149//'\x95' 
                ,179//'\xb3' 
                ,148//'\x94' 
                ,52//'4' 
                ,64//'@' 
                ,29//'\x1d' 
                ,250//'\xfa' 
                ,210//'\xd2' 
                });
			  // This is the outgoing interface ID given to FindConnectionPoint. If the component
			  // has no connection point for it, the failure surfaces as an exception from the add
			  // call that triggered Init.
			  m_ConnectionPointContainer.FindConnectionPoint(ref IID, out pCP);
			  m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)pCP);
			  // A new list is made on each Init. Init runs only while m_ConnectionPoint is null,
			  // and after a release that happens only when the list is null too.
			  m_aEventSinkHelpers = new System.Collections.ArrayList();
		  }
        
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnChangedFrame</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnChangedFrame(ISymeTixVideoCapture6Events_OnChangedFrameEventHandler eventDelegate) {
				// Enter is called before the try, so the Exit in finally runs only once the lock
				// is held. All add and remove methods lock this same object, because they share
				// one list and one connection point.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					// Init runs on the first add and again after a full release, because the
					// remove path sets m_ConnectionPoint back to null when the last sink goes.
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					// Each subscription gets its own sink object and its own Advise call. With 3
					// handlers across any events, the component holds 3 sinks and this list holds
					// 3 helpers.
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					// The cookie must be kept because the remove path passes it to Unadvise to
					// detach exactly this sink.
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnChangedFrameDelegate = eventDelegate;
					// If Advise throws, this line is not reached and the helper is never tracked
					// or unadvised.
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					// This runs even when Init or Advise throws, so a failed subscribe never
					// leaves the lock held.
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnChangedFrame</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnChangedFrame(ISymeTixVideoCapture6Events_OnChangedFrameEventHandler eventDelegate) {
				// This takes the same lock as every add method, so a remove cannot interleave with
				// Init or with another Advise on the shared connection point.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					// The list is null before the first add and after the last remove, so a remove
					// then does nothing. A delegate that was never added is also ignored without
					// error.
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								// Delegate equality compares the target and the method, so a new
								// delegate built from the same method on the same object still
								// matches. Helpers created for other events have this field null
								// and are skipped.
								if (((sinkHelper.m_OnChangedFrameDelegate != null) 
											&& sinkHelper.m_OnChangedFrameDelegate.Equals(eventDelegate))) {
									// Only the first match is removed, so a delegate added twice
									// needs two remove calls. The loop breaks right after
									// RemoveAt, so the shifted indices and the stale helpersCount
									// are never used again.
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									// helpersCount was read before RemoveAt, so a value above 1
									// means other sinks are still advised on the same connection
									// point. Those sinks may belong to any event, so the point
									// must stay open.
									if ((1 < helpersCount)) {
										break;
									}
									// Reached only when the removed helper was the last one in the
									// list. Every event shares this one connection point, so it is
									// released only after the sinks for all events are gone.
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									// Both fields go null together. Add paths test
									// m_ConnectionPoint and remove paths test m_aEventSinkHelpers,
									// so keeping them in step lets the next add run Init again and
									// makes a later remove a no-op.
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					// The lock is released whether or not a matching helper was found.
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnChangedFrameI</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnChangedFrameI(ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler eventDelegate) {
				// Same scheme as add_OnChangedFrame. The new sink carries only
				// m_OnChangedFrameIDelegate, and the lock also covers Init, so two threads cannot
				// both create the connection point.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnChangedFrameIDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnChangedFrameI</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnChangedFrameI(ISymeTixVideoCapture6Events_OnChangedFrameIEventHandler eventDelegate) {
				// Matches only sinks whose m_OnChangedFrameIDelegate is set. The shared connection
				// point is released only if the removed sink was the last one of any event.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnChangedFrameIDelegate != null) 
											&& sinkHelper.m_OnChangedFrameIDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnDVDeviceEvent</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnDVDeviceEvent(ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler eventDelegate) {
				// Each call advises a separate sink holding m_OnDVDeviceEventDelegate, even when
				// the same delegate was already added.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnDVDeviceEventDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnDVDeviceEvent</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnDVDeviceEvent(ISymeTixVideoCapture6Events_OnDVDeviceEventEventHandler eventDelegate) {
				// A sink added for OnDVDeviceEvent is found only through
				// m_OnDVDeviceEventDelegate. A handler attached to another event with the same
				// method is left alone.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnDVDeviceEventDelegate != null) 
											&& sinkHelper.m_OnDVDeviceEventDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnError</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnError(ISymeTixVideoCapture6Events_OnErrorEventHandler eventDelegate) {
				// The OnError subscription gets its own cookie, so it can be unadvised without
				// touching sinks for other events.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnErrorDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnError</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnError(ISymeTixVideoCapture6Events_OnErrorEventHandler eventDelegate) {
				// Removes one OnError sink per call. If other sinks remain, the connection point
				// stays open.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnErrorDelegate != null) 
											&& sinkHelper.m_OnErrorDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnVideoFrameH</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnVideoFrameH(ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler eventDelegate) {
				// This uses the same lazy Init and per-delegate sink as the other add methods.
				// Only m_OnVideoFrameHDelegate is set on the new helper.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnVideoFrameHDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnVideoFrameH</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnVideoFrameH(ISymeTixVideoCapture6Events_OnVideoFrameHEventHandler eventDelegate) {
				// helpersCount counts sinks of every event, not just OnVideoFrameH. Release
				// therefore depends on the total list becoming empty.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnVideoFrameHDelegate != null) 
											&& sinkHelper.m_OnVideoFrameHDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnVideoFrameI</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnVideoFrameI(ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler eventDelegate) {
				// One Advise per subscription. The cookie is stored on the helper before it is
				// added to the list, so every tracked helper already holds its cookie.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnVideoFrameIDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnVideoFrameI</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnVideoFrameI(ISymeTixVideoCapture6Events_OnVideoFrameIEventHandler eventDelegate) {
				// Matches on m_OnVideoFrameIDelegate and stops at the first hit, so duplicates of
				// the same delegate are removed one per call.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnVideoFrameIDelegate != null) 
											&& sinkHelper.m_OnVideoFrameIDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnKeyDown</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnKeyDown(ISymeTixVideoCapture6Events_OnKeyDownEventHandler eventDelegate) {
				// The key-down handler gets its own sink and cookie. Init is skipped while a
				// connection point is already held.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnKeyDownDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnKeyDown</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnKeyDown(ISymeTixVideoCapture6Events_OnKeyDownEventHandler eventDelegate) {
				// A delegate that was never added for OnKeyDown leaves the list and the connection
				// point untouched.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnKeyDownDelegate != null) 
											&& sinkHelper.m_OnKeyDownDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnKeyUp</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnKeyUp(ISymeTixVideoCapture6Events_OnKeyUpEventHandler eventDelegate) {
				// Same pattern as the other add methods. Only m_OnKeyUpDelegate is set, so this
				// sink is found again only by remove_OnKeyUp.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnKeyUpDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnKeyUp</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnKeyUp(ISymeTixVideoCapture6Events_OnKeyUpEventHandler eventDelegate) {
				// The loop scans at most the count read under the lock and exits on the first
				// matching m_OnKeyUpDelegate.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnKeyUpDelegate != null) 
											&& sinkHelper.m_OnKeyUpDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMotion</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMotion(ISymeTixVideoCapture6Events_OnMotionEventHandler eventDelegate) {
				// A new sink is advised even if an equal OnMotion delegate is already registered,
				// so it will be held twice.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMotionDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMotion</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMotion(ISymeTixVideoCapture6Events_OnMotionEventHandler eventDelegate) {
				// If this was the only sink left of any event, the connection point is released
				// and the next add calls Init again.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMotionDelegate != null) 
											&& sinkHelper.m_OnMotionDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseLeftDoubleClick</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseLeftDoubleClick(ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler eventDelegate) {
				// Subscribes through a helper whose only assigned delegate is
				// m_OnMouseLeftDoubleClickDelegate.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseLeftDoubleClickDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseLeftDoubleClick</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseLeftDoubleClick(ISymeTixVideoCapture6Events_OnMouseLeftDoubleClickEventHandler eventDelegate) {
				// Removing a double-click handler never affects single-click or up/down handlers,
				// because each sits in its own field on its own helper.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseLeftDoubleClickDelegate != null) 
											&& sinkHelper.m_OnMouseLeftDoubleClickDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseLeftDown</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseLeftDown(ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler eventDelegate) {
				// Each left-button-down handler costs one Advise on the shared connection point
				// and one entry in the list.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseLeftDownDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseLeftDown</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseLeftDown(ISymeTixVideoCapture6Events_OnMouseLeftDownEventHandler eventDelegate) {
				// Matches on m_OnMouseLeftDownDelegate only. On a match the helper is taken out of
				// the list before its cookie is unadvised.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseLeftDownDelegate != null) 
											&& sinkHelper.m_OnMouseLeftDownDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseLeftUp</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseLeftUp(ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler eventDelegate) {
				// Same lazy Init and per-delegate sink as the other add methods. Only
				// m_OnMouseLeftUpDelegate is set here.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseLeftUpDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseLeftUp</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseLeftUp(ISymeTixVideoCapture6Events_OnMouseLeftUpEventHandler eventDelegate) {
				// The release branch runs only when the list held exactly one helper before this
				// removal.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseLeftUpDelegate != null) 
											&& sinkHelper.m_OnMouseLeftUpDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseMiddleDoubleClick</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseMiddleDoubleClick(ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler eventDelegate) {
				// The helper holds m_OnMouseMiddleDoubleClickDelegate and the cookie returned for
				// this sink alone.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseMiddleDoubleClickDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseMiddleDoubleClick</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseMiddleDoubleClick(ISymeTixVideoCapture6Events_OnMouseMiddleDoubleClickEventHandler eventDelegate) {
				// A call with a delegate that is not registered for this event is a no-op.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseMiddleDoubleClickDelegate != null) 
											&& sinkHelper.m_OnMouseMiddleDoubleClickDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseMiddleDown</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseMiddleDown(ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler eventDelegate) {
				// A middle-button-down subscription is advised separately, so it can be removed
				// without disturbing other sinks.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseMiddleDownDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseMiddleDown</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseMiddleDown(ISymeTixVideoCapture6Events_OnMouseMiddleDownEventHandler eventDelegate) {
				// Only the first helper whose m_OnMouseMiddleDownDelegate equals the argument is
				// unadvised.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseMiddleDownDelegate != null) 
											&& sinkHelper.m_OnMouseMiddleDownDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseMiddleUp</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseMiddleUp(ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler eventDelegate) {
				// Same scheme as the other add methods. The connection point is created only if no
				// sink of any event is currently advised.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseMiddleUpDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseMiddleUp</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseMiddleUp(ISymeTixVideoCapture6Events_OnMouseMiddleUpEventHandler eventDelegate) {
				// The connection point survives this removal as long as any other helper remains
				// in the list.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseMiddleUpDelegate != null) 
											&& sinkHelper.m_OnMouseMiddleUpDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseRightDoubleClick</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseRightDoubleClick(ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler eventDelegate) {
				// The new sink carries only m_OnMouseRightDoubleClickDelegate. Its cookie is what
				// remove_OnMouseRightDoubleClick later unadvises.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseRightDoubleClickDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseRightDoubleClick</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseRightDoubleClick(ISymeTixVideoCapture6Events_OnMouseRightDoubleClickEventHandler eventDelegate) {
				// Helpers for other events keep this field null and are skipped by the null check.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseRightDoubleClickDelegate != null) 
											&& sinkHelper.m_OnMouseRightDoubleClickDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseRightDown</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseRightDown(ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler eventDelegate) {
				// Each call adds one helper. Adding the same delegate twice needs two removes to
				// undo.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseRightDownDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseRightDown</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseRightDown(ISymeTixVideoCapture6Events_OnMouseRightDownEventHandler eventDelegate) {
				// Matches on m_OnMouseRightDownDelegate. When the list empties, the component's
				// connection point is released.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseRightDownDelegate != null) 
											&& sinkHelper.m_OnMouseRightDownDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseRightUp</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseRightUp(ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler eventDelegate) {
				// Same lazy Init under the shared lock. Only m_OnMouseRightUpDelegate is set on
				// the new helper.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseRightUpDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseRightUp</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseRightUp(ISymeTixVideoCapture6Events_OnMouseRightUpEventHandler eventDelegate) {
				// A no-op when nothing is subscribed, since the list is null then.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseRightUpDelegate != null) 
											&& sinkHelper.m_OnMouseRightUpDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseWheelDown</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseWheelDown(ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler eventDelegate) {
				// A wheel-down handler gets its own sink, cookie and list entry.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseWheelDownDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseWheelDown</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseWheelDown(ISymeTixVideoCapture6Events_OnMouseWheelDownEventHandler eventDelegate) {
				// Removes at most one helper per call, the first whose m_OnMouseWheelDownDelegate
				// matches.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseWheelDownDelegate != null) 
											&& sinkHelper.m_OnMouseWheelDownDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseWheelUp</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseWheelUp(ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler eventDelegate) {
				// Same scheme as the other add methods. Only m_OnMouseWheelUpDelegate is set.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseWheelUpDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseWheelUp</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseWheelUp(ISymeTixVideoCapture6Events_OnMouseWheelUpEventHandler eventDelegate) {
				// helpersCount covers all events, so the release depends on every subscription
				// being gone, not just wheel-up ones.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseWheelUpDelegate != null) 
											&& sinkHelper.m_OnMouseWheelUpDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseX1DoubleClick</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseX1DoubleClick(ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler eventDelegate) {
				// The helper stores m_OnMouseX1DoubleClickDelegate together with its own Advise
				// cookie.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseX1DoubleClickDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseX1DoubleClick</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseX1DoubleClick(ISymeTixVideoCapture6Events_OnMouseX1DoubleClickEventHandler eventDelegate) {
				// Only sinks created by add_OnMouseX1DoubleClick have this field set, so only they
				// can match.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseX1DoubleClickDelegate != null) 
											&& sinkHelper.m_OnMouseX1DoubleClickDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseX1Down</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseX1Down(ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler eventDelegate) {
				// One Advise per X1-down subscription on the shared connection point.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseX1DownDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseX1Down</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseX1Down(ISymeTixVideoCapture6Events_OnMouseX1DownEventHandler eventDelegate) {
				// On a match the helper leaves the list and is unadvised. The connection point
				// goes only if it was the last helper.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseX1DownDelegate != null) 
											&& sinkHelper.m_OnMouseX1DownDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseX1Up</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseX1Up(ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler eventDelegate) {
				// Same lazy Init and separate sink. Only m_OnMouseX1UpDelegate is assigned.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseX1UpDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseX1Up</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseX1Up(ISymeTixVideoCapture6Events_OnMouseX1UpEventHandler eventDelegate) {
				// An unknown delegate, or an empty state after full release, leaves everything
				// unchanged.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseX1UpDelegate != null) 
											&& sinkHelper.m_OnMouseX1UpDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseX2DoubleClick</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseX2DoubleClick(ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler eventDelegate) {
				// The new sink holds only m_OnMouseX2DoubleClickDelegate. Each added copy needs
				// its own remove.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseX2DoubleClickDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseX2DoubleClick</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseX2DoubleClick(ISymeTixVideoCapture6Events_OnMouseX2DoubleClickEventHandler eventDelegate) {
				// Matches on m_OnMouseX2DoubleClickDelegate and stops at the first hit.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseX2DoubleClickDelegate != null) 
											&& sinkHelper.m_OnMouseX2DoubleClickDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseX2Down</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseX2Down(ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler eventDelegate) {
				// An X2-down handler is advised independently of every other subscription.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseX2DownDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseX2Down</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseX2Down(ISymeTixVideoCapture6Events_OnMouseX2DownEventHandler eventDelegate) {
				// Releasing here happens only when this was the single remaining helper of any
				// event.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseX2DownDelegate != null) 
											&& sinkHelper.m_OnMouseX2DownDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnMouseX2Up</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnMouseX2Up(ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler eventDelegate) {
				// Same scheme as the other add methods. Only m_OnMouseX2UpDelegate is set on the
				// helper.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnMouseX2UpDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnMouseX2Up</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnMouseX2Up(ISymeTixVideoCapture6Events_OnMouseX2UpEventHandler eventDelegate) {
				// Other events' helpers keep this field null, so they are never matched here.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnMouseX2UpDelegate != null) 
											&& sinkHelper.m_OnMouseX2UpDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnStart</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnStart(ISymeTixVideoCapture6Events_OnStartEventHandler eventDelegate) {
				// The start handler gets its own sink and cookie. Init runs only if no connection
				// point is held.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnStartDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnStart</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnStart(ISymeTixVideoCapture6Events_OnStartEventHandler eventDelegate) {
				// Only the first helper whose m_OnStartDelegate matches is unadvised.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnStartDelegate != null) 
											&& sinkHelper.m_OnStartDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnStop</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnStop(ISymeTixVideoCapture6Events_OnStopEventHandler eventDelegate) {
				// Each stop handler is one more Advise and one more list entry on the shared
				// connection point.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnStopDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnStop</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnStop(ISymeTixVideoCapture6Events_OnStopEventHandler eventDelegate) {
				// If helpers remain after this removal, the connection point and the list are both
				// kept.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnStopDelegate != null) 
											&& sinkHelper.m_OnStopDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnTVTunerTuneChannels</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnTVTunerTuneChannels(ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler eventDelegate) {
				// The new sink carries only m_OnTVTunerTuneChannelsDelegate.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnTVTunerTuneChannelsDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnTVTunerTuneChannels</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnTVTunerTuneChannels(ISymeTixVideoCapture6Events_OnTVTunerTuneChannelsEventHandler eventDelegate) {
				// Matches only sinks added for OnTVTunerTuneChannels. Release follows only when
				// the list had one helper.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnTVTunerTuneChannelsDelegate != null) 
											&& sinkHelper.m_OnTVTunerTuneChannelsDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnAudioVUMeterImageS1H</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnAudioVUMeterImageS1H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler eventDelegate) {
				// Same lazy Init and per-delegate sink. Only m_OnAudioVUMeterImageS1HDelegate is
				// set.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnAudioVUMeterImageS1HDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnAudioVUMeterImageS1H</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnAudioVUMeterImageS1H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1HEventHandler eventDelegate) {
				// Removes one matching helper per call. Duplicates need repeated calls.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnAudioVUMeterImageS1HDelegate != null) 
											&& sinkHelper.m_OnAudioVUMeterImageS1HDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnAudioVUMeterImageS1I</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnAudioVUMeterImageS1I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler eventDelegate) {
				// The helper holds m_OnAudioVUMeterImageS1IDelegate and the cookie for this sink
				// alone.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnAudioVUMeterImageS1IDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnAudioVUMeterImageS1I</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnAudioVUMeterImageS1I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS1IEventHandler eventDelegate) {
				// A handler for the S1H variant is never matched here, because it lives in a
				// different field.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnAudioVUMeterImageS1IDelegate != null) 
											&& sinkHelper.m_OnAudioVUMeterImageS1IDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnAudioVUMeterImageS2H</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnAudioVUMeterImageS2H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler eventDelegate) {
				// One Advise per subscription, as in every other add method. Only
				// m_OnAudioVUMeterImageS2HDelegate is assigned.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnAudioVUMeterImageS2HDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnAudioVUMeterImageS2H</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnAudioVUMeterImageS2H(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2HEventHandler eventDelegate) {
				// The connection point stays open while helpers for any other event remain.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnAudioVUMeterImageS2HDelegate != null) 
											&& sinkHelper.m_OnAudioVUMeterImageS2HDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnAudioVUMeterImageS2I</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnAudioVUMeterImageS2I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler eventDelegate) {
				// Same scheme as the other add methods. Only m_OnAudioVUMeterImageS2IDelegate is
				// set on the new sink.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnAudioVUMeterImageS2IDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnAudioVUMeterImageS2I</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnAudioVUMeterImageS2I(ISymeTixVideoCapture6Events_OnAudioVUMeterImageS2IEventHandler eventDelegate) {
				// Matches on m_OnAudioVUMeterImageS2IDelegate and exits after the first match.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnAudioVUMeterImageS2IDelegate != null) 
											&& sinkHelper.m_OnAudioVUMeterImageS2IDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Adds a delegate that is to be fired when <font color="#a31515">OnAudioVUMeterValues</font> of the coclass is fired.
        /// If the connection point to which the event sink delegate has not been advised,
        /// the first attempt to add a delegate initializes it.
        /// </summary>
        public void add_OnAudioVUMeterValues(ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler eventDelegate) {
				// The VU meter values handler gets its own sink, cookie and list entry under the
				// shared lock.
				object obj = this;
				System.Threading.Monitor.Enter(obj);
				try {
					if ((m_ConnectionPoint == null)) {
						Init();
					}
					VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = new VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper();
					int cookie = 0;
					m_ConnectionPoint.Advise(sinkHelper, out cookie);
					sinkHelper.m_dwCookie = cookie;
					sinkHelper.m_OnAudioVUMeterValuesDelegate = eventDelegate;
					m_aEventSinkHelpers.Add(sinkHelper);
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Removes a delegate that was added for <font color="#a31515">OnAudioVUMeterValues</font> of the coclass.
        /// When the last delegate is removed, the connection point is released.
        /// </summary>
        public void remove_OnAudioVUMeterValues(ISymeTixVideoCapture6Events_OnAudioVUMeterValuesEventHandler eventDelegate) {
				// Does nothing when the list is null or no helper holds an equal
				// m_OnAudioVUMeterValuesDelegate.
				object obj = this;
            System.Threading.Monitor.Enter(obj);
				try {
					if ((m_aEventSinkHelpers != null)) {
						int helpersCount = m_aEventSinkHelpers.Count;
						int i = 0;
						if ((0 < helpersCount)) {
							do  {
								VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper sinkHelper = ((VideoCapture6AX.ISymeTixVideoCapture6Events_SinkHelper)(m_aEventSinkHelpers[i]));
								if (((sinkHelper.m_OnAudioVUMeterValuesDelegate != null) 
											&& sinkHelper.m_OnAudioVUMeterValuesDelegate.Equals(eventDelegate))) {
									m_aEventSinkHelpers.RemoveAt(i);
									m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if ((1 < helpersCount)) {
										break;
									}
									System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
									break;
								}
								i = (i + 1);
							}
							while ((i < helpersCount));
						}
					}
				}
				finally {
					System.Threading.Monitor.Exit(obj);
				}
			}
		
        /// <summary>
        /// Constructor
        /// </summary>
        public ISymeTixVideoCapture6Events_EventProvider(object container) {
            // The cast queries the COM object for IConnectionPointContainer and throws
            // InvalidCastException if it is not supported. A wrong container therefore fails here
            // rather than at the first add.
            m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }
        
        /// <summary>
        /// Dispose
        /// </summary>
        public void Dispose() {
			// After the explicit Finalize call, SuppressFinalize keeps the garbage collector from
			// finalizing this object a second time.
			Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
