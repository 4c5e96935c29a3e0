/*
 * Declares the .NET view of a COM spin button control, so managed code can create it, call its
 * dispatch methods and receive its events. SpinButtonClass is the creatable class, and ISpinCtrl
 * carries its Refresh and AboutBox calls. ISpinCtrlEvents is the outgoing interface named as its
 * event source. Incoming SpinUp and SpinDown calls land on ISpinCtrlEvents_SinkHelper, which
 * passes each one to the matching delegate field. The enums mirror the control's orientation and
 * mouse pointer constants.
 */
#pragma warning disable CS0108
#pragma warning disable CS0169
#pragma warning disable CS0649
#pragma warning disable CS0824
#pragma warning disable CS0109
#pragma warning disable CS1591

namespace Spin
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport()]
    [Guid("B16553C0-06DB-101B-85B2-0000C009BE81")]
    [ComSourceInterfaces("Spin.ISpinCtrlEvents\0\0")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    [ClassInterface(ClassInterfaceType.None)]
    public partial class SpinButtonClass : ISpinCtrl, SpinButton, ISpinCtrlEvents_Event
    {
        /// <summary>
        /// The negative DispId is the standard COM dispatch id for Refresh, and the body runs in
        /// the COM object rather than in managed code.
        /// </summary>
        [DispId(-550)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern void Refresh();

        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void AboutBox();
    }

    [ComImport()]
    [Guid("B16553C1-06DB-101B-85B2-0000C009BE81")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible)]
    public interface ISpinCtrl
    {
        /// <summary>
        /// Uses the same DispId as the class member, so both calls reach the same dispatch entry.
        /// </summary>
        [DispId(-550)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Refresh();

        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void AboutBox();
    }

    [ComImport()]
    [Guid("B16553C2-06DB-101B-85B2-0000C009BE81")]
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface ISpinCtrlEvents
    {
        /// <summary>
        /// Binding goes by dispatch id, not by declaration order, so SpinDown is 2 and SpinUp is 1.
        /// </summary>
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SpinDown();

        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SpinUp();
    }

    [ComVisible(false)]
    public delegate void ISpinCtrlEvents_SpinDownEventHandler();

    [ComVisible(false)]
    public delegate void ISpinCtrlEvents_SpinUpEventHandler();

    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class ISpinCtrlEvents_SinkHelper : ISpinCtrlEvents
    {
        /// <summary>
        /// A null field means no handler is attached, and the matching event call then does
        /// nothing.
        /// </summary>
        public ISpinCtrlEvents_SpinDownEventHandler m_SpinDownDelegate;
        public ISpinCtrlEvents_SpinUpEventHandler m_SpinUpDelegate;

        public int m_dwCookie;
        #region ISpinCtrlEvents Members
        public void SpinDown()
        {
            // The null check lets an event arrive before any handler is attached without throwing.
            if (m_SpinDownDelegate != null)
                m_SpinDownDelegate();
        }

        public void SpinUp()
        {
            if (m_SpinUpDelegate != null)
                m_SpinUpDelegate();
        }

        #endregion
        /// <summary>
        /// Internal, so only this assembly can create sinks, and every field starts cleared.
        /// </summary>
        internal ISpinCtrlEvents_SinkHelper()
        {
            m_dwCookie = 0;
            m_SpinDownDelegate = null;
            m_SpinUpDelegate = null;
        }
    }

    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum OutriderOrientationConstants
    {
        /// <summary>
        /// Uses the same numbers as OrientationConstants, so a value cast between the two keeps its
        /// meaning; for example, 1 is horizontal in both.
        /// </summary>
        _SpinVertical = 0,
        _SpinHorizontal = 1,
    }

    [Guid("3AE0A481-950A-101B-A064-666677002264")]
    public enum OrientationConstants
    {
        spnVertical = 0,
        spnHorizontal = 1,
    }

    [Guid("3AE0A480-950A-101B-A064-666677002264")]
    public enum MousePointerConstants
    {
        spnDefault = 0,
        spnArrow = 1,
        spnCross = 2,
        spnIBeam = 3,
        spnIcon = 4,
        spnSize = 5,
        spnSizeNESW = 6,
        spnSizeNS = 7,
        spnSizeNWSE = 8,
        spnSizeEW = 9,
        spnUpArrow = 10,
        spnHourglass = 11,
        spnNoDrop = 12,
        spnArrowHourglass = 13,
        spnArrowQuestion = 14,
        spnSizeAll = 15,
        /// <summary>
        /// Values run from 0 through 15 and then jump to 99, so code must not treat this enum as a
        /// contiguous range.
        /// </summary>
        spnCustom = 99,
    }

    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum enumMousePointerConstants
    {
        /// <summary>
        /// Matches MousePointerConstants value for value, including the jump from 15 to 99.
        /// </summary>
        _Default = 0,
        _Arrow = 1,
        _Cross = 2,
        _IBeam = 3,
        _Icon = 4,
        _Size = 5,
        _SizeNESW = 6,
        _SizeNS = 7,
        _SizeNWSE = 8,
        _SizeEW = 9,
        _UpArrow = 10,
        _Hourglass = 11,
        _NoDrop = 12,
        _ArrowHourglass = 13,
        _ArrowQuestion = 14,
        _SizeAll = 15,
        _Custom = 99,
    }
}
