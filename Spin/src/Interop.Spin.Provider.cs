namespace Spin
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// The coclass interface: the name the type library gives the spin button, standing for its
    /// default interface and its events.
    /// </summary>
    [ComImport()]
    [Guid("B16553C1-06DB-101B-85B2-0000C009BE81")]
    [CoClass(typeof(SpinButtonClass))]
    public interface SpinButton : ISpinCtrl, ISpinCtrlEvents_Event
    {
    }

    public partial class SpinButtonClass
    {
        // The runtime routes these to ISpinCtrlEvents_EventProvider through ISpinCtrlEvents_Event.
        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SpinDown(ISpinCtrlEvents_SpinDownEventHandler eventListener);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SpinDown(ISpinCtrlEvents_SpinDownEventHandler eventListener);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void add_SpinUp(ISpinCtrlEvents_SpinUpEventHandler eventListener);

        [MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void remove_SpinUp(ISpinCtrlEvents_SpinUpEventHandler eventListener);
    }

    internal sealed partial class ISpinCtrlEvents_EventProvider
    {
        ~ISpinCtrlEvents_EventProvider()
        {
            Unadvise();
        }

        /// <summary>
        /// Ends every advisory connection that is still open and lets the connection point go.
        /// Errors are dropped: this also runs from the finalizer.
        /// </summary>
        private void Unadvise()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (m_ConnectionPoint == null)
                    return;
                foreach (ISpinCtrlEvents_SinkHelper pSinkHelper in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(pSinkHelper.m_dwCookie);
                if (Marshal.IsComObject(m_ConnectionPoint))
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
            catch (Exception)
            {
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
