/*
 * Exposes a COM gauge control to managed code through runtime-callable wrapper types. GaugeClass
 * is the creatable class, and its extern members are bound by the runtime to the COM object, so
 * reading or writing a property is a COM call, not a field access. Events run the other way: the
 * control calls _DGaugeEvents methods, and _DGaugeEvents_SinkHelper implements that interface by
 * invoking the delegate it stores for each event. Two pairs of enums give the same numbers
 * different names for the Style and MousePointer settings.
 */
namespace GaugeLib
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// ComImport with extern members means the runtime creates the COM object from the class Guid
    /// when the class is constructed, and carries each member call to that object.
    /// ComSourceInterfaces names _DGaugeEvents as the outgoing interface, written as a
    /// null-separated list that ends in a double null.
    /// </summary>
    [ComImport, Guid("7A080CC5-26E2-101B-AEBD-04021C009402"), ClassInterface(ClassInterfaceType.None), ComSourceInterfaces("GaugeLib._DGaugeEvents\0\0"), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    public class GaugeClass : _DGauge, Gauge, _DGaugeEvents_Event
    {
        /// <summary>
        /// Negative DispIds like this one are the reserved stock ids that OLE containers recognize.
        /// Positive ones, starting at 1 below, belong to the control itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-550)]
        public virtual extern void Refresh();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        public virtual extern void AboutBox();
        /// <summary>
        /// The four Inner values are 16-bit shorts, so each one is limited to -32768 through 32767.
        /// </summary>
        [DispId(2)]
        public virtual extern short InnerTop { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(3)]
        public virtual extern short InnerLeft { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(4)]
        public virtual extern short InnerRight { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(5)]
        public virtual extern short InnerBottom { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// Min, Max and Value are shorts too. The wrapper does no range check of its own, so a
        /// Value outside Min to Max reaches the control exactly as given.
        /// </summary>
        [DispId(6)]
        public virtual extern short Min { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(7)]
        public virtual extern short Max { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(8)]
        public virtual extern short Value { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// This is typed with the hidden EnumStyleConstants rather than StyleConstants. The two
        /// enums share every number, so (EnumStyleConstants)StyleConstants.gauSemi yields _Semi,
        /// both 2.
        /// </summary>
        [DispId(9)]
        public virtual extern EnumStyleConstants Style { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(10)]
        public virtual extern bool Autosize { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(11)]
        public virtual extern stdole.IPictureDisp Picture { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(12)]
        public virtual extern short NeedleWidth { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(13)]
        public virtual extern stdole.IPictureDisp MouseIcon { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(1)]
        public virtual extern enumMousePointerConstants MousePointer { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(-514)]
        public virtual extern bool Enabled { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// BackColor and ForeColor are unsigned 32-bit values, so the full color value travels
        /// without a sign bit.
        /// </summary>
        [DispId(-501)]
        public virtual extern uint BackColor { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(-513)]
        public virtual extern uint ForeColor { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(-515)]
        public virtual extern int hWnd { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        /// <summary>
        /// The add and remove accessors of these extern events are supplied by the runtime, not
        /// written in this file.
        /// </summary>
        public virtual extern event _DGaugeEvents_ChangeEventHandler Change;
        public virtual extern event _DGaugeEvents_ClickEventHandler Click;
        public virtual extern event _DGaugeEvents_DblClickEventHandler DblClick;
        public virtual extern event _DGaugeEvents_KeyDownEventHandler KeyDown;
        public virtual extern event _DGaugeEvents_KeyPressEventHandler KeyPress;
        public virtual extern event _DGaugeEvents_KeyUpEventHandler KeyUp;
        public virtual extern event _DGaugeEvents_MouseDownEventHandler MouseDown;
        public virtual extern event _DGaugeEvents_MouseMoveEventHandler MouseMove;
        public virtual extern event _DGaugeEvents_MouseUpEventHandler MouseUp;
    }

    /// <summary>
    /// Each _DGaugeEvents method here checks its matching delegate field and, when it is set,
    /// invokes it with the same arguments.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
    public sealed class _DGaugeEvents_SinkHelper : _DGaugeEvents
    {
        /// <summary>
        /// Every delegate field starts null, so a fresh helper accepts every event call and does
        /// nothing until a field is assigned.
        /// </summary>
        internal _DGaugeEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
            this.m_ClickDelegate = null;
            this.m_DblClickDelegate = null;
            this.m_KeyDownDelegate = null;
            this.m_KeyPressDelegate = null;
            this.m_KeyUpDelegate = null;
            this.m_MouseDownDelegate = null;
            this.m_MouseMoveDelegate = null;
            this.m_MouseUpDelegate = null;
        }

        /// <summary>
        /// The null check lets the control fire Change with no handler stored. Without the check,
        /// the call would throw NullReferenceException.
        /// </summary>
        public void Change()
        {
            if (this.m_ChangeDelegate != null)
            {
                this.m_ChangeDelegate();
            }
        }

        public void Click()
        {
            if (this.m_ClickDelegate != null)
            {
                this.m_ClickDelegate();
            }
        }

        public void DblClick()
        {
            if (this.m_DblClickDelegate != null)
            {
                this.m_DblClickDelegate();
            }
        }

        /// <summary>
        /// KeyCode is passed by ref, so a handler may overwrite it, and that new value is what the
        /// caller's variable holds afterwards. When several handlers are combined in the field,
        /// they run in order and each sees the value the previous one left. For example, if the
        /// first sets it to 0, the second receives 0.
        /// </summary>
        public void KeyDown(ref short KeyCode, short Shift)
        {
            if (this.m_KeyDownDelegate != null)
            {
                this.m_KeyDownDelegate(ref KeyCode, Shift);
            }
        }

        /// <summary>
        /// KeyAscii works the same way: a value a handler assigns replaces the one the control
        /// passed in.
        /// </summary>
        public void KeyPress(ref short KeyAscii)
        {
            if (this.m_KeyPressDelegate != null)
            {
                this.m_KeyPressDelegate(ref KeyAscii);
            }
        }

        public void KeyUp(ref short KeyCode, short Shift)
        {
            if (this.m_KeyUpDelegate != null)
            {
                this.m_KeyUpDelegate(ref KeyCode, Shift);
            }
        }

        /// <summary>
        /// Button, Shift, X and Y are passed by value, so nothing a handler does to them is seen by
        /// the caller.
        /// </summary>
        public void MouseDown(short Button, short Shift, int X, int Y)
        {
            if (this.m_MouseDownDelegate != null)
            {
                this.m_MouseDownDelegate(Button, Shift, X, Y);
            }
        }

        public void MouseMove(short Button, short Shift, int X, int Y)
        {
            if (this.m_MouseMoveDelegate != null)
            {
                this.m_MouseMoveDelegate(Button, Shift, X, Y);
            }
        }

        public void MouseUp(short Button, short Shift, int X, int Y)
        {
            if (this.m_MouseUpDelegate != null)
            {
                this.m_MouseUpDelegate(Button, Shift, X, Y);
            }
        }

        // Fields
        public _DGaugeEvents_ChangeEventHandler m_ChangeDelegate;
        /// <summary>
        /// These fields are public so code outside the class can store or combine one delegate per
        /// event. A field may hold a combined delegate, and a null field makes the matching event
        /// method a no-op.
        /// </summary>
        public _DGaugeEvents_ClickEventHandler m_ClickDelegate;
        public _DGaugeEvents_DblClickEventHandler m_DblClickDelegate;
        public int m_dwCookie;
        public _DGaugeEvents_KeyDownEventHandler m_KeyDownDelegate;
        public _DGaugeEvents_KeyPressEventHandler m_KeyPressDelegate;
        public _DGaugeEvents_KeyUpEventHandler m_KeyUpDelegate;
        public _DGaugeEvents_MouseDownEventHandler m_MouseDownDelegate;
        public _DGaugeEvents_MouseMoveEventHandler m_MouseMoveDelegate;
        public _DGaugeEvents_MouseUpEventHandler m_MouseUpDelegate;
    }

    /// <summary>
    /// The numbers match StyleConstants one for one. Each member's numeric value, not the order it
    /// is written in, decides its meaning: _Vert is 1 even though it is listed after _Semi, which
    /// is 2.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum EnumStyleConstants
    {
        _Horiz = 0,
        _Semi = 2,
        _Vert = 1,
        _Full = 3,
    }

    /// <summary>
    /// The numbers are the same as in MousePointerConstants. _Custom is 0x63, which is 99, the same
    /// as gauCustom.
    /// </summary>
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public enum enumMousePointerConstants
    {
        _ArrowHourglass = 13,
        _ArrowQuestion = 14,
        _Arrow = 1,
        _Cross = 2,
        _Default = 0,
        _Hourglass = 11,
        _IBeam = 3,
        _Icon = 4,
        _NoDrop = 12,
        _Size = 5,
        _SizeAll = 15,
        _SizeEW = 9,
        _SizeNESW = 6,
        _SizeNS = 7,
        _SizeNWSE = 8,
        _UpArrow = 10,
        _Custom = 0x63
    }

    /// <summary>
    /// Calls on this interface go through IDispatch by DispId, so each member's DispId, not its
    /// name or position, decides what the control runs. Changing a DispId retargets that call.
    /// Gauge carries the same Guid, so it stands for this interface.
    /// </summary>
    [ComImport, Guid("7A080CC6-26E2-101B-AEBD-04021C009402"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FNonExtensible)]
    public interface _DGauge
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-552), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void AboutBox();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-550)]
        void Refresh();
        [DispId(2)]
        short InnerTop { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(3)]
        short InnerLeft { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(4)]
        short InnerRight { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(5)]
        short InnerBottom { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(6)]
        short Min { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(7)]
        short Max { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(8)]
        short Value { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(9)]
        EnumStyleConstants Style { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(10)]
        bool Autosize { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(11)]
        stdole.IPictureDisp Picture { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(12)]
        short NeedleWidth { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(13)]
        stdole.IPictureDisp MouseIcon { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(1)]
        enumMousePointerConstants MousePointer { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(-514)]
        bool Enabled { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(-501)]
        uint BackColor { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(-513)]
        uint ForeColor { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
        [DispId(-515)]
        int hWnd { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] set; }
    }

    /// <summary>
    /// The coclass interface: the name the type library gives the control, standing for its default
    /// interface and its event interface.
    /// </summary>
    [ComImport, Guid("7A080CC6-26E2-101B-AEBD-04021C009402"), CoClass(typeof(GaugeClass))]
    public interface Gauge : _DGauge, _DGaugeEvents_Event
    {
    }

    /// <summary>
    /// The managed events of _DGaugeEvents, as a caller of the class attaches them.
    /// </summary>
    [ComVisible(false), TypeLibType(TypeLibTypeFlags.FHidden)]
    public interface _DGaugeEvents_Event
    {
        /// <summary>
        /// Each event here uses the delegate type whose name it shares, matching the field of that
        /// type in _DGaugeEvents_SinkHelper.
        /// </summary>
        event _DGaugeEvents_ChangeEventHandler Change;
        event _DGaugeEvents_ClickEventHandler Click;
        event _DGaugeEvents_DblClickEventHandler DblClick;
        event _DGaugeEvents_KeyDownEventHandler KeyDown;
        event _DGaugeEvents_KeyPressEventHandler KeyPress;
        event _DGaugeEvents_KeyUpEventHandler KeyUp;
        event _DGaugeEvents_MouseDownEventHandler MouseDown;
        event _DGaugeEvents_MouseMoveEventHandler MouseMove;
        event _DGaugeEvents_MouseUpEventHandler MouseUp;
    }

    /// <summary>
    /// The control calls this interface, and _DGaugeEvents_SinkHelper implements it. As with
    /// _DGauge, the DispIds select the method, so each member must keep the id the control fires.
    /// </summary>
    [ComImport, Guid("7A080CC7-26E2-101B-AEBD-04021C009402"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DGaugeEvents
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Change();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-600)]
        void Click();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-601)]
        void DblClick();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-602)]
        void KeyDown(ref short KeyCode, short Shift);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-603)]
        void KeyPress(ref short KeyAscii);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-604)]
        void KeyUp(ref short KeyCode, short Shift);
        /// <summary>
        /// X and Y carry the stdole pixel-position aliases, which mark them as pixel coordinates
        /// passed as 32-bit ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-605)]
        void MouseDown(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-606)]
        void MouseMove(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [DispId(-607)]
        void MouseUp(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
    }

    /// <summary>
    /// ComVisible(false) keeps these delegate types out of COM, for managed handlers only. Their
    /// signatures mirror the _DGaugeEvents methods, so the sink helper can pass its arguments
    /// straight through.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DGaugeEvents_ChangeEventHandler();
    [ComVisible(false)]
    public delegate void _DGaugeEvents_ClickEventHandler();
    [ComVisible(false)]
    public delegate void _DGaugeEvents_DblClickEventHandler();
    /// <summary>
    /// The ref parameters in this signature and the two key delegates below are what let a
    /// handler's changed key value flow back through the sink helper.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DGaugeEvents_KeyDownEventHandler(ref short KeyCode, short Shift);
    [ComVisible(false)]
    public delegate void _DGaugeEvents_KeyPressEventHandler(ref short KeyAscii);
    [ComVisible(false)]
    public delegate void _DGaugeEvents_KeyUpEventHandler(ref short KeyCode, short Shift);
    [ComVisible(false)]
    public delegate void _DGaugeEvents_MouseDownEventHandler(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
    [ComVisible(false)]
    public delegate void _DGaugeEvents_MouseMoveEventHandler(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);
    [ComVisible(false)]
    public delegate void _DGaugeEvents_MouseUpEventHandler(short Button, short Shift, [ComAliasName("stdole.OLE_XPOS_PIXELS")] int X, [ComAliasName("stdole.OLE_YPOS_PIXELS")] int Y);

    /// <summary>
    /// This is the visible counterpart of enumMousePointerConstants, with identical numbers. Cast
    /// to the hidden enum before assigning MousePointer:
    /// (enumMousePointerConstants)MousePointerConstants.gauIBeam gives _IBeam, both 3.
    /// </summary>
    public enum MousePointerConstants
    {
        gauArrowHourglass = 13,
        gauArrowQuestion = 14,
        gauArrow = 1,
        gauCross = 2,
        gauDefault = 0,
        gauHourglass = 11,
        gauIBeam = 3,
        gauIcon = 4,
        gauNoDrop = 12,
        gauSize = 5,
        gauSizeAll = 15,
        gauSizeEW = 9,
        gauSizeNESW = 6,
        gauSizeNS = 7,
        gauSizeNWSE = 8,
        gauUpArrow = 10,
        gauCustom = 99
    }
    /// <summary>
    /// This is the visible counterpart of EnumStyleConstants. gauFull and _Full are both 3, so a
    /// cast between the two enums keeps the style.
    /// </summary>
    public enum StyleConstants
    {
        gauHoriz = 0,
        gauSemi = 2,
        gauVert = 1,
        gauFull = 3
    }
}
