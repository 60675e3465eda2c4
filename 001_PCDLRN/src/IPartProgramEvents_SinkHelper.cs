namespace PCDLRN
{
    using System.Runtime.InteropServices;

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

        public int m_dwCookie;

        internal IPartProgramEvents_SinkHelper()
        {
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

        public void OnObjectAboutToExecute(Command a)
        {
            if (this.m_OnObjectAboutToExecuteDelegate != null)
            {
                this.m_OnObjectAboutToExecuteDelegate(a);
            }
        }

        public void OnObjectExecuted(Command a)
        {
            if (this.m_OnObjectExecutedDelegate != null)
            {
                this.m_OnObjectExecutedDelegate(a);
            }
        }

        public void OnStartExecution()
        {
            if (this.m_OnStartExecutionDelegate != null)
            {
                this.m_OnStartExecutionDelegate();
            }
        }

        public void OnEndExecution(int a)
        {
            if (this.m_OnEndExecutionDelegate != null)
            {
                this.m_OnEndExecutionDelegate(a);
            }
        }

        public void OnAddObject(Command a)
        {
            if (this.m_OnAddObjectDelegate != null)
            {
                this.m_OnAddObjectDelegate(a);
            }
        }

        public void OnExecuteDialogErrorMsg(string a)
        {
            if (this.m_OnExecuteDialogErrorMsgDelegate != null)
            {
                this.m_OnExecuteDialogErrorMsgDelegate(a);
            }
        }

        public void OnExecuteDialogStatusMsg(string a)
        {
            if (this.m_OnExecuteDialogStatusMsgDelegate != null)
            {
                this.m_OnExecuteDialogStatusMsgDelegate(a);
            }
        }

        public void OnObjectAboutToExecute2(Command a, int b)
        {
            if (this.m_OnObjectAboutToExecute2Delegate != null)
            {
                this.m_OnObjectAboutToExecute2Delegate(a, b);
            }
        }

        public void OnObjectExecuted2(Command a, int b)
        {
            if (this.m_OnObjectExecuted2Delegate != null)
            {
                this.m_OnObjectExecuted2Delegate(a, b);
            }
        }

        public void OnWorkOffset(double a, double b, double c, double d, double e, double f, string g, string h, string i)
        {
            if (this.m_OnWorkOffsetDelegate != null)
            {
                this.m_OnWorkOffsetDelegate(a, b, c, d, e, f, g, h, i);
            }
        }

        public void OnToolOffset(double a, double b, string c, string d, string e)
        {
            if (this.m_OnToolOffsetDelegate != null)
            {
                this.m_OnToolOffsetDelegate(a, b, c, d, e);
            }
        }

        public void OnWriteCncVar(int a, double b)
        {
            if (this.m_OnWriteCncVarDelegate != null)
            {
                this.m_OnWriteCncVarDelegate(a, b);
            }
        }

        public void OnReadCncVar(int a, ref double b)
        {
            if (this.m_OnReadCncVarDelegate != null)
            {
                this.m_OnReadCncVarDelegate(a, out b);
            }
        }

        public void OnGuess(Command a, int b)
        {
            if (this.m_OnGuessDelegate != null)
            {
                this.m_OnGuessDelegate(a, b);
            }
        }
    }
}
