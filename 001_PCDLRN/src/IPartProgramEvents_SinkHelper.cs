/*
 * Adapts calls on the IPartProgramEvents interface to delegate fields, so one object can receive
 * each interface method and forward it to whatever handler has been stored. The constructor sets
 * every field to null. Each interface method checks its matching field and, when it is set,
 * invokes it with the same arguments; otherwise the call returns with no effect. Handlers are
 * stored by assigning the public fields directly, and no method here reads or changes m_dwCookie.
 */
namespace PCDLRN
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// ClassInterfaceType.None exposes the object to COM only through the interfaces it implements,
    /// here IPartProgramEvents, and FHidden marks the type as hidden in type library browsers.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class IPartProgramEvents_SinkHelper : IPartProgramEvents
    {
        public IPartProgramEvents_OnObjectAboutToExecuteEventHandler m_OnObjectAboutToExecuteDelegate;

        public IPartProgramEvents_OnObjectExecutedEventHandler m_OnObjectExecutedDelegate;

        public IPartProgramEvents_OnStartExecutionEventHandler m_OnStartExecutionDelegate;

        public IPartProgramEvents_OnEndExecutionEventHandler m_OnEndExecutionDelegate;

        public IPartProgramEvents_OnAddObjectEventHandler m_OnAddObjectDelegate;

        public IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler m_OnExecuteDialogErrorMsgDelegate;

        public IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler m_OnExecuteDialogStatusMsgDelegate;

        public IPartProgramEvents_OnObjectAboutToExecute2EventHandler m_OnObjectAboutToExecute2Delegate;

        public IPartProgramEvents_OnObjectExecuted2EventHandler m_OnObjectExecuted2Delegate;

        public IPartProgramEvents_OnWorkOffsetEventHandler m_OnWorkOffsetDelegate;

        public IPartProgramEvents_OnToolOffsetEventHandler m_OnToolOffsetDelegate;

        public IPartProgramEvents_OnWriteCncVarEventHandler m_OnWriteCncVarDelegate;

        public IPartProgramEvents_OnReadCncVarEventHandler m_OnReadCncVarDelegate;

        public IPartProgramEvents_OnGuessEventHandler m_OnGuessDelegate;

        /// <summary>
        /// Holds an integer that starts at zero; nothing in this class reads it, so its value only
        /// matters to code that sets or reads it elsewhere.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Internal, so only code in this assembly can create the helper.
        /// </summary>
        internal IPartProgramEvents_SinkHelper()
        {
            // These zero and null assignments match the defaults the runtime already gives fields,
            // so any event that arrives before a handler is stored is dropped silently.
            this.m_dwCookie = 0;
            this.m_OnObjectAboutToExecuteDelegate = null;
            this.m_OnObjectExecutedDelegate = null;
            this.m_OnStartExecutionDelegate = null;
            this.m_OnEndExecutionDelegate = null;
            this.m_OnAddObjectDelegate = null;
            this.m_OnExecuteDialogErrorMsgDelegate = null;
            this.m_OnExecuteDialogStatusMsgDelegate = null;
            this.m_OnObjectAboutToExecute2Delegate = null;
            this.m_OnObjectExecuted2Delegate = null;
            this.m_OnWorkOffsetDelegate = null;
            this.m_OnToolOffsetDelegate = null;
            this.m_OnWriteCncVarDelegate = null;
            this.m_OnReadCncVarDelegate = null;
            this.m_OnGuessDelegate = null;
        }

        /// <summary>
        /// Every method below follows the same pattern: a null field means no subscriber, and the
        /// call is ignored rather than throwing; when the field is set, any exception thrown by the
        /// handler propagates back to the caller of this method.
        /// </summary>
        public void OnObjectAboutToExecute(Command command)
        {
            if (this.m_OnObjectAboutToExecuteDelegate != null)
            {
                this.m_OnObjectAboutToExecuteDelegate(command);
            }
        }

        public void OnObjectExecuted(Command command)
        {
            if (this.m_OnObjectExecutedDelegate != null)
            {
                this.m_OnObjectExecutedDelegate(command);
            }
        }

        public void OnStartExecution()
        {
            if (this.m_OnStartExecutionDelegate != null)
            {
                this.m_OnStartExecutionDelegate();
            }
        }

        /// <summary>
        /// terminationType is forwarded unchanged; this class gives the integer no meaning of its
        /// own.
        /// </summary>
        public void OnEndExecution(int terminationType)
        {
            if (this.m_OnEndExecutionDelegate != null)
            {
                this.m_OnEndExecutionDelegate(terminationType);
            }
        }

        public void OnAddObject(Command command)
        {
            if (this.m_OnAddObjectDelegate != null)
            {
                this.m_OnAddObjectDelegate(command);
            }
        }

        public void OnExecuteDialogErrorMsg(string errorMsg)
        {
            if (this.m_OnExecuteDialogErrorMsgDelegate != null)
            {
                this.m_OnExecuteDialogErrorMsgDelegate(errorMsg);
            }
        }

        public void OnExecuteDialogStatusMsg(string statusMsg)
        {
            if (this.m_OnExecuteDialogStatusMsgDelegate != null)
            {
                this.m_OnExecuteDialogStatusMsgDelegate(statusMsg);
            }
        }

        /// <summary>
        /// The 2 variants differ from the earlier methods only by the extra arm argument, which is
        /// passed through as given.
        /// </summary>
        public void OnObjectAboutToExecute2(Command command, int arm)
        {
            if (this.m_OnObjectAboutToExecute2Delegate != null)
            {
                this.m_OnObjectAboutToExecute2Delegate(command, arm);
            }
        }

        public void OnObjectExecuted2(Command command, int arm)
        {
            if (this.m_OnObjectExecuted2Delegate != null)
            {
                this.m_OnObjectExecuted2Delegate(command, arm);
            }
        }

        /// <summary>
        /// All nine values are forwarded in the same order they arrive, so the handler's parameters
        /// must follow this order.
        /// </summary>
        public void OnWorkOffset(double dX, double dY, double dZ, double rx, double ry, double rz, string file, string progname, string gcode)
        {
            if (this.m_OnWorkOffsetDelegate != null)
            {
                this.m_OnWorkOffsetDelegate(dX, dY, dZ, rx, ry, rz, file, progname, gcode);
            }
        }

        public void OnToolOffset(double dd, double dl, string file, string progname, string toolNumber)
        {
            if (this.m_OnToolOffsetDelegate != null)
            {
                this.m_OnToolOffsetDelegate(dd, dl, file, progname, toolNumber);
            }
        }

        public void OnWriteCncVar(int index, double val)
        {
            if (this.m_OnWriteCncVarDelegate != null)
            {
                this.m_OnWriteCncVarDelegate(index, val);
            }
        }

        /// <summary>
        /// The handler receives pval as an out argument and must assign it, and that value flows
        /// back to the caller through the ref parameter; with no handler stored, pval keeps
        /// whatever value the caller passed in.
        /// </summary>
        public void OnReadCncVar(int index, ref double pval)
        {
            if (this.m_OnReadCncVarDelegate != null)
            {
                this.m_OnReadCncVarDelegate(index, out pval);
            }
        }

        /// <summary>
        /// Forwards command and arm unchanged, in the same way as the 2 variants.
        /// </summary>
        public void OnGuess(Command command, int arm)
        {
            if (this.m_OnGuessDelegate != null)
            {
                this.m_OnGuessDelegate(command, arm);
            }
        }
    }
}
