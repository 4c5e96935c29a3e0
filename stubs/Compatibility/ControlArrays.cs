// Stand-in for the control arrays of the Visual Basic 6 compatibility library: each holds controls
// by index (SetIndex/GetIndex/Item) and raises, with the member as sender, the member events that
// the program handles through the array.
namespace Microsoft.VisualBasic.Compatibility.VB6
{
    using System;
    using System.Collections;
    using System.ComponentModel;
    using System.Windows.Forms;

    public abstract class BaseControlArray : Component, ISupportInitialize, IEnumerable
    {
        private readonly SortedList items = new SortedList();

        protected BaseControlArray() { }

        protected BaseControlArray(IContainer container)
        {
            if (container != null)
                container.Add(this);
        }

        public void BeginInit() { }

        public void EndInit() { }

        public int Count() { return items.Count; }

        public IEnumerator GetEnumerator() { return items.Values.GetEnumerator(); }

        protected bool BaseCanExtend(object target) { return GetControlInstanceType().IsInstanceOfType(target); }

        protected object BaseGetItem(short index)
        {
            if (!items.ContainsKey(index))
                throw new IndexOutOfRangeException("Control array element " + index + " doesn't exist.");
            return items[index];
        }

        protected short BaseGetIndex(object o)
        {
            int i = items.IndexOfValue(o);
            return i < 0 ? (short)-1 : (short)items.GetKey(i);
        }

        protected void BaseSetIndex(object o, short index)
        {
            bool known = items.ContainsValue(o);
            if (known)
                items.RemoveAt(items.IndexOfValue(o));
            items[index] = o;
            if (!known)
                HookUpControlEvents(o);
        }

        protected bool BaseShouldSerializeIndex(object o) { return items.ContainsValue(o); }

        protected void BaseResetIndex(object o)
        {
            if (items.ContainsValue(o))
                items.RemoveAt(items.IndexOfValue(o));
        }

        protected abstract Type GetControlInstanceType();

        protected virtual void HookUpControlEvents(object o) { }
    }

    public abstract class BaseOcxArray : BaseControlArray
    {
        protected BaseOcxArray() { }
        protected BaseOcxArray(IContainer container) : base(container) { }
    }

    /// <summary>The common events of a control, raised by the array with the member as sender.</summary>
    public abstract class ControlArray<T> : BaseControlArray where T : Control
    {
        protected ControlArray() { }
        protected ControlArray(IContainer container) : base(container) { }

        /// <summary>
        /// The library's arrays also forward the members' other events; only these five are raised
        /// here.
        /// </summary>
        public event EventHandler Click;
        public event EventHandler DoubleClick;
        public event MouseEventHandler MouseDown;
        public event MouseEventHandler MouseUp;
        public event MouseEventHandler MouseMove;

        public T this[short index] { get { return (T)BaseGetItem(index); } }
        public short GetIndex(T o) { return BaseGetIndex(o); }
        public void SetIndex(T o, short index) { BaseSetIndex(o, index); }

        protected override Type GetControlInstanceType() { return typeof(T); }

        protected override void HookUpControlEvents(object o)
        {
            T c = (T)o;
            c.Click += (s, e) => Click?.Invoke(s, e);
            c.DoubleClick += (s, e) => DoubleClick?.Invoke(s, e);
            c.MouseDown += (s, e) => MouseDown?.Invoke(s, e);
            c.MouseUp += (s, e) => MouseUp?.Invoke(s, e);
            c.MouseMove += (s, e) => MouseMove?.Invoke(s, e);
        }
    }

    /// <summary>
    /// The library's LabelArray derives directly from BaseControlArray and is an extender provider
    /// that gives the designer an Index property on each label; this one is neither.
    /// </summary>
    public class LabelArray : ControlArray<Label>
    {
        public LabelArray() { }
        public LabelArray(IContainer container) : base(container) { }
    }

    public class ButtonArray : ControlArray<Button>
    {
        public ButtonArray() { }
        public ButtonArray(IContainer container) : base(container) { }
    }

    public class PictureBoxArray : ControlArray<PictureBox>
    {
        public PictureBoxArray() { }
        public PictureBoxArray(IContainer container) : base(container) { }
    }

    /// <summary>Menu items are components, not controls: only their Click is raised.</summary>
    public class ToolStripMenuItemArray : BaseControlArray
    {
        public ToolStripMenuItemArray() { }
        public ToolStripMenuItemArray(IContainer container) : base(container) { }

        public event EventHandler Click;

        public ToolStripMenuItem this[short index] { get { return (ToolStripMenuItem)BaseGetItem(index); } }
        public short GetIndex(ToolStripMenuItem o) { return BaseGetIndex(o); }
        public void SetIndex(ToolStripMenuItem o, short index) { BaseSetIndex(o, index); }

        protected override Type GetControlInstanceType() { return typeof(ToolStripMenuItem); }

        protected override void HookUpControlEvents(object o)
        {
            ((ToolStripMenuItem)o).Click += (s, e) => Click?.Invoke(s, e);
        }
    }
}
