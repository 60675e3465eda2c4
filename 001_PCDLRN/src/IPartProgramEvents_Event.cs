/*
 * Exposes the part-program COM event source as ordinary .NET events and tears the connection down
 * when finished. The interface declares fourteen events. Its ComEventInterface attribute names
 * IPartProgramEvents as the COM source and IPartProgramEvents_EventProvider as the class that
 * implements them. The provider implements each event explicitly and hands every subscribe or
 * unsubscribe to its add_ or remove_ method of the same name. Finalize works on two of the
 * provider's fields: the connection point, and the list of sink helpers, each of which holds the
 * cookie needed to unadvise it.
 */
namespace PCDLRN
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The runtime reads ComEventInterface to pair this managed interface with the COM source
    /// interface and to find the provider class that implements the events when a handler is
    /// hooked. ComVisible(false) keeps it out of COM registration, and FHidden marks it hidden in
    /// the type library.
    /// </summary>
    [ComEventInterface(typeof(IPartProgramEvents), typeof(IPartProgramEvents_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IPartProgramEvents_Event
    {
        event IPartProgramEvents_OnObjectAboutToExecuteEventHandler OnObjectAboutToExecute;
        event IPartProgramEvents_OnObjectExecutedEventHandler OnObjectExecuted;
        event IPartProgramEvents_OnStartExecutionEventHandler OnStartExecution;
        event IPartProgramEvents_OnEndExecutionEventHandler OnEndExecution;
        event IPartProgramEvents_OnAddObjectEventHandler OnAddObject;
        event IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler OnExecuteDialogErrorMsg;
        event IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler OnExecuteDialogStatusMsg;
        event IPartProgramEvents_OnObjectAboutToExecute2EventHandler OnObjectAboutToExecute2;
        event IPartProgramEvents_OnObjectExecuted2EventHandler OnObjectExecuted2;
        event IPartProgramEvents_OnWorkOffsetEventHandler OnWorkOffset;
        event IPartProgramEvents_OnToolOffsetEventHandler OnToolOffset;
        event IPartProgramEvents_OnWriteCncVarEventHandler OnWriteCncVar;
        event IPartProgramEvents_OnReadCncVarEventHandler OnReadCncVar;
        event IPartProgramEvents_OnGuessEventHandler OnGuess;
    }

    internal sealed partial class IPartProgramEvents_EventProvider
    {
        /// <summary>
        /// These are explicit implementations, so the events are reached only through an
        /// IPartProgramEvents_Event reference. Each accessor passes the delegate unchanged to the
        /// provider method of the same name, so any change to how sinks are registered belongs in
        /// those methods. The thirteen events below follow the same pattern.
        /// </summary>
        event IPartProgramEvents_OnObjectAboutToExecuteEventHandler IPartProgramEvents_Event.OnObjectAboutToExecute
        {
            add { this.add_OnObjectAboutToExecute(value); }
            remove { this.remove_OnObjectAboutToExecute(value); }
        }

        event IPartProgramEvents_OnObjectExecutedEventHandler IPartProgramEvents_Event.OnObjectExecuted
        {
            add { this.add_OnObjectExecuted(value); }
            remove { this.remove_OnObjectExecuted(value); }
        }

        event IPartProgramEvents_OnStartExecutionEventHandler IPartProgramEvents_Event.OnStartExecution
        {
            add { this.add_OnStartExecution(value); }
            remove { this.remove_OnStartExecution(value); }
        }

        event IPartProgramEvents_OnEndExecutionEventHandler IPartProgramEvents_Event.OnEndExecution
        {
            add { this.add_OnEndExecution(value); }
            remove { this.remove_OnEndExecution(value); }
        }

        event IPartProgramEvents_OnAddObjectEventHandler IPartProgramEvents_Event.OnAddObject
        {
            add { this.add_OnAddObject(value); }
            remove { this.remove_OnAddObject(value); }
        }

        event IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler IPartProgramEvents_Event.OnExecuteDialogErrorMsg
        {
            add { this.add_OnExecuteDialogErrorMsg(value); }
            remove { this.remove_OnExecuteDialogErrorMsg(value); }
        }

        event IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler IPartProgramEvents_Event.OnExecuteDialogStatusMsg
        {
            add { this.add_OnExecuteDialogStatusMsg(value); }
            remove { this.remove_OnExecuteDialogStatusMsg(value); }
        }

        event IPartProgramEvents_OnObjectAboutToExecute2EventHandler IPartProgramEvents_Event.OnObjectAboutToExecute2
        {
            add { this.add_OnObjectAboutToExecute2(value); }
            remove { this.remove_OnObjectAboutToExecute2(value); }
        }

        event IPartProgramEvents_OnObjectExecuted2EventHandler IPartProgramEvents_Event.OnObjectExecuted2
        {
            add { this.add_OnObjectExecuted2(value); }
            remove { this.remove_OnObjectExecuted2(value); }
        }

        event IPartProgramEvents_OnWorkOffsetEventHandler IPartProgramEvents_Event.OnWorkOffset
        {
            add { this.add_OnWorkOffset(value); }
            remove { this.remove_OnWorkOffset(value); }
        }

        event IPartProgramEvents_OnToolOffsetEventHandler IPartProgramEvents_Event.OnToolOffset
        {
            add { this.add_OnToolOffset(value); }
            remove { this.remove_OnToolOffset(value); }
        }

        event IPartProgramEvents_OnWriteCncVarEventHandler IPartProgramEvents_Event.OnWriteCncVar
        {
            add { this.add_OnWriteCncVar(value); }
            remove { this.remove_OnWriteCncVar(value); }
        }

        event IPartProgramEvents_OnReadCncVarEventHandler IPartProgramEvents_Event.OnReadCncVar
        {
            add { this.add_OnReadCncVar(value); }
            remove { this.remove_OnReadCncVar(value); }
        }

        event IPartProgramEvents_OnGuessEventHandler IPartProgramEvents_Event.OnGuess
        {
            add { this.add_OnGuess(value); }
            remove { this.remove_OnGuess(value); }
        }

        // Called by Dispose: unadvises every sink still held and lets the connection point go.
        public void Finalize()
        {
            // Locking the provider instance means any other code that locks the same object waits
            // while sinks are unadvised and the fields are cleared.
            lock (this)
            {
                // A null connection point means teardown already ran (it is nulled below) or none
                // was set, so a second call returns here and no sink is unadvised twice.
                if (this.m_ConnectionPoint == null)
                {
                    return;
                }
                foreach (IPartProgramEvents_SinkHelper sink in this.m_aEventSinkHelpers)
                {
                    // Each sink helper carries the cookie handed back when it was advised;
                    // Unadvise needs that cookie to detach exactly that sink, and it must run
                    // while the connection point is still held.
                    this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                }
                // The release comes only after the loop, because every Unadvise call goes through
                // this reference; releasing it first would leave the loop calling into a released
                // COM object.
                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                this.m_ConnectionPoint = null;
                // Clearing both fields leaves the provider in the state the null check above tests
                // for, so later calls do nothing.
                this.m_aEventSinkHelpers = null;
            }
        }
    }
}
