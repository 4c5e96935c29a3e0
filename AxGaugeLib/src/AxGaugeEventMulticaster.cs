namespace AxGaugeLib
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// The sink that AxGauge.CreateSink connects to the control's _DGaugeEvents connection point.
    /// Each event the control fires is handed to the AxGauge that owns this multicaster, with the
    /// control's arguments wrapped in the matching event-argument class.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxGaugeEventMulticaster : GaugeLib._DGaugeEvents
    {
        private AxGauge parent;

        public AxGaugeEventMulticaster(AxGauge parent)
        {
            this.parent = parent;
        }

        public virtual void Change()
        {
            this.parent.RaiseOnChange(this.parent, System.EventArgs.Empty);
        }

        public virtual void Click()
        {
            this.parent.RaiseOnClickEvent(this.parent, System.EventArgs.Empty);
        }

        public virtual void DblClick()
        {
            this.parent.RaiseOnDblClick(this.parent, System.EventArgs.Empty);
        }

        /// <summary>
        /// The key arguments are by reference: a handler's change to the event object goes back
        /// to the control.
        /// </summary>
        public virtual void KeyDown(ref short keyCode, short shift)
        {
            _DGaugeEvents_KeyDownEvent e = new _DGaugeEvents_KeyDownEvent(keyCode, shift);
            this.parent.RaiseOnKeyDownEvent(this.parent, e);
            keyCode = e.keyCode;
        }

        public virtual void KeyPress(ref short keyAscii)
        {
            _DGaugeEvents_KeyPressEvent e = new _DGaugeEvents_KeyPressEvent(keyAscii);
            this.parent.RaiseOnKeyPressEvent(this.parent, e);
            keyAscii = e.keyAscii;
        }

        public virtual void KeyUp(ref short keyCode, short shift)
        {
            _DGaugeEvents_KeyUpEvent e = new _DGaugeEvents_KeyUpEvent(keyCode, shift);
            this.parent.RaiseOnKeyUpEvent(this.parent, e);
            keyCode = e.keyCode;
        }

        public virtual void MouseDown(short button, short shift, int x, int y)
        {
            this.parent.RaiseOnMouseDownEvent(this.parent, new _DGaugeEvents_MouseDownEvent(button, shift, x, y));
        }

        public virtual void MouseMove(short button, short shift, int x, int y)
        {
            this.parent.RaiseOnMouseMoveEvent(this.parent, new _DGaugeEvents_MouseMoveEvent(button, shift, x, y));
        }

        public virtual void MouseUp(short button, short shift, int x, int y)
        {
            this.parent.RaiseOnMouseUpEvent(this.parent, new _DGaugeEvents_MouseUpEvent(button, shift, x, y));
        }
    }
}
