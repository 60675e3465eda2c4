/*
 * Exposes the COM IMachineEvents source interface as ordinary .NET events. Subscribing through
 * IMachineEvents_Event reaches the explicit accessors below, which forward to the provider's add_
 * and remove_ methods, where each handler gets its own advised sink on the COM connection point.
 * Finalize tears all of that down in one pass under the same lock the accessors use, so a later
 * subscription starts again from a fresh connection point.
 */
namespace PCDLRN
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComEventInterface pairs this event interface with the IMachineEvents source interface and
    /// with the provider class that carries out subscriptions; ComVisible(false) keeps the
    /// interface out of what COM sees.
    /// </summary>
    [ComEventInterface(typeof(IMachineEvents), typeof(IMachineEvents_EventProvider)), ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface IMachineEvents_Event
    {
        /// <summary>
        /// Each event matches the sink helper's callback of the same name, which forwards that
        /// callback's arguments unchanged to the handler.
        /// </summary>
        event IMachineEvents_LearnHitEventHandler LearnHit;
        event IMachineEvents_ExecuteHitEventHandler ExecuteHit;
        event IMachineEvents_ErrorMsgEventHandler ErrorMsg;
        event IMachineEvents_CommandEventHandler Command;
        event IMachineEvents_ReadoutEventHandler Readout;
        event IMachineEvents_ExecuteManualScanHitEventHandler ExecuteManualScanHit;
        event IMachineEvents_FeatureIDEventHandler FeatureID;
        event IMachineEvents_FeatureTypeEventHandler FeatureType;
        event IMachineEvents_RMSEventHandler RMS;
        event IMachineEvents_DistanceToTargetEventHandler DistanceToTarget;
        event IMachineEvents_DistanceToClosestCADEventHandler DistanceToClosestCAD;
        event IMachineEvents_ReadoutExtEventHandler ReadoutExt;
    }

    internal sealed partial class IMachineEvents_EventProvider
    {
        /// <summary>
        /// Explicit implementations, so these events are reachable only through an
        /// IMachineEvents_Event reference; each accessor only delegates, and the add_ or remove_
        /// method it calls takes the lock itself.
        /// </summary>
        event IMachineEvents_LearnHitEventHandler IMachineEvents_Event.LearnHit
        {
            add { this.add_LearnHit(value); }
            remove { this.remove_LearnHit(value); }
        }

        event IMachineEvents_ExecuteHitEventHandler IMachineEvents_Event.ExecuteHit
        {
            add { this.add_ExecuteHit(value); }
            remove { this.remove_ExecuteHit(value); }
        }

        event IMachineEvents_ErrorMsgEventHandler IMachineEvents_Event.ErrorMsg
        {
            add { this.add_ErrorMsg(value); }
            remove { this.remove_ErrorMsg(value); }
        }

        /// <summary>
        /// Subscribing the same handler twice yields two sinks, because add_Command never looks for
        /// an existing one; each unsubscribe then removes one of them.
        /// </summary>
        event IMachineEvents_CommandEventHandler IMachineEvents_Event.Command
        {
            add { this.add_Command(value); }
            remove { this.remove_Command(value); }
        }

        event IMachineEvents_ReadoutEventHandler IMachineEvents_Event.Readout
        {
            add { this.add_Readout(value); }
            remove { this.remove_Readout(value); }
        }

        event IMachineEvents_ExecuteManualScanHitEventHandler IMachineEvents_Event.ExecuteManualScanHit
        {
            add { this.add_ExecuteManualScanHit(value); }
            remove { this.remove_ExecuteManualScanHit(value); }
        }

        event IMachineEvents_FeatureIDEventHandler IMachineEvents_Event.FeatureID
        {
            add { this.add_FeatureID(value); }
            remove { this.remove_FeatureID(value); }
        }

        event IMachineEvents_FeatureTypeEventHandler IMachineEvents_Event.FeatureType
        {
            add { this.add_FeatureType(value); }
            remove { this.remove_FeatureType(value); }
        }

        event IMachineEvents_RMSEventHandler IMachineEvents_Event.RMS
        {
            add { this.add_RMS(value); }
            remove { this.remove_RMS(value); }
        }

        event IMachineEvents_DistanceToTargetEventHandler IMachineEvents_Event.DistanceToTarget
        {
            add { this.add_DistanceToTarget(value); }
            remove { this.remove_DistanceToTarget(value); }
        }

        event IMachineEvents_DistanceToClosestCADEventHandler IMachineEvents_Event.DistanceToClosestCAD
        {
            add { this.add_DistanceToClosestCAD(value); }
            remove { this.remove_DistanceToClosestCAD(value); }
        }

        event IMachineEvents_ReadoutExtEventHandler IMachineEvents_Event.ReadoutExt
        {
            add { this.add_ReadoutExt(value); }
            remove { this.remove_ReadoutExt(value); }
        }

        // Called by Dispose: unadvises every sink still held and lets the connection point go.
        public void Finalize()
        {
            // Locks the provider instance, the same monitor the add_ and remove_ methods enter, so
            // teardown cannot interleave with a subscription change.
            lock (this)
            {
                // A null connection point means no handler was ever added, the last one was
                // removed, or teardown already ran, so there is nothing to unadvise.
                if (this.m_ConnectionPoint == null)
                {
                    return;
                }
                // Every sink was advised separately with its own cookie, so each must be unadvised
                // on its own; the list itself is not modified while iterating because it is
                // dropped afterwards.
                foreach (IMachineEvents_SinkHelper sink in this.m_aEventSinkHelpers)
                {
                    this.m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                }
                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                // Clearing both fields returns the provider to its starting state, so a later add_
                // call runs Init again and obtains a fresh connection point.
                this.m_ConnectionPoint = null;
                this.m_aEventSinkHelpers = null;
            }
        }
    }
}
