/*
 * A widget exposes only its containing IWidgetContainer.
 */
using System.Xml.Serialization;
using GALVONIA.WelraNor.FileDischarge;
using GALVONIA.WelraNor.Utils;

namespace GALVONIA.WelraNor.Hermes.Forms
{
    public interface IWidget
    {
        IWidgetContainer Parent { get; }
    }
}
