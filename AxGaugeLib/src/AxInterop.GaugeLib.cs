/*
 * Wraps an ActiveX gauge control, identified by its class id, as a Windows Forms control by
 * deriving from AxHost. Once the COM object exists, AttachInterfaces stores its typed interface in
 * ocx. Most properties and both methods forward to ocx and throw InvalidActiveXStateException
 * while it is null. CreateSink connects an event sink built around this instance to the control's
 * event interface, and DetachSink disconnects it through the saved cookie. The internal RaiseOn
 * methods invoke the delegate fields behind the public events, passing the argument classes and
 * delegate types declared after the wrapper.
 */
namespace AxGaugeLib
{
    using System;
    using System.ComponentModel;
    using System.Windows.Forms;
    using System.Runtime.InteropServices;
    using System.Drawing;
    
    
    /// <summary>
    /// DefaultEvent makes Change the event the designer wires up when the control is
    /// double-clicked. The class id in ClsidAttribute is the same one passed to the base
    /// constructor, so both must change together.
    /// </summary>
    [DefaultEvent("Change")]
    [ClsidAttribute("{7a080cc5-26e2-101b-aebd-04021c009402}")]
    [DesignTimeVisibleAttribute(true)]
    public class AxGauge : AxHost
    {
        
        /// <summary>
        /// Typed COM interface of the hosted control. It is null until AttachInterfaces succeeds,
        /// and it stays null if the cast there fails, so every forwarding member checks it first.
        /// </summary>
        private GaugeLib._DGauge ocx;

        /// <summary>
        /// Sink object created in CreateSink and registered with the control's connection point. It
        /// is given this instance when it is built.
        /// </summary>
        private AxGaugeEventMulticaster eventMulticaster;

        /// <summary>
        /// Advise cookie for the event connection. If CreateSink fails it stays null, and the
        /// Disconnect call in DetachSink then throws, which that method swallows.
        /// </summary>
        private AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// Backing delegates for the public events below. Each is null while nothing is subscribed,
        /// which the RaiseOn methods test before invoking.
        /// </summary>
        private System.EventHandler ChangeEvent;

        private System.EventHandler ClickEventEvent;

        private System.EventHandler DblClickEvent;

        private _DGaugeEvents_KeyDownEventHandler KeyDownEventEvent;

        private _DGaugeEvents_KeyPressEventHandler KeyPressEventEvent;

        private _DGaugeEvents_KeyUpEventHandler KeyUpEventEvent;

        private _DGaugeEvents_MouseDownEventHandler MouseDownEventEvent;

        private _DGaugeEvents_MouseMoveEventHandler MouseMoveEventEvent;

        private _DGaugeEvents_MouseUpEventHandler MouseUpEventEvent;

        public AxGauge() : 
                base("7a080cc5-26e2-101b-aebd-04021c009402")
        {
            // Registers AboutBox with AxHost so the host's About action calls the control's own
            // about dialog. Like any other ocx call, it throws if the control has not been
            // attached.
            SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
        }

        /// <summary>
        /// DispId matches the member's dispatch id on the control's COM interface. Hidden
        /// serialization keeps the designer from writing the property into generated code.
        /// </summary>
        [DispIdAttribute(2)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short InnerTop
        {
            get
            {
                // Same guard as every custom property: with no attached control, reading or
                // writing fails with InvalidActiveXStateException naming the member and whether it
                // was a get or a set, rather than a NullReferenceException.
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerTop", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.InnerTop;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerTop", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.InnerTop = value;
            }
        }

        [DispIdAttribute(3)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short InnerLeft
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerLeft", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.InnerLeft;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerLeft", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.InnerLeft = value;
            }
        }

        [DispIdAttribute(4)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short InnerRight
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerRight", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.InnerRight;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerRight", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.InnerRight = value;
            }
        }

