using System.Runtime.InteropServices;
using System;
using System.Collections;

namespace PCDLRN
{
    #region Event Sink Helper for IPartProgramEvents Interface

    internal sealed partial class IPartProgramEvents_EventProvider : IPartProgramEvents_Event, IDisposable
    {
        

        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        private ArrayList m_aEventSinkHelpers;
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pConnectionPoint = null;
            Guid tmp = new Guid(0x4725089du, 0xc54a, 0x11d3, 0x91, 181, 0, 192, 79, 121, 99, 0x27);
            this.m_ConnectionPointContainer.FindConnectionPoint(ref tmp, out pConnectionPoint);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)pConnectionPoint;
            this.m_aEventSinkHelpers = new ArrayList();
        }

        public void add_OnObjectAboutToExecute(IPartProgramEvents_OnObjectAboutToExecuteEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnObjectAboutToExecuteDelegate = (IPartProgramEvents_OnObjectAboutToExecuteEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnObjectAboutToExecute(IPartProgramEvents_OnObjectAboutToExecuteEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnObjectAboutToExecuteDelegate != null) && (helper.m_OnObjectAboutToExecuteDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnObjectExecuted(IPartProgramEvents_OnObjectExecutedEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnObjectExecutedDelegate = (IPartProgramEvents_OnObjectExecutedEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnObjectExecuted(IPartProgramEvents_OnObjectExecutedEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnObjectExecutedDelegate != null) && (helper.m_OnObjectExecutedDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnStartExecution(IPartProgramEvents_OnStartExecutionEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnStartExecutionDelegate = (IPartProgramEvents_OnStartExecutionEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnStartExecution(IPartProgramEvents_OnStartExecutionEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnStartExecutionDelegate != null) && (helper.m_OnStartExecutionDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnEndExecution(IPartProgramEvents_OnEndExecutionEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnEndExecutionDelegate = (IPartProgramEvents_OnEndExecutionEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnEndExecution(IPartProgramEvents_OnEndExecutionEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnEndExecutionDelegate != null) && (helper.m_OnEndExecutionDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnAddObject(IPartProgramEvents_OnAddObjectEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnAddObjectDelegate = (IPartProgramEvents_OnAddObjectEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnAddObject(IPartProgramEvents_OnAddObjectEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnAddObjectDelegate != null) && (helper.m_OnAddObjectDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnExecuteDialogErrorMsg(IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnExecuteDialogErrorMsgDelegate = (IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnExecuteDialogErrorMsg(IPartProgramEvents_OnExecuteDialogErrorMsgEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnExecuteDialogErrorMsgDelegate != null) && (helper.m_OnExecuteDialogErrorMsgDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnExecuteDialogStatusMsg(IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnExecuteDialogStatusMsgDelegate = (IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnExecuteDialogStatusMsg(IPartProgramEvents_OnExecuteDialogStatusMsgEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnExecuteDialogStatusMsgDelegate != null) && (helper.m_OnExecuteDialogStatusMsgDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnObjectAboutToExecute2(IPartProgramEvents_OnObjectAboutToExecute2EventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnObjectAboutToExecute2Delegate = (IPartProgramEvents_OnObjectAboutToExecute2EventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnObjectAboutToExecute2(IPartProgramEvents_OnObjectAboutToExecute2EventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnObjectAboutToExecute2Delegate != null) && (helper.m_OnObjectAboutToExecute2Delegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnObjectExecuted2(IPartProgramEvents_OnObjectExecuted2EventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnObjectExecuted2Delegate = (IPartProgramEvents_OnObjectExecuted2EventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnObjectExecuted2(IPartProgramEvents_OnObjectExecuted2EventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnObjectExecuted2Delegate != null) && (helper.m_OnObjectExecuted2Delegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnWorkOffset(IPartProgramEvents_OnWorkOffsetEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnWorkOffsetDelegate = (IPartProgramEvents_OnWorkOffsetEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnWorkOffset(IPartProgramEvents_OnWorkOffsetEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnWorkOffsetDelegate != null) && (helper.m_OnWorkOffsetDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnToolOffset(IPartProgramEvents_OnToolOffsetEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnToolOffsetDelegate = (IPartProgramEvents_OnToolOffsetEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnToolOffset(IPartProgramEvents_OnToolOffsetEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnToolOffsetDelegate != null) && (helper.m_OnToolOffsetDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnWriteCncVar(IPartProgramEvents_OnWriteCncVarEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnWriteCncVarDelegate = (IPartProgramEvents_OnWriteCncVarEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnWriteCncVar(IPartProgramEvents_OnWriteCncVarEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnWriteCncVarDelegate != null) && (helper.m_OnWriteCncVarDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnReadCncVar(IPartProgramEvents_OnReadCncVarEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnReadCncVarDelegate = (IPartProgramEvents_OnReadCncVarEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnReadCncVar(IPartProgramEvents_OnReadCncVarEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnReadCncVarDelegate != null) && (helper.m_OnReadCncVarDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }

        public void add_OnGuess(IPartProgramEvents_OnGuessEventHandler Delegate)
        {
            lock (this)
            {
                IPartProgramEvents_SinkHelper helper;
                int num;
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                helper = new IPartProgramEvents_SinkHelper();
                num = 0;
                this.m_ConnectionPoint.Advise(helper, out num);
                helper.m_dwCookie = num;
                helper.m_OnGuessDelegate = (IPartProgramEvents_OnGuessEventHandler)Delegate;
                this.m_aEventSinkHelpers.Add(helper);
            }
        }

        public void remove_OnGuess(IPartProgramEvents_OnGuessEventHandler Delegate)
        {
            lock (this)
            {
                int num;
                int num2;
                IPartProgramEvents_SinkHelper helper;
                if (this.m_aEventSinkHelpers != null)
                {
                    num = this.m_aEventSinkHelpers.Count;
                    num2 = 0;
                    if (0 < num)
                    {
                        do
                        {
                            helper = (IPartProgramEvents_SinkHelper)this.m_aEventSinkHelpers[num2];
                            if (((helper.m_OnGuessDelegate != null) && (helper.m_OnGuessDelegate.Equals(Delegate) == true)))
                            {
                                this.m_aEventSinkHelpers.RemoveAt(num2);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if (num > 1)
                                {
                                    return;
                                }
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
                                return;
                            }
                            num2++;
                        }
                        while (num2 < num);
                    }
                }
            }
        }



        // Other methods 

        public IPartProgramEvents_EventProvider(object ConnectionPointContainer)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)ConnectionPointContainer;
        }

        public void Dispose()
        {
            this.Finalize();
            GC.SuppressFinalize(this);
        }
    }
    #endregion
    }
