/*
 * A plain container widget. It starts at 100 by 100, accepts no frontend events and does nothing
 * in ExecuteEvent. Adding children, naming them, collecting their commands and parsing
 * CREATE_WIDGET all come from CompositeWidget.
 */
using System.Collections.Generic;
using System.Drawing;

using GALVONIA.WelraNor.Hermes.Commands;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    [WidgetTypeAttribute(WidgetType.PANEL)]
    internal class Panel : CompositeWidget
    {
        internal const int DefaultWidth = 100;
        internal const int DefaultHeight = 100;

        public Panel(IWidgetContainer parent)
            : base(parent)
        {
        }

        internal Panel(IWidgetContainer parent, int id, string name)
            : base(parent, id, name)
        {
        }

        internal override Size InitialSize
        {
            get { return new Size(Panel.DefaultWidth, Panel.DefaultHeight); }
        }

        internal override IEnumerable<HermesFrontendEvent> AcceptingEvents
        {
            get
            {
                // The empty array means the frontend's events are never routed to a panel itself.
                return new HermesFrontendEvent[] { };
            }
        }

        internal override void ExecuteEvent(ICommandBlock data, HermesFrontendEvent eventType)
        {
            // only used for design mode
        }
    }
}
