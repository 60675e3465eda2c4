/*
 * Connects .NET delegates to the COM connection-point events of a part-program source object. The
 * constructor only stores that source as an IConnectionPointContainer. The first add_ call for any
 * event runs Init, which finds the IPartProgramEvents connection point and creates the shared
 * helper list. Each add_ method advises a new IPartProgramEvents_SinkHelper carrying one handler,
 * and each remove_ method unadvises the first matching helper. When the last helper goes, the
 * remove_ method releases the connection point and nulls both fields, so a later add_ goes through
 * Init again. All add_ and remove_ methods lock on the instance, so the list and the connection
 * point change under one thread at a time.
 */
using System.Runtime.InteropServices;
using System;
using System.Collections;

namespace PCDLRN
{
    #region Event Provider for IPartProgramEvents Interface

    internal sealed partial class IPartProgramEvents_EventProvider : IPartProgramEvents_Event, IDisposable
    {
        

        /// <summary>
        /// The source object set by the constructor. Init asks it for the connection point every
        /// time m_ConnectionPoint is null, so it must stay set for the provider's whole life.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one IPartProgramEvents_SinkHelper per successful add_ call, of any event kind, in
        /// the order added. It is null before the first add_ and again after the last removal, in
        /// step with m_ConnectionPoint.
        /// </summary>
        private ArrayList m_aEventSinkHelpers;
        /// <summary>
        /// The single connection point shared by every helper. A null value means not connected,
        /// and each add_ method treats that as the cue to call Init.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Called only from add_ methods, inside the lock, while m_ConnectionPoint is null.
        /// </summary>
        private void Init()
        {
            // The GUID comes from the interface's type metadata, so the container is asked for the
            // IPartProgramEvents connection point and not any other outgoing interface it exposes.
            Guid guid = typeof(IPartProgramEvents).GUID;
            this.m_ConnectionPointContainer.FindConnectionPoint(ref guid, out this.m_ConnectionPoint);
            // A fresh list replaces the field. Init only runs when both fields are null (initially
            // or after the last removal), so no live helper is dropped here.
            this.m_aEventSinkHelpers = new ArrayList();
        }

