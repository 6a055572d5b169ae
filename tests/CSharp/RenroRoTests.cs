/*
 * Shows the info form, lets queued window messages run, then checks that its single txtInfo box
 * reports the WMI service, the installed .NET Frameworks and a further service that is neither
 * present nor running.
 */
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace Backend.Tests
{
    public class RenroRoTests
    {
        [Fact]
        public void LaVentanaDeInformacionMuestraElEstadoDelSistemaAlAbrirse()
        {
            using (var f = new RenroRo.FormInfo())
            {
                f.Show();
                Application.DoEvents();
                string texto = f.Controls.Find("txtInfo", true).Single().Text;
                Assert.Contains("Servicio WMI: Existe=", texto);
                Assert.Contains(".NET FRAMEWORKS INSTALADOS:", texto);
                Assert.Contains("Galvonia Comm Service: Existe=False  Activo=False", texto);
                f.Close();
            }
        }
    }
}
