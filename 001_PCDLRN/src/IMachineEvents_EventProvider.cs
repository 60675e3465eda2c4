/*
 * Bridges COM callbacks from IMachineEvents to .NET handlers: the sink helper is the object
 * advised on the connection point, and the provider keeps one sink per subscribed handler. An add_
 * method finds the connection point on first use, advises a new sink, stores the handler in that
 * sink's matching delegate field and records the sink. The matching remove_ method unadvises the
 * first sink holding an equal handler and releases the connection point once no sinks remain. The
 * sink list and connection point are shared by all twelve event kinds and guarded by locking the
 * provider instance.
 */
namespace PCDLRN
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterface(None) means no class interface is generated, so COM reaches a sink only
    /// through IMachineEvents, whose calls land on the methods below.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class IMachineEvents_SinkHelper : IMachineEvents
    {
        /// <summary>
        /// One delegate field per event; a sink created by an add_ method sets exactly one of them,
        /// so every other callback into that sink finds null and does nothing.
        /// </summary>
        public IMachineEvents_LearnHitEventHandler m_LearnHitDelegate;
        public IMachineEvents_ExecuteHitEventHandler m_ExecuteHitDelegate;
        public IMachineEvents_ErrorMsgEventHandler m_ErrorMsgDelegate;
        public IMachineEvents_CommandEventHandler m_CommandDelegate;
        public IMachineEvents_ReadoutEventHandler m_ReadoutDelegate;
        public IMachineEvents_ExecuteManualScanHitEventHandler m_ExecuteManualScanHitDelegate;
        public IMachineEvents_FeatureIDEventHandler m_FeatureIDDelegate;
        public IMachineEvents_FeatureTypeEventHandler m_FeatureTypeDelegate;
        public IMachineEvents_RMSEventHandler m_RMSDelegate;
        public IMachineEvents_DistanceToTargetEventHandler m_DistanceToTargetDelegate;
        public IMachineEvents_DistanceToClosestCADEventHandler m_DistanceToClosestCADDelegate;
        public IMachineEvents_ReadoutExtEventHandler m_ReadoutExtDelegate;
        /// <summary>
        /// Cookie returned by Advise for this sink; remove_ methods and Finalize pass it back to
        /// Unadvise to detach exactly this sink and no other.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// Called by the COM source; the null check also covers a callback that arrives after
        /// Advise but before the add_ method has stored the handler.
        /// </summary>
        public void LearnHit(double x, double y, double z, double i, double j, double k)
        {
            if (this.m_LearnHitDelegate != null)
            {
                this.m_LearnHitDelegate(x, y, z, i, j, k);
            }
        }
        
        /// <summary>
        /// Same pattern as LearnHit: the six doubles reach the ExecuteHit handler unchanged and in
        /// order, and nothing happens if this sink was created for another event.
        /// </summary>
        public void ExecuteHit(double x, double y, double z, double i, double j, double k)
        {
            if (this.m_ExecuteHitDelegate != null)
            {
                this.m_ExecuteHitDelegate(x, y, z, i, j, k);
            }
        }
        
        /// <summary>
        /// The message string and the int are handed on exactly as received; this code neither
        /// inspects nor translates errorType.
        /// </summary>
        public void ErrorMsg(string message, int errorType)
        {
            if (this.m_ErrorMsgDelegate != null)
            {
                this.m_ErrorMsgDelegate(message, errorType);
            }
        }
        
        /// <summary>
        /// Only the integer code is forwarded, and its meaning is left entirely to the handler.
        /// </summary>
        public void Command(int code)
        {
            if (this.m_CommandDelegate != null)
            {
                this.m_CommandDelegate(code);
            }
        }

        /// <summary>
        /// Readout has the same six-double shape as LearnHit and ExecuteHit and is forwarded the
        /// same way, to its own delegate.
        /// </summary>
        public void Readout(double x, double y, double z, double i, double j, double k)
        {
            if (this.m_ReadoutDelegate != null)
            {
                this.m_ReadoutDelegate(x, y, z, i, j, k);
            }
        }

        /// <summary>
        /// A sink advised for Readout or LearnHit ignores this callback because its
        /// ExecuteManualScanHit delegate stays null.
        /// </summary>
        public void ExecuteManualScanHit(double x, double y, double z, double i, double j, double k)
        {
            if (this.m_ExecuteManualScanHitDelegate != null)
            {
                this.m_ExecuteManualScanHitDelegate(x, y, z, i, j, k);
            }
        }

        /// <summary>
        /// The id string is passed on as received; FeatureID callbacks carry no numeric data.
        /// </summary>
        public void FeatureID(string id)
        {
            if (this.m_FeatureIDDelegate != null)
            {
                this.m_FeatureIDDelegate(id);
            }
        }

        /// <summary>
        /// Forwards the type string as received, to the FeatureType handler only.
        /// </summary>
        public void FeatureType(string type)
        {
            if (this.m_FeatureTypeDelegate != null)
            {
                this.m_FeatureTypeDelegate(type);
            }
        }

        /// <summary>
        /// A single double goes to the RMS handler, if this sink holds one.
        /// </summary>
        public void RMS(double rms)
        {
            if (this.m_RMSDelegate != null)
            {
                this.m_RMSDelegate(rms);
            }
        }

        /// <summary>
        /// The five doubles are forwarded in declaration order, so a handler receives them as dX,
        /// dY, dZ, t, tol.
        /// </summary>
        public void DistanceToTarget(double dX, double dY, double dZ, double t, double tol)
        {
            if (this.m_DistanceToTargetDelegate != null)
            {
                this.m_DistanceToTargetDelegate(dX, dY, dZ, t, tol);
            }
        }

        /// <summary>
        /// Same five-double shape as DistanceToTarget, but routed to a separate delegate so the two
        /// subscriptions never receive each other's callbacks.
        /// </summary>
        public void DistanceToClosestCAD(double dX, double dY, double dZ, double t, double tol)
        {
            if (this.m_DistanceToClosestCADDelegate != null)
            {
                this.m_DistanceToClosestCADDelegate(dX, dY, dZ, t, tol);
            }
        }

        /// <summary>
        /// Carries three doubles only, unlike Readout's six, and forwards them to the ReadoutExt
        /// handler if set.
        /// </summary>
        public void ReadoutExt(double x, double y, double z)
        {
            if (this.m_ReadoutExtDelegate != null)
            {
                this.m_ReadoutExtDelegate(x, y, z);
            }
        }

        /// <summary>
        /// Internal, so sinks are created only inside this assembly; a new sink starts with cookie
        /// 0 and no handler until Advise and the add_ method fill them in.
        /// </summary>
        internal IMachineEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_LearnHitDelegate = null;
            this.m_ExecuteHitDelegate = null;
            this.m_ErrorMsgDelegate = null;
            this.m_CommandDelegate = null;
            this.m_ReadoutDelegate = null;
            this.m_ExecuteManualScanHitDelegate = null;
            this.m_FeatureIDDelegate = null;
            this.m_FeatureTypeDelegate = null;
            this.m_RMSDelegate = null;
            this.m_DistanceToTargetDelegate = null;
            this.m_DistanceToClosestCADDelegate = null;
            this.m_ReadoutExtDelegate = null;
        }
    }
  
    internal sealed partial class IMachineEvents_EventProvider : IMachineEvents_Event, System.IDisposable
    {
        /// <summary>
        /// Set once by the constructor and kept, because Init asks it again for the connection
        /// point each time the provider restarts after being emptied.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Sinks currently advised, in subscription order; it is null whenever m_ConnectionPoint is
        /// null and is created together with it in Init.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// Connection point for IMachineEvents; null before the first subscription, after the last
        /// removal and after Finalize.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Called only from add_ methods, under the lock, when no connection point is held;
        /// afterwards both the connection point and an empty sink list exist.
        /// </summary>
        private void Init()
        {
            // FindConnectionPoint takes the interface id by ref, so the GUID of IMachineEvents is
            // first copied into a local.
            System.Guid guid = typeof(IMachineEvents).GUID;
            // The out argument writes straight into the field, so the caller's Advise can use
            // m_ConnectionPoint as soon as Init returns.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out this.m_ConnectionPoint);
            // A new list is made on every Init, so sinks from an earlier, released connection
            // point are never mixed with the new one.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Each call advises a new sink, even for a handler already subscribed: adding handler A
        /// twice gives two sinks and two calls to A per LearnHit, and each remove_LearnHit(A)
        /// detaches one.
        /// </summary>
        public void add_LearnHit(IMachineEvents_LearnHitEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            // Monitor.Enter sets lockTaken only once the monitor is held, so the finally block
            // exits the monitor only when it was actually acquired.
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                // True on the first subscription of any event kind, or the first after everything
                // was removed; Init creates the connection point and list the next lines depend
                // on.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                // A separate sink per subscription gives each handler its own cookie, which is
                // what lets one handler be detached without disturbing the others.
                NewSink = new IMachineEvents_SinkHelper();
                // Advise registers the sink with the COM source and writes the cookie straight
                // into the sink; if it throws, the sink is never recorded and the exception
                // propagates once the lock is released.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_LearnHitDelegate = handler;
                // Only recorded sinks can be found by remove_LearnHit and Finalize, so recording
                // happens only after Advise has succeeded.
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches the first recorded sink whose LearnHit delegate equals the handler and releases
        /// the connection point if that sink was the last one; an unknown handler, or a call when
        /// nothing is subscribed, changes nothing.
        /// </summary>
        public void remove_LearnHit(IMachineEvents_LearnHitEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                // A null list means nothing is subscribed, so the method returns without touching
                // the connection point, which is null too.
                if (this.m_aEventSinkHelpers != null)
                {
                    // count is read before any removal; the loop breaks immediately after
                    // removing, so this stale bound never indexes past the shrunken list.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Sinks created for other events have a null LearnHit delegate and are
                        // skipped, which is how one list serves all twelve event kinds.
                        if (sink.m_LearnHitDelegate != null)
                        {
                            // Delegate equality compares target and method, so a new delegate
                            // built from the same method on the same instance matches the one that
                            // was added.
                            if (sink.m_LearnHitDelegate.Equals(handler))
                            {
                                // The sink is taken out of the list, then detached on the COM side
                                // with the cookie Advise gave it.
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // count is the size before RemoveAt, so count <= 1 means the list
                                // is now empty: with one sink, count is 1 and the connection point
                                // is released; with three sinks, count is 3 and it stays.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    // Clearing both fields puts the provider back in its starting
                                    // state, so the next add_ call of any kind runs Init again.
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Same steps as add_LearnHit, except that only the ExecuteHit delegate of the new sink is
        /// set, so that sink answers ExecuteHit callbacks alone.
        /// </summary>
        public void add_ExecuteHit(IMachineEvents_ExecuteHitEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                // Any earlier subscription of any event kind has already created the connection
                // point, since all kinds share it.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // The sink is live on the COM side from here; its delegate is assigned on the next
                // line, and the sink's null check covers any callback in between.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_ExecuteHitDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Mirror of remove_LearnHit for ExecuteHit handlers; only sinks whose ExecuteHit delegate
        /// is set are candidates, so sinks of other kinds are never removed here.
        /// </summary>
        public void remove_ExecuteHit(IMachineEvents_ExecuteHitEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    // Example: with sinks [LearnHit A, ExecuteHit B], removing B reads count 2,
                    // skips index 0, removes index 1, and keeps the connection point for A because
                    // count is 2.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if (sink.m_ExecuteHitDelegate != null)
                        {
                            // Only the first match is removed; a handler added twice needs two
                            // calls to be fully detached.
                            if (sink.m_ExecuteHitDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // The check is on the whole shared list, so it fires when the
                                // removed sink was the last of any kind, not merely the last
                                // ExecuteHit one.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }               
        
        /// <summary>
        /// Subscribes an ErrorMsg handler by advising one new sink that carries only this delegate.
        /// </summary>
        public void add_ErrorMsg(IMachineEvents_ErrorMsgEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                // All add_ and remove_ methods lock the same provider instance, so a concurrent
                // add and remove of different event kinds still run one after the other.
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // The cookie written here is the only link between this sink and the COM
                // registration; losing it would leave the sink advised with no way to unadvise it.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_ErrorMsgDelegate = handler;
                // Appended at the end, so remove_ErrorMsg, which scans from index 0, finds the
                // oldest matching subscription first.
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Removes one ErrorMsg subscription matching the handler; if no sink holds an equal
        /// handler the loop simply ends and nothing changes.
        /// </summary>
        public void remove_ErrorMsg(IMachineEvents_ErrorMsgEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    // With an empty list this is never reached, because the list becomes null as
                    // soon as its last sink is removed.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if (sink.m_ErrorMsgDelegate != null)
                        {
                            if (sink.m_ErrorMsgDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                // Unadvise runs after RemoveAt; if it throws, the sink is already
                                // gone from the list and the connection point is not released in
                                // this call.
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Example: a lone ErrorMsg sink gives count 1, so after its
                                // removal the list is empty and the connection point is released
                                // rather than kept idle.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes a Command handler; like the other add_ methods it never merges with an
        /// existing sink.
        /// </summary>
        public void add_Command(IMachineEvents_CommandEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                // The connection point and list are created together, so testing the connection
                // point alone is enough to know the list exists.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // If this call throws on the very first subscription, Init has already run,
                // leaving a connection point with an empty list.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_CommandDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Removes the first Command sink holding an equal handler and detaches it from the COM
        /// source.
        /// </summary>
        public void remove_Command(IMachineEvents_CommandEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    // The loop index and the captured count are safe only because a match is
                    // followed by break and no element is removed otherwise.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if (sink.m_CommandDelegate != null)
                        {
                            // Matching uses delegate equality, not reference identity, so an
                            // unsubscribe with a newly created delegate to the same method still
                            // works.
                            if (sink.m_CommandDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // When this was the last sink, the connection point is released
                                // here rather than waiting for Dispose.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes a Readout handler through its own sink, sharing the connection point with
        /// every other subscription.
        /// </summary>
        public void add_Readout(IMachineEvents_ReadoutEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // Each Advise yields a distinct cookie for its sink, so two Readout subscriptions
                // can later be removed independently.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_ReadoutDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches one Readout subscription; other kinds' sinks in the shared list are passed over
        /// because their Readout delegate is null.
        /// </summary>
        public void remove_Readout(IMachineEvents_ReadoutEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    // Example: with sinks [Readout A, Readout A], count is 2, index 0 matches and
                    // is removed, and the second A keeps receiving Readout callbacks.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if (sink.m_ReadoutDelegate != null)
                        {
                            if (sink.m_ReadoutDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Fires only when the list held a single sink before this removal,
                                // leaving nothing advised.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes an ExecuteManualScanHit handler by advising one new sink and recording it.
        /// </summary>
        public void add_ExecuteManualScanHit(IMachineEvents_ExecuteManualScanHitEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // Until the next line runs, this sink's ExecuteManualScanHit delegate is still
                // null, so an early callback is ignored rather than failing.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_ExecuteManualScanHitDelegate = handler;
                // Recording the sink is what makes it visible to remove_ExecuteManualScanHit and
                // to Finalize.
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches the first sink whose ExecuteManualScanHit delegate equals the handler,
        /// releasing the connection point if no sinks remain.
        /// </summary>
        public void remove_ExecuteManualScanHit(IMachineEvents_ExecuteManualScanHitEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // The null test comes first so Equals is never called on a missing
                        // delegate.
                        if (sink.m_ExecuteManualScanHitDelegate != null)
                        {
                            if (sink.m_ExecuteManualScanHitDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Because count is taken before RemoveAt, the value 1 here means
                                // the list has just become empty.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes a FeatureID handler; repeated calls with the same handler create repeated
        /// sinks.
        /// </summary>
        public void add_FeatureID(IMachineEvents_FeatureIDEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                // Lazy creation means a provider with no subscriptions holds no connection point
                // at all.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // The sink is registered with the COM source here, and only afterwards does it
                // receive its handler and get recorded.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_FeatureIDDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches one FeatureID subscription matching the handler; a handler that was never added
        /// leaves everything untouched.
        /// </summary>
        public void remove_FeatureID(IMachineEvents_FeatureIDEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    // Bound fixed at the current size; safe because at most one element is removed
                    // and the loop exits right after.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if (sink.m_FeatureIDDelegate != null)
                        {
                            if (sink.m_FeatureIDDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Example: sinks [FeatureID A] and remove_FeatureID(A) gives count
                                // 1, so the connection point is released and both fields are
                                // cleared.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes a FeatureType handler with a dedicated sink whose other eleven delegates stay
        /// null.
        /// </summary>
        public void add_FeatureType(IMachineEvents_FeatureTypeEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // The cookie is stored in the sink itself, so no separate table is needed to
                // unadvise it later.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_FeatureTypeDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches the first FeatureType sink equal to the handler and unadvises it by its cookie.
        /// </summary>
        public void remove_FeatureType(IMachineEvents_FeatureTypeEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    // Nothing to scan if the list holds only sinks of other kinds; the loop ends
                    // without a match and no state changes.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if (sink.m_FeatureTypeDelegate != null)
                        {
                            if (sink.m_FeatureTypeDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Releases the connection point only when the whole shared list is
                                // empty, whatever kinds the earlier sinks were.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes an RMS handler by advising a new sink that forwards only RMS callbacks.
        /// </summary>
        public void add_RMS(IMachineEvents_RMSEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                // After a full teardown by Finalize or by removing the last sink, this check sends
                // the next subscription back through Init.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_RMSDelegate = handler;
                // Added last, so subscription order in the list follows the order of add_ calls
                // across all event kinds.
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches one RMS subscription equal to the handler; others, including duplicates of the
        /// same handler, remain advised.
        /// </summary>
        public void remove_RMS(IMachineEvents_RMSEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // A sink created for any other event has a null RMS delegate and is never
                        // matched here.
                        if (sink.m_RMSDelegate != null)
                        {
                            if (sink.m_RMSDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Example: sinks [RMS A, Command B], removing A reads count 2, so
                                // the connection point stays for B.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes a DistanceToTarget handler through a new, separately advised sink.
        /// </summary>
        public void add_DistanceToTarget(IMachineEvents_DistanceToTargetEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // All sinks share this one connection point, each distinguished only by the cookie
                // returned here.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_DistanceToTargetDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches the first DistanceToTarget sink equal to the handler and drops the connection
        /// point if it was the last sink.
        /// </summary>
        public void remove_DistanceToTarget(IMachineEvents_DistanceToTargetEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    // Count taken once before the scan; removing an element and continuing would
                    // skip the next one, which the break here avoids.
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        if (sink.m_DistanceToTargetDelegate != null)
                        {
                            if (sink.m_DistanceToTargetDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // The release depends on the list size before removal, so only the
                                // sole remaining sink triggers it.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes a DistanceToClosestCAD handler; its sink stays separate from DistanceToTarget
        /// sinks even though both carry five doubles.
        /// </summary>
        public void add_DistanceToClosestCAD(IMachineEvents_DistanceToClosestCADEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // On failure the new sink is dropped and never reaches the list, so it is never
                // unadvised later.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_DistanceToClosestCADDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches the first DistanceToClosestCAD sink holding an equal handler; DistanceToTarget
        /// sinks are never considered.
        /// </summary>
        public void remove_DistanceToClosestCAD(IMachineEvents_DistanceToClosestCADEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Only this event's delegate field is tested, so a handler subscribed to
                        // both distance events is removed from this one alone.
                        if (sink.m_DistanceToClosestCADDelegate != null)
                        {
                            if (sink.m_DistanceToClosestCADDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Example: one sink in total gives count 1, so this removal also
                                // releases the connection point and clears the list.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Subscribes a ReadoutExt handler, independent of any Readout subscription for the same
        /// handler.
        /// </summary>
        public void add_ReadoutExt(IMachineEvents_ReadoutExtEventHandler handler)
        {
            IMachineEvents_SinkHelper NewSink;
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                NewSink = new IMachineEvents_SinkHelper();
                // Advise must come after Init has run at least once for this connection point,
                // which the check above guarantees.
                this.m_ConnectionPoint.Advise(NewSink, out NewSink.m_dwCookie);
                NewSink.m_ReadoutExtDelegate = handler;
                this.m_aEventSinkHelpers.Add(NewSink);
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// Detaches the first ReadoutExt sink equal to the handler and unadvises it; a missing
        /// handler leaves all state as it was.
        /// </summary>
        public void remove_ReadoutExt(IMachineEvents_ReadoutExtEventHandler handler)
        {
            bool lockTaken = false;
            try
            {
                System.Threading.Monitor.Enter(this, ref lockTaken);
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        IMachineEvents_SinkHelper sink = (IMachineEvents_SinkHelper) this.m_aEventSinkHelpers[i];
                        // Sinks for Readout, with six doubles, are skipped because their
                        // ReadoutExt delegate is null.
                        if (sink.m_ReadoutExtDelegate != null)
                        {
                            if (sink.m_ReadoutExtDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                                // Reached only with a match, so the release happens exactly when
                                // the last advised sink of any kind is removed.
                                if (count <= 1)
                                {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                        }
                    }
                }
            }
            finally
            {
                if (lockTaken)
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        
        /// <summary>
        /// The container must implement IConnectionPointContainer, or the cast throws
        /// InvalidCastException; no connection point is looked up until the first add_ call.
        /// </summary>
        public IMachineEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) container;            
        }
        
        /// <summary>
        /// Finalize does the teardown under the lock; afterwards the provider can still accept a
        /// new handler, which would run Init again against the same container.
        /// </summary>
        public void Dispose()
        {
            this.Finalize();
            System.GC.SuppressFinalize(this);
        }
    }
}