        [DispIdAttribute(5)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short InnerBottom
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerBottom", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.InnerBottom;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("InnerBottom", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.InnerBottom = value;
            }
        }

        /// <summary>
        /// Min, Max and Value are 16-bit shorts, so callers are limited to -32768 through 32767.
        /// This wrapper performs no range or ordering check between them; whatever the control
        /// accepts is passed through unchanged.
        /// </summary>
        [DispIdAttribute(6)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short Min
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Min", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Min;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Min", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Min = value;
            }
        }

        [DispIdAttribute(7)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short Max
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Max", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Max;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Max", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Max = value;
            }
        }

        [DispIdAttribute(8)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short Value
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Value", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Value;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Value", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Value = value;
            }
        }

        /// <summary>
        /// Uses the enum from the control's type library, so values are passed to the control as
        /// they stand without translation.
        /// </summary>
        [DispIdAttribute(9)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual GaugeLib.EnumStyleConstants Style
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Style", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Style;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Style", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Style = value;
            }
        }

        /// <summary>
        /// Exposed as CtlAutosize but forwarded to the control's Autosize member. Code written
        /// against the COM interface uses the other name.
        /// </summary>
        [DispIdAttribute(10)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool CtlAutosize
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CtlAutosize", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.Autosize;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("CtlAutosize", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.Autosize = value;
            }
        }

        [DispIdAttribute(11)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("stdole.IPictureDisp")]
        public virtual System.Drawing.Image Picture
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Picture", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // The control returns an OLE picture; AxHost converts it to a System.Drawing.Image
                // on every read, so each get produces its result from the control's current
                // picture.
                return AxHost.GetPictureFromIPicture(this.ocx.Picture);
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("Picture", AxHost.ActiveXInvokeKind.PropertySet);
                }
                // The reverse conversion. The cast relies on GetIPictureFromPicture returning an
                // object that implements stdole.IPictureDisp.
                this.ocx.Picture = ((stdole.IPictureDisp)(AxHost.GetIPictureFromPicture(value)));
            }
        }

        [DispIdAttribute(12)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short NeedleWidth
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("NeedleWidth", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.NeedleWidth;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("NeedleWidth", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.NeedleWidth = value;
            }
        }

        /// <summary>
        /// Overrides the inherited Enabled and uses the standard dispatch id, so one value drives
        /// both the Windows Forms wrapper and the COM control.
        /// </summary>
        [DispIdAttribute(-514)]
        [Browsable(true)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public override bool Enabled
        {
            get
            {
                // The control is consulted only when it is attached and PropsValid reports its
                // properties usable. Otherwise the wrapper's own base value is returned, so
                // reading works even before the control exists.
                if (((this.ocx != null) 
                            && this.PropsValid()))
                {
                    return this.ocx.Enabled;
                }
                return base.Enabled;
            }
            set
            {
                // The base value is written first and always, so it is kept when no control is
                // attached. The control is updated as well only when ocx is present.
                base.Enabled = value;
                if ((this.ocx != null))
                {
                    this.ocx.Enabled = value;
                }
            }
        }

        /// <summary>
        /// Standard dispatch id for the background colour. The COM side holds an unsigned OLE
        /// colour, hence the ComAliasName.
        /// </summary>
        [DispId(-501)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [Browsable(true)]
        [ComAliasName("System.UInt32")]
        public override System.Drawing.Color BackColor
        {
            get
            {
                if (((this.ocx != null) 
                            && this.PropsValid()))
                {
                    // OLE colours store red in the low byte. For example, pure red (255, 0, 0)
                    // travels to the control as 0x000000FF, and that value converts back to
                    // Color.Red here.
                    return AxHost.GetColorFromOleColor(this.ocx.BackColor);
                }
                return base.BackColor;
            }
            set
            {
                // Same order as Enabled: the base keeps the colour without a control, and the
                // control receives the converted OLE value only when attached.
                base.BackColor = value;
                if ((this.ocx != null))
                {
                    this.ocx.BackColor = AxHost.GetOleColorFromColor(value);
                }
            }
        }

        [DispId(-513)]
        [Browsable(true)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("System.UInt32")]
        public override System.Drawing.Color ForeColor
        {
            get
            {
                // Falls back to the base ForeColor under the same two conditions as BackColor, so
                // the value read before attachment is whatever was last set on the wrapper.
                if (((this.ocx != null) 
                            && this.PropsValid()))
                {
                    return AxHost.GetColorFromOleColor(this.ocx.ForeColor);
                }
                return base.ForeColor;
            }
            set
            {
                base.ForeColor = value;
                if ((this.ocx != null))
                {
                    this.ocx.ForeColor = AxHost.GetOleColorFromColor(value);
                }
            }
        }

        /// <summary>
        /// Uses the control's own pointer enum rather than the inherited Windows Forms Cursor
        /// property, so setting Cursor on the wrapper does not reach this value.
        /// </summary>
        [DispIdAttribute(1)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual GaugeLib.enumMousePointerConstants MousePointer
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("MousePointer", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.MousePointer;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("MousePointer", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MousePointer = value;
            }
        }

        [DispIdAttribute(13)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("stdole.IPictureDisp")]
        public virtual System.Drawing.Image MouseIcon
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("MouseIcon", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                // Converted the same way as Picture, in both directions, between the control's OLE
                // picture and a System.Drawing.Image.
                return AxHost.GetPictureFromIPicture(this.ocx.MouseIcon);
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("MouseIcon", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.MouseIcon = ((stdole.IPictureDisp)(AxHost.GetIPictureFromPicture(value)));
            }
        }

        /// <summary>
        /// Browsable(false) keeps this out of the property grid. It is the control's own window
        /// handle as a 32-bit int and is separate from the inherited Handle property.
        /// </summary>
        [DispIdAttribute(-515)]
        [ComAliasName("System.Int32")]
        [BrowsableAttribute(false)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int hWnd
        {
            get
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertyGet);
                }
                return this.ocx.hWnd;
            }
            set
            {
                if ((this.ocx == null))
                {
                    throw new AxHost.InvalidActiveXStateException("hWnd", AxHost.ActiveXInvokeKind.PropertySet);
                }
                this.ocx.hWnd = value;
            }
        }

        /// <summary>
        /// Every add and remove accessor here is marked Synchronized, which locks on this instance.
        /// Concurrent subscribes and unsubscribes therefore cannot lose a handler while combining
        /// delegates.
        /// </summary>
        public event EventHandler Change
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                ChangeEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                ChangeEvent -= value;
            }
        }

        /// <summary>
        /// Named ClickEvent because it is separate from the inherited Control.Click. Handlers added
        /// here are invoked only through RaiseOnClickEvent. The Key and Mouse events below follow
        /// the same pattern with their own argument types.
        /// </summary>
        public event EventHandler ClickEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                ClickEventEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                ClickEventEvent -= value;
            }
        }

        /// <summary>
        /// DblClick carries only EventArgs, like Change and ClickEvent, so handlers receive no
        /// position or button data.
        /// </summary>
        public event EventHandler DblClick
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                DblClickEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                DblClickEvent -= value;
            }
        }

        /// <summary>
        /// Uses a typed delegate whose argument is a _DGaugeEvents_KeyDownEvent holding the key
        /// code and shift state, rather than the Windows Forms KeyEventArgs.
        /// </summary>
        public event _DGaugeEvents_KeyDownEventHandler KeyDownEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                KeyDownEventEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                KeyDownEventEvent -= value;
            }
        }

        public event _DGaugeEvents_KeyPressEventHandler KeyPressEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                KeyPressEventEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                KeyPressEventEvent -= value;
            }
        }

        public event _DGaugeEvents_KeyUpEventHandler KeyUpEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                KeyUpEventEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                KeyUpEventEvent -= value;
            }
        }

        /// <summary>
        /// The three mouse events share the same argument shape of button, shift and coordinates,
        /// but each has its own delegate and argument type, so handlers are not interchangeable
        /// between them.
        /// </summary>
        public event _DGaugeEvents_MouseDownEventHandler MouseDownEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                MouseDownEventEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                MouseDownEventEvent -= value;
            }
        }

        public event _DGaugeEvents_MouseMoveEventHandler MouseMoveEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                MouseMoveEventEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                MouseMoveEventEvent -= value;
            }
        }

        public event _DGaugeEvents_MouseUpEventHandler MouseUpEvent
        {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            add
            {
                MouseUpEventEvent += value;
            }
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            remove
            {
                MouseUpEventEvent -= value;
            }
        }

        /// <summary>
        /// Asks the COM control to refresh itself. Control.Refresh has the same name, so calling
        /// this member on a variable typed as AxGauge reaches the control, and it throws if ocx is
        /// null.
        /// </summary>
        public virtual void Refresh()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("Refresh", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Refresh();
        }

        /// <summary>
        /// Also used by the delegate registered in the constructor. It shows the control's dialog,
        /// not a Windows Forms one.
        /// </summary>
        public virtual void AboutBox()
        {
            if ((this.ocx == null))
            {
                throw new AxHost.InvalidActiveXStateException("AboutBox", AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.AboutBox();
        }

        /// <summary>
        /// AxHost calls this to hook up events. Any failure is swallowed, so the control still
        /// works for properties and methods but then raises none of the events.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                // The sink is created before the cookie because the connection needs it. The
                // cookie ties the sink to the control's _DGaugeEvents connection point for as long
                // as it stays connected.
                this.eventMulticaster = new AxGaugeEventMulticaster(this);
                this.cookie = new AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(GaugeLib._DGaugeEvents));
            }
            catch (System.Exception )
            {
            }
        }

        /// <summary>
        /// Called by AxHost when the control is torn down. Disconnecting releases the event
        /// connection, and errors, including a null cookie, are ignored.
        /// </summary>
        protected override void DetachSink()
        {
            try
            {
                this.cookie.Disconnect();
            }
            catch (System.Exception )
            {
            }
        }

        /// <summary>
        /// AxHost calls this once the COM object exists. A failed cast leaves ocx null rather than
        /// throwing, which is why each member checks it.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = ((GaugeLib._DGauge)(this.GetOcx()));
            }
            catch (System.Exception )
            {
            }
        }

        /// <summary>
        /// Each RaiseOn method invokes its delegate only when at least one handler is subscribed,
        /// so with none it does nothing. The sender and arguments are passed through unchanged.
        /// </summary>
        internal void RaiseOnChange(object sender, System.EventArgs e)
        {
            if ((this.ChangeEvent != null))
            {
                this.ChangeEvent(sender, e);
            }
        }

        internal void RaiseOnClickEvent(object sender, System.EventArgs e)
        {
            if ((this.ClickEventEvent != null))
            {
                this.ClickEventEvent(sender, e);
            }
        }

        internal void RaiseOnDblClick(object sender, System.EventArgs e)
        {
            if ((this.DblClickEvent != null))
            {
                this.DblClickEvent(sender, e);
            }
        }

        /// <summary>
        /// Being internal, the RaiseOn methods cannot be called by code outside this assembly,
        /// which can only subscribe to the public events.
        /// </summary>
        internal void RaiseOnKeyDownEvent(object sender, _DGaugeEvents_KeyDownEvent e)
        {
            if ((this.KeyDownEventEvent != null))
            {
                this.KeyDownEventEvent(sender, e);
            }
        }

        internal void RaiseOnKeyPressEvent(object sender, _DGaugeEvents_KeyPressEvent e)
        {
            if ((this.KeyPressEventEvent != null))
            {
                this.KeyPressEventEvent(sender, e);
            }
        }

        internal void RaiseOnKeyUpEvent(object sender, _DGaugeEvents_KeyUpEvent e)
        {
            if ((this.KeyUpEventEvent != null))
            {
                this.KeyUpEventEvent(sender, e);
            }
        }

        internal void RaiseOnMouseDownEvent(object sender, _DGaugeEvents_MouseDownEvent e)
        {
            if ((this.MouseDownEventEvent != null))
            {
                this.MouseDownEventEvent(sender, e);
            }
        }

        internal void RaiseOnMouseMoveEvent(object sender, _DGaugeEvents_MouseMoveEvent e)
        {
            if ((this.MouseMoveEventEvent != null))
            {
                this.MouseMoveEventEvent(sender, e);
            }
        }

        internal void RaiseOnMouseUpEvent(object sender, _DGaugeEvents_MouseUpEvent e)
        {
            if ((this.MouseUpEventEvent != null))
            {
                this.MouseUpEventEvent(sender, e);
            }
        }
    }

    /// <summary>
    /// Plain holder for key-down data. Its fields are public and writable, and it does not derive
    /// from EventArgs, so it works only with the matching delegate below.
    /// </summary>
    public class _DGaugeEvents_KeyDownEvent
    {
        public short keyCode;
        public short shift;
        public _DGaugeEvents_KeyDownEvent(short keyCode, short shift)
        {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }

    /// <summary>
    /// Holds the single character code for a key press, as a 16-bit value.
    /// </summary>
    public class _DGaugeEvents_KeyPressEvent
    {
        public short keyAscii;
        public _DGaugeEvents_KeyPressEvent(short keyAscii)
        {
            this.keyAscii = keyAscii;
        }
    }

    public class _DGaugeEvents_KeyUpEvent
    {
        public short keyCode;
        public short shift;
        public _DGaugeEvents_KeyUpEvent(short keyCode, short shift)
        {
            this.keyCode = keyCode;
            this.shift = shift;
        }
    }

    /// <summary>
    /// Mouse argument holders carry the button and shift state as shorts and the position as ints,
    /// set once by the constructor and freely writable afterwards.
    /// </summary>
    public class _DGaugeEvents_MouseDownEvent
    {
        public short button;
        public short shift;
        public int x;
        public int y;
        public _DGaugeEvents_MouseDownEvent(short button, short shift, int x, int y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public class _DGaugeEvents_MouseMoveEvent
    {
        public short button;
        public short shift;
        public int x;
        public int y;
        public _DGaugeEvents_MouseMoveEvent(short button, short shift, int x, int y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public class _DGaugeEvents_MouseUpEvent
    {
        public short button;
        public short shift;
        public int x;
        public int y;
        public _DGaugeEvents_MouseUpEvent(short button, short shift, int x, int y)
        {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    /// <summary>
    /// Each delegate takes the sender plus one of the argument classes above, matching the event
    /// and RaiseOn method that use it.
    /// </summary>
    public delegate void _DGaugeEvents_KeyDownEventHandler(object sender, _DGaugeEvents_KeyDownEvent e);

    public delegate void _DGaugeEvents_KeyPressEventHandler(object sender, _DGaugeEvents_KeyPressEvent e);

    public delegate void _DGaugeEvents_KeyUpEventHandler(object sender, _DGaugeEvents_KeyUpEvent e);

    public delegate void _DGaugeEvents_MouseDownEventHandler(object sender, _DGaugeEvents_MouseDownEvent e);

    public delegate void _DGaugeEvents_MouseMoveEventHandler(object sender, _DGaugeEvents_MouseMoveEvent e);

    public delegate void _DGaugeEvents_MouseUpEventHandler(object sender, _DGaugeEvents_MouseUpEvent e);
}