        /// <summary>
        /// Each call makes a separate sink instead of combining delegates. Registering the same
        /// handler twice therefore advises two sinks, and both stay until two matching removes are
        /// made.
        /// </summary>
        public void add_OnObjectAboutToExecute(IPartProgramEvents_OnObjectAboutToExecuteEventHandler handler)
        {
            // Locking on the instance serializes this method with every other add_ and remove_, so
            // the null check, Init and the list update cannot interleave between threads.
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    // Connects lazily: no COM connection exists until a handler is added.
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                // Advise returns the cookie straight into the helper's m_dwCookie, which remove_
                // later passes to Unadvise. If Advise throws, the helper is never added to the
                // list.
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Only this event's delegate field is set on the new helper. Its other event
                // fields stay null, so remove_ methods for other events skip it.
                helper.m_OnObjectAboutToExecuteDelegate = handler;
                // Added after a successful Advise, so every helper in the list has a valid cookie.
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes at most one helper: the earliest in the list whose OnObjectAboutToExecute
        /// delegate equals handler. With no match, or with a null list, the call has no effect.
        /// </summary>
        public void remove_OnObjectAboutToExecute(IPartProgramEvents_OnObjectAboutToExecuteEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    // Count is taken once before the loop. The method returns right after
                    // RemoveAt, so this now-stale count is never used to index the shorter list.
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Delegate.Equals compares target and method, so an equal delegate
                            // created separately still matches. Example: with helpers [OnAddObject
                            // sink, sink for A, sink for A] and handler A, index 0 is skipped
                            // because its field is null, index 1 is removed, and index 2 stays.
                            if (helper.m_OnObjectAboutToExecuteDelegate != null && helper.m_OnObjectAboutToExecuteDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                // The helper is already out of the list, and its saved cookie
                                // tells the source which advise to cancel.
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Count is the size before removal. With 3 helpers, count is 3,
                                // two helpers remain and the connection stays. With 1 helper,
                                // count is 1 and the list is now empty.
                                if (count > 1)
                                {
                                    return;
                                }
                                // Releases this provider's runtime wrapper reference to the
                                // connection point once no helper needs it.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // Clearing both fields returns the provider to its
                                // just-constructed state, so the next add_ of any event runs Init
                                // again.
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Same lazy-connect and one-sink-per-handler steps as add_OnObjectAboutToExecute, with the
        /// handler kept in m_OnObjectExecutedDelegate. The connection stays open while this helper
        /// is listed, because remove_ methods release it only when one helper remains.
        /// </summary>
        public void add_OnObjectExecuted(IPartProgramEvents_OnObjectExecutedEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                // Testing the connection point rather than the list is enough, because Init sets
                // both and the remove_ methods clear both together.
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                // Advise runs before the helper joins the list, so a failed Advise leaves the list
                // unchanged.
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OnObjectExecutedDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Matches on m_OnObjectExecutedDelegate only. A handler added twice needs two calls here,
        /// and each call takes the earliest remaining match.
        /// </summary>
        public void remove_OnObjectExecuted(IPartProgramEvents_OnObjectExecutedEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                // A null list means nothing was ever added, or everything was removed, so there is
                // no cookie to unadvise.
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Helpers for other events hold null in this field and fail the first
                            // test before Equals runs.
                            if (helper.m_OnObjectExecutedDelegate != null && helper.m_OnObjectExecutedDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Returning while other helpers remain keeps the shared connection
                                // point alive for their events.
                                if (count > 1)
                                {
                                    return;
                                }
                                // Reached only when this was the sole helper, whatever event it
                                // was for.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Registers one sink whose m_OnStartExecutionDelegate is the handler, connecting first if
        /// no connection point is held.
        /// </summary>
        public void add_OnStartExecution(IPartProgramEvents_OnStartExecutionEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    // Init also replaces the list, which is safe here because the list is null
                    // whenever the connection point is.
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                // Each advise gets its own cookie, so two sinks for the same handler can be
                // cancelled independently.
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OnStartExecutionDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the first helper whose start-execution delegate equals handler, then unadvises
        /// its cookie.
        /// </summary>
        public void remove_OnStartExecution(IPartProgramEvents_OnStartExecutionEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    // With count 0 the do-while is skipped. That state arises when the list exists
                    // but is empty, for example after an add_ whose Advise threw following Init.
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Delegate equality, not reference identity, decides the match.
                            if (helper.m_OnStartExecutionDelegate != null && helper.m_OnStartExecutionDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    return;
                                }
                                // Release happens after Unadvise, so the cookie is cancelled while
                                // the connection point is still held.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds one advised sink carrying the end-execution handler to the shared list.
        /// </summary>
        public void add_OnEndExecution(IPartProgramEvents_OnEndExecutionEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                // The cookie is written into the helper before its delegate is set.
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OnEndExecutionDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Matches m_OnEndExecutionDelegate. If no helper matches, nothing is unadvised and the
        /// connection is left as it was.
        /// </summary>
        public void remove_OnEndExecution(IPartProgramEvents_OnEndExecutionEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Example: two sinks registered with handler B give the list [B, B].
                            // The first call removes index 0 (count 2, so it returns with the
                            // connection kept). The second call removes the last sink and releases
                            // the connection.
                            if (helper.m_OnEndExecutionDelegate != null && helper.m_OnEndExecutionDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    return;
                                }
                                // After this the provider holds no COM reference until the next
                                // add_.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Registers the add-object handler on its own sink. Like the other add_ methods, it never
        /// checks whether the handler is already present.
        /// </summary>
        public void add_OnAddObject(IPartProgramEvents_OnAddObjectEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                // Advise hands the helper to the COM source. The helper is listed only after this
                // call returns.
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OnAddObjectDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the earliest sink whose m_OnAddObjectDelegate equals handler and cancels its
        /// advise.
        /// </summary>
        public void remove_OnAddObject(IPartProgramEvents_OnAddObjectEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    // Captured before any removal. It decides below whether this call empties the
                    // list.
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            if (helper.m_OnAddObjectDelegate != null && helper.m_OnAddObjectDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // If count was greater than 1, at least one other helper of any
                                // event remains, so only this sink's advise is cancelled.
                                if (count > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // Nulling the list as well as the connection point keeps the two
                                // fields in step for the null check in add_.
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for the execute-dialog error-message event, connecting on demand.
        /// </summary>
        public void add_OnExecuteDialogErrorMsg(IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // This is the only field set on the new helper, which ties the sink to this one
                // event kind for removal.
                helper.m_OnExecuteDialogErrorMsgDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Unadvises and drops the first sink whose error-message delegate equals handler.
        /// </summary>
        public void remove_OnExecuteDialogErrorMsg(IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // A helper registered for the status-message event has a null
                            // error-message field and is passed over.
                            if (helper.m_OnExecuteDialogErrorMsgDelegate != null && helper.m_OnExecuteDialogErrorMsgDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Early return keeps the connection for the remaining helpers.
                                if (count > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for the execute-dialog status-message event, sharing the connection with all
        /// other events.
        /// </summary>
        public void add_OnExecuteDialogStatusMsg(IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Setting this field distinguishes the helper from one made by
                // add_OnExecuteDialogErrorMsg.
                helper.m_OnExecuteDialogStatusMsgDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the first status-message sink equal to handler. Sinks for any other event are
        /// untouched.
        /// </summary>
        public void remove_OnExecuteDialogStatusMsg(IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    // The list may hold sinks for many events, so count covers all of them, not
                    // just status-message sinks.
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            if (helper.m_OnExecuteDialogStatusMsgDelegate != null && helper.m_OnExecuteDialogStatusMsgDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Example: one status sink plus one error sink gives count 2.
                                // Removing the status sink returns here and leaves the error sink
                                // connected.
                                if (count > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for OnObjectAboutToExecute2, stored separately from OnObjectAboutToExecute,
        /// so the two events register and unregister independently.
        /// </summary>
        public void add_OnObjectAboutToExecute2(IPartProgramEvents_OnObjectAboutToExecute2EventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Only the second-form delegate field is filled. remove_OnObjectAboutToExecute
                // tests a different field and never removes this helper.
                helper.m_OnObjectAboutToExecute2Delegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the earliest helper whose m_OnObjectAboutToExecute2Delegate equals handler.
        /// </summary>
        public void remove_OnObjectAboutToExecute2(IPartProgramEvents_OnObjectAboutToExecute2EventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // The null test keeps helpers of every other kind from reaching
                            // Equals.
                            if (helper.m_OnObjectAboutToExecute2Delegate != null && helper.m_OnObjectAboutToExecute2Delegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                // After the last helper is removed, the provider is back in its
                                // constructed state for the next add_.
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for OnObjectExecuted2 on the shared connection, creating the connection on
        /// first use.
        /// </summary>
        public void add_OnObjectExecuted2(IPartProgramEvents_OnObjectExecuted2EventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Kept apart from m_OnObjectExecutedDelegate, so removals of the first form never
                // touch this sink.
                helper.m_OnObjectExecuted2Delegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Unadvises the first sink whose OnObjectExecuted2 delegate equals handler.
        /// </summary>
        public void remove_OnObjectExecuted2(IPartProgramEvents_OnObjectExecuted2EventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            if (helper.m_OnObjectExecuted2Delegate != null && helper.m_OnObjectExecuted2Delegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // Count was read before RemoveAt, so count 1 here means the list
                                // just became empty.
                                if (count > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for the work-offset event, storing the handler in m_OnWorkOffsetDelegate.
        /// </summary>
        public void add_OnWorkOffset(IPartProgramEvents_OnWorkOffsetEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                // Advise must succeed before the helper is listed, so a failure leaves no
                // unadvisable entry.
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                helper.m_OnWorkOffsetDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes one matching work-offset sink per call, searching from the front of the list.
        /// </summary>
        public void remove_OnWorkOffset(IPartProgramEvents_OnWorkOffsetEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Only helpers created by add_OnWorkOffset can match here.
                            if (helper.m_OnWorkOffsetDelegate != null && helper.m_OnWorkOffsetDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    return;
                                }
                                // The connection point is released only once, by whichever remove_
                                // call takes out the final helper.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for the tool-offset event, following the same lock, Init and Advise order as
        /// the other add_ methods.
        /// </summary>
        public void add_OnToolOffset(IPartProgramEvents_OnToolOffsetEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // The handler goes only into the tool-offset field of the new helper.
                helper.m_OnToolOffsetDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the first tool-offset sink equal to handler and cancels its advise by cookie.
        /// </summary>
        public void remove_OnToolOffset(IPartProgramEvents_OnToolOffsetEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Equal delegates built from the same method and target match even if
                            // they are different instances.
                            if (helper.m_OnToolOffsetDelegate != null && helper.m_OnToolOffsetDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    // Other helpers still depend on the shared connection point,
                                    // so it is kept.
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for the CNC-variable write event, with its own cookie.
        /// </summary>
        public void add_OnWriteCncVar(IPartProgramEvents_OnWriteCncVarEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Stored in m_OnWriteCncVarDelegate, kept apart from the read event's field.
                helper.m_OnWriteCncVarDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the earliest write-variable sink equal to handler. Read-variable sinks with an
        /// equal delegate are not affected.
        /// </summary>
        public void remove_OnWriteCncVar(IPartProgramEvents_OnWriteCncVarEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // The field test ensures that only helpers made by add_OnWriteCncVar
                            // are candidates.
                            if (helper.m_OnWriteCncVarDelegate != null && helper.m_OnWriteCncVarDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // Both fields are null again, matching the state before the first
                                // add_.
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for the CNC-variable read event to the shared list.
        /// </summary>
        public void add_OnReadCncVar(IPartProgramEvents_OnReadCncVarEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // Only the read-variable field is set, leaving the helper invisible to every other
                // remove_ method.
                helper.m_OnReadCncVarDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Unadvises and drops the first read-variable sink equal to handler. No match leaves
        /// everything unchanged.
        /// </summary>
        public void remove_OnReadCncVar(IPartProgramEvents_OnReadCncVarEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Helpers are tested in insertion order, so the oldest matching
                            // registration is removed first.
                            if (helper.m_OnReadCncVarDelegate != null && helper.m_OnReadCncVarDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    return;
                                }
                                // Reached only when this removal empties the list.
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }

        /// <summary>
        /// Adds a sink for the OnGuess event. Like every add_ method, it connects lazily on first
        /// use.
        /// </summary>
        public void add_OnGuess(IPartProgramEvents_OnGuessEventHandler handler)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                this.m_ConnectionPoint.Advise(helper, out helper.m_dwCookie);
                // The guess handler occupies only this field of its helper.
                helper.m_OnGuessDelegate = handler;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        /// <summary>
        /// Removes the first sink whose OnGuess delegate equals handler, then cancels its advise.
        /// </summary>
        public void remove_OnGuess(IPartProgramEvents_OnGuessEventHandler handler)
        {
            lock (this)
            {
                int count;
                int i;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    count = this.m_aEventSinkHelpers.Count;
                    i = 0;
                    if (0 < count)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                            // Helpers for every other event carry null here and are skipped.
                            if (helper.m_OnGuessDelegate != null && helper.m_OnGuessDelegate.Equals(handler))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(i);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (count > 1)
                                {
                                    // Leaves the connection open because other helpers still
                                    // listen on it.
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                // With no helpers left, both fields are cleared, so the next add_
                                // reconnects through Init.
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            i++;
                        }
                        while (i < count);
                    }
                }
            }
        }



        /// <summary>
        /// Stores the container without making any connection. The first add_ triggers the
        /// connection-point lookup. The cast throws InvalidCastException if container does not
        /// expose IConnectionPointContainer.
        /// </summary>
        public IPartProgramEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }

        /// <summary>
        /// Runs this instance's Finalize directly, then GC.SuppressFinalize so the runtime does not
        /// finalize the object again later.
        /// </summary>
        public void Dispose()
        {
            this.Finalize();
            GC.SuppressFinalize(this);
        }
    }
    #endregion
    }
