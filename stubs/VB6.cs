// Stand-in for Microsoft.VisualBasic.Compatibility.VB6, the VB6 compatibility library, which no
// registry serves: the Format function and the control arrays that the forms' designers declare.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;

namespace Microsoft.VisualBasic.Compatibility.VB6
{
    [StandardModule]
    public static class Support
    {
        public static string Format(object expression)
        {
            return Strings.Format(expression);
        }

        public static string Format(object expression, string style)
        {
            return Strings.Format(expression, style);
        }
    }

    /// <summary>
    /// Controls that share a name and are told apart by an index. Each member's events are raised
    /// again by the array, with the member as sender.
    /// </summary>
    public abstract class BaseControlArray<T> : Component, ISupportInitialize where T : class
    {
        /// <summary>
        /// Lookup works both ways and nothing more. The library's BaseControlArray also offers
        /// Count, LBound, UBound and enumeration, which this stub lacks.
        /// </summary>
        private readonly Dictionary<short, T> items = new Dictionary<short, T>();
        private readonly Dictionary<T, short> indexes = new Dictionary<T, short>();

        protected BaseControlArray(IContainer container)
        {
            if (container != null) container.Add(this);
        }

        public void SetIndex(T item, short index)
        {
            items[index] = item;
            indexes[item] = index;
            HookUpEvents(item);
        }

        public short GetIndex(T item)
        {
            return indexes[item];
        }

        [IndexerName("Item")]
        public T this[short index]
        {
            get { return items[index]; }
        }

        /// <summary>
        /// Empty in the base class. Five of the arrays below each forward one event of their
        /// members and four forward none, while the library's arrays expose many of each control's
        /// events.
        /// </summary>
        protected virtual void HookUpEvents(T item)
        {
        }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }
    }

    public class ButtonArray : BaseControlArray<Button>
    {
        public ButtonArray(IContainer container) : base(container) { }
        public event EventHandler Click;
        protected override void HookUpEvents(Button item)
        {
            item.Click += (sender, e) => { if (Click != null) Click(sender, e); };
        }
    }

    public class CheckBoxArray : BaseControlArray<CheckBox>
    {
        public CheckBoxArray(IContainer container) : base(container) { }
        public event EventHandler CheckStateChanged;
        protected override void HookUpEvents(CheckBox item)
        {
            item.CheckStateChanged += (sender, e) => { if (CheckStateChanged != null) CheckStateChanged(sender, e); };
        }
    }

    public class RadioButtonArray : BaseControlArray<RadioButton>
    {
        public RadioButtonArray(IContainer container) : base(container) { }
        public event EventHandler CheckedChanged;
        protected override void HookUpEvents(RadioButton item)
        {
            item.CheckedChanged += (sender, e) => { if (CheckedChanged != null) CheckedChanged(sender, e); };
        }
    }

    public class HScrollBarArray : BaseControlArray<HScrollBar>
    {
        public HScrollBarArray(IContainer container) : base(container) { }
        public event ScrollEventHandler Scroll;
        protected override void HookUpEvents(HScrollBar item)
        {
            item.Scroll += (sender, e) => { if (Scroll != null) Scroll(sender, e); };
        }
    }

    public class ToolStripMenuItemArray : BaseControlArray<ToolStripMenuItem>
    {
        public ToolStripMenuItemArray(IContainer container) : base(container) { }
        public event EventHandler Click;
        protected override void HookUpEvents(ToolStripMenuItem item)
        {
            item.Click += (sender, e) => { if (Click != null) Click(sender, e); };
        }
    }

    public class ComboBoxArray : BaseControlArray<ComboBox>
    {
        public ComboBoxArray(IContainer container) : base(container) { }
    }

    public class GroupBoxArray : BaseControlArray<GroupBox>
    {
        public GroupBoxArray(IContainer container) : base(container) { }
    }

    public class LabelArray : BaseControlArray<Label>
    {
        public LabelArray(IContainer container) : base(container) { }
    }

    public class TextBoxArray : BaseControlArray<TextBox>
    {
        public TextBoxArray(IContainer container) : base(container) { }
    }
}
