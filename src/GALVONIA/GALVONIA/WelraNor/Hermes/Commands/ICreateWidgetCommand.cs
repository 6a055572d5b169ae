/*
 * Describes a widget-creation command: a settable name, WidgetType and numeric ID, plus the
 * resulting Widget.
 */
using System;
using GALVONIA.WelraNor.Utils;
using GALVONIA.WelraNor.Hermes.Forms;

namespace GALVONIA.WelraNor.Hermes.Commands
{
    internal interface ICreateWidgetCommand
    {
        String Name { get; set; }

        WidgetType Type { get; set; }

        int ID { get; set; }

        Widget Widget { get; }
    }
}
