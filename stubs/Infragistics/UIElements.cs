// Stand-in for the Infragistics WinForms controls: the UI element tree and creation filters.
// Written from Back end's callers: an element knows its children and bounds, and a filter can
// rearrange an element's children after they are built.
using System;
using System.Collections.Generic;
using System.Drawing;

namespace Infragistics.Win
{
    public class UIElement
    {
        public List<UIElement> ChildElements { get; } = new List<UIElement>();
        public Rectangle Rect { get; set; }
        public Rectangle RectInsideBorders => Rectangle.Inflate(Rect, -1, -1);
        public virtual UIElement ElementFromPoint(Point point, UIElementInputType inputType) { return Rect.Contains(point) ? this : null; }

        /// <summary>The object this element shows (a grid cell, row...), if it is of the given type.</summary>
        public object Context { get; set; }
        public object GetContext(Type type)
        {
            return Context != null && type.IsInstanceOfType(Context) ? Context : null;
        }

        public virtual UIElement ElementFromPoint(Point point)
        {
            if (!Rect.Contains(point)) return null;
            foreach (var c in ChildElements)
            {
                var e = c.ElementFromPoint(point);
                if (e != null) return e;
            }
            return this;
        }

        public UIElement GetDescendant(Type type)
        {
            foreach (var c in ChildElements)
            {
                if (type.IsInstanceOfType(c)) return c;
                var d = c.GetDescendant(type);
                if (d != null) return d;
            }
            return null;
        }
    }

    public class EditorWithTextUIElement : UIElement { }
    public class DropDownButtonUIElement : UIElement { }

    /// <summary>The combo's element: a text area and a drop-down button side by side.</summary>
    public class EditorWithComboUIElement : UIElement
    {
        public EditorWithComboUIElement(Rectangle bounds, int buttonWidth)
        {
            Rect = bounds;
            ChildElements.Add(new EditorWithTextUIElement { Rect = new Rectangle(bounds.X, bounds.Y, Math.Max(0, bounds.Width - buttonWidth), bounds.Height) });
            ChildElements.Add(new DropDownButtonUIElement { Rect = new Rectangle(bounds.Right - buttonWidth, bounds.Y, buttonWidth, bounds.Height) });
        }
    }

    public interface IUIElementCreationFilter
    {
        void AfterCreateChildElements(UIElement parent);
        bool BeforeCreateChildElements(UIElement parent);
    }
}
