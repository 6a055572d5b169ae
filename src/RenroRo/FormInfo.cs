/*
 * Builds a plain-text diagnostic report of the local machine in a multiline text box, and lets the
 * user rerun the report or copy it to the clipboard. _RealizaSystemCheck produces the report. It
 * runs once when the form is first shown and again on each SYSTEM CHECK click. Each run clears the
 * box, then appends lines gathered from static helper classes such as InfoOS, InfoSQL and
 * InfoGalvonia. The button properties attach their Click handlers when a button is assigned, so
 * clicks are only handled once InitializeComponent has run. The Text of txtInfo is the only place
 * the report is kept.
 */
using System;
using System.Windows.Forms;
using BelsaNor;
using Microsoft.VisualBasic.CompilerServices;
namespace RenroRo;

[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
public class FormInfo : Form
{
    [global::System.Diagnostics.DebuggerNonUserCode()]
    protected override void Dispose(bool disposing)
    {
        try
        {
            // InitializeComponent never assigns components, so it stays null here and this check
            // keeps Dispose from throwing. The base call in finally still releases the child
            // controls.
            if (disposing && components is not null)
            {
                components.Dispose();
            }
        }
        finally
        {
            base.Dispose(disposing);
        }
    }

    private System.ComponentModel.IContainer components;

    /// <summary>
    /// Code reads and writes these fields through the properties of the same name below. Those
    /// setters move the event subscriptions when a control is replaced.
    /// </summary>
    [global::System.Runtime.CompilerServices.AccessedThroughProperty("cmdSalir")]
    private Button _cmdSalir;

    [global::System.Runtime.CompilerServices.AccessedThroughProperty("txtInfo")]
    private TextBox _txtInfo;

    [global::System.Runtime.CompilerServices.AccessedThroughProperty("cmdSystemCheck")]
    private Button _cmdSystemCheck;

    [global::System.Runtime.CompilerServices.AccessedThroughProperty("cmdCopiarPortapapeles")]
    private Button _cmdCopiarPortapapeles;

    /// <summary>
    /// Each control is assigned through its property, and that assignment hooks the button Click
    /// handlers. The text box is anchored on all four sides so it grows with the window. The three
    /// buttons are anchored to the bottom edge and stretch horizontally. SuspendLayout,
    /// ResumeLayout(false) and PerformLayout group the property changes into a single layout pass.
    /// </summary>
    [global::System.Diagnostics.DebuggerStepThrough()]
    private void InitializeComponent()
    {
        cmdSalir = new System.Windows.Forms.Button();
        txtInfo = new System.Windows.Forms.TextBox();
        cmdSystemCheck = new System.Windows.Forms.Button();
        cmdCopiarPortapapeles = new System.Windows.Forms.Button();
        SuspendLayout();
        // 
        // cmdSalir
        // 
        cmdSalir.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
        cmdSalir.Location = new System.Drawing.Point(13, 514);
        cmdSalir.Name = "cmdSalir";
        cmdSalir.Size = new System.Drawing.Size(200, 38);
        cmdSalir.TabIndex = 0;
        cmdSalir.Text = "SALIR";
        cmdSalir.UseVisualStyleBackColor = true;
        // 
        // txtInfo
        // 
        txtInfo.Anchor = System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
        txtInfo.BackColor = System.Drawing.Color.LightSteelBlue;
        txtInfo.Font = new System.Drawing.Font("Courier New", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, 0);
        txtInfo.Location = new System.Drawing.Point(15, 10);
        txtInfo.Multiline = true;
        txtInfo.Name = "txtInfo";
        txtInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both;
        txtInfo.Size = new System.Drawing.Size(762, 495);
        txtInfo.TabIndex = 3;
        // 
        // cmdSystemCheck
        // 
        cmdSystemCheck.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
        cmdSystemCheck.Location = new System.Drawing.Point(572, 514);
        cmdSystemCheck.Name = "cmdSystemCheck";
        cmdSystemCheck.Size = new System.Drawing.Size(200, 38);
        cmdSystemCheck.TabIndex = 4;
        cmdSystemCheck.Text = "SYSTEM CHECK";
        cmdSystemCheck.UseVisualStyleBackColor = true;
        // 
        // cmdCopiarPortapapeles
        // 
        cmdCopiarPortapapeles.Anchor = System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left | System.Windows.Forms.AnchorStyles.Right;
        cmdCopiarPortapapeles.Location = new System.Drawing.Point(284, 514);
        cmdCopiarPortapapeles.Name = "cmdCopiarPortapapeles";
        cmdCopiarPortapapeles.Size = new System.Drawing.Size(200, 38);
        cmdCopiarPortapapeles.TabIndex = 5;
        cmdCopiarPortapapeles.Text = "COPIAR EN EL PORTAPAPELES";
        cmdCopiarPortapapeles.UseVisualStyleBackColor = true;
        // 
        // FormInfo
        // 
        AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
        AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
        BackColor = System.Drawing.Color.SteelBlue;
        ClientSize = new System.Drawing.Size(784, 561);
        Controls.Add(cmdCopiarPortapapeles);
        Controls.Add(cmdSystemCheck);
        Controls.Add(txtInfo);
        Controls.Add(cmdSalir);
        Name = "FormInfo";
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
        Text = "RENVEREL SYSTEM CHECK";
        ResumeLayout(false);
        PerformLayout();
    }

    internal virtual Button cmdSalir
    {
        get
        {
            return _cmdSalir;
        }

        // Synchronized locks on the form instance, so two concurrent assignments cannot interleave
        // the unhook and rehook steps.
        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            // A new delegate for the same method and target compares equal to the one added
            // earlier. That is why -= removes the earlier subscription even though it is a
            // different delegate object.
            EventHandler _cmdSalir_Click_taskDelegate = new EventHandler(cmdSalir_Click);
            // The outgoing button is unhooked first, so it no longer closes the form. A null value
            // only detaches and attaches nothing.
            if (_cmdSalir is not null)
            {
                _cmdSalir.Click -= _cmdSalir_Click_taskDelegate;
            }

            _cmdSalir = value;
            if (_cmdSalir is not null)
            {
                _cmdSalir.Click += _cmdSalir_Click_taskDelegate;
            }
        }
    }
    internal virtual TextBox txtInfo
    {
        get
        {
            return _txtInfo;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            // txtInfo has no handlers to move, so its setter only stores the reference.
            _txtInfo = value;
        }
    }
    internal virtual Button cmdSystemCheck
    {
        get
        {
            return _cmdSystemCheck;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            // Uses the same unhook-then-hook steps as cmdSalir, binding clicks to a rerun of the
            // report.
            EventHandler _cmdSystemCheck_Click_taskDelegate = new EventHandler(cmdSystemCheck_Click);
            if (_cmdSystemCheck is not null)
            {
                _cmdSystemCheck.Click -= _cmdSystemCheck_Click_taskDelegate;
            }

            _cmdSystemCheck = value;
            if (_cmdSystemCheck is not null)
            {
                _cmdSystemCheck.Click += _cmdSystemCheck_Click_taskDelegate;
            }
        }
    }
    internal virtual Button cmdCopiarPortapapeles
    {
        get
        {
            return _cmdCopiarPortapapeles;
        }

        [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
        set
        {
            // Uses the same unhook-then-hook steps, binding clicks to the clipboard copy.
            EventHandler _cmdCopiarPortapapeles_Click_taskDelegate = new EventHandler(cmdCopiarPortapapeles_Click);
            if (_cmdCopiarPortapapeles is not null)
            {
                _cmdCopiarPortapapeles.Click -= _cmdCopiarPortapapeles_Click_taskDelegate;
            }

            _cmdCopiarPortapapeles = value;
            if (_cmdCopiarPortapapeles is not null)
            {
                _cmdCopiarPortapapeles.Click += _cmdCopiarPortapapeles_Click_taskDelegate;
            }
        }
    }

    public FormInfo()
    {
        // Shown is raised the first time the form is displayed. The first report is therefore
        // built after the window is on screen, and DoEvents can repaint it line by line.
        Shown += FormInfo_Shown;
        InitializeComponent();
    }
    private void cmdSalir_Click(object sender, System.EventArgs e)
    {
        // For a form shown non-modally, Close also disposes it, and My.Forms then builds a new
        // FormInfo on its next read.
        Close();
    }

    private void FormInfo_Shown(object sender, System.EventArgs e)
    {
        _RealizaSystemCheck();
    }

    private void cmdSystemCheck_Click(object sender, System.EventArgs e)
    {
        _RealizaSystemCheck();
    }

    private void cmdCopiarPortapapeles_Click(object sender, System.EventArgs e)
    {
        // Copies the whole current report, separators and CRLF line breaks included, through the
        // calling thread's My.Computer object.
        My.MyProject.Computer.Clipboard.SetText(txtInfo.Text);
    }

    private void _RealizaSystemCheck()
    {
        // Clearing first makes each run replace the previous report instead of adding to it.
        _InfoIni();
        string sTitle = "INICIALIZANDO SYSTEM CHECK:  {0}  {1}";
        // The date and time use the current culture's short date and long time formats.
        _InfoAdd(string.Format(sTitle, DateTime.Today.ToShortDateString(), DateTime.Now.ToLongTimeString()));
        _InfoAddSeparator();
        _InfoAdd(string.Format("Nombre Usuario: {0}", InfoOS.NombreUsuario()));
        _InfoAdd(string.Format("Usuario Administrador: {0}", InfoOS.SoyUsuarioAdministrador()));
        _InfoAddSeparator();
        _InfoAdd(string.Format("Nombre de Máquina: {0}", InfoOS.NombreMaquina()));
        _InfoAdd(string.Format("Nombre de Red: {0}", InfoOS.NombreRed()));

        // The variable is initialised because a ref argument must be definitely assigned. Whatever
        // the call leaves in it is printed as Existe, and the return value is printed as Activo.
        bool Existe = false;
        bool bActivo = InfoWMI.ServicioWmiActivo(ref Existe);
        _InfoAddSeparator();
        _InfoAdd(string.Format("Servicio WMI: Existe={0} Activo={1}", Existe, bActivo));
        var lProcesosPropios = InfoProcesos.ListaProcesosPropiosActivos();
        // Process names are appended straight to Text, each with a two-space indent and CRLF. This
        // bypasses _InfoAdd, so no DoEvents runs between them. An empty list prints a single
        // notice instead.
        if (lProcesosPropios.Count > 0)
        {
            _InfoAddSeparator();
            _InfoAdd($"PROCESOS PROPIOS ACTIVOS:");
            foreach (var sProceso in lProcesosPropios)
                txtInfo.Text += $"  {sProceso}\r\n";
        }
        else
        {
            _InfoAddSeparator();
            _InfoAdd($"NO EXISTEN PROCESOS PROPIOS ACTIVOS");
        }

        bool MsiInstaller_Existe = false;
        // The version is a decimal formatted with the current culture, so its decimal separator
        // follows the system locale.
        decimal ver = InfoMsiInstaller.DameVersion(ref MsiInstaller_Existe);
        _InfoAddSeparator();
        _InfoAdd(string.Format("MSI Installer: Existe={0} Versión={1}", MsiInstaller_Existe, ver));

        // default for bool is false, the same as the explicit false used above.
        bool InstanciaSql_Existe = default;
        bool InstanciaSql_Activo = InfoSQL.InstanciaRenverelSoftwareActiva(ref InstanciaSql_Existe);
        int Instancia_SQL_Puerto_INFO_REGISTRO = InfoSQL.PuertoUtilizado_TorraLiaro();
        int Instancia_SQL_Version = InfoSQL.VersionSQL();
        _InfoAddSeparator();
        _InfoAdd(string.Format("Instancia SQL BDPSOFTWARECF: Existe={0} Activo={1}", InstanciaSql_Existe, InstanciaSql_Activo));
        _InfoAdd(string.Format("Instancia SQL BDPSOFTWARECF: Versión={0}  Puerto(Reg)={1}", Instancia_SQL_Version, Instancia_SQL_Puerto_INFO_REGISTRO));

        _InfoAddSeparator();
        _InfoAdd($".NET FRAMEWORKS INSTALADOS:");
        var lFrameworks = InfoFramework.DameListaFrameworks();
        // Each entry becomes one indented line and skips DoEvents. The .NET Core loop below does
        // the same with the full version only.
        foreach (clsInfoFramework miFramework in lFrameworks)
        {
            string s = $"  Versión:{miFramework.Version}  SP:{miFramework.ServicePack}  Tipo:{miFramework.Extension}  Release:{miFramework.Release}";
            txtInfo.Text += s + "\r\n";
        }
        _InfoAddSeparator();
        _InfoAdd($".NET CORE INSTALADOS:");
        var lFrameworksCore = InfoNetCore.DameListaFrameworksOrdenada();
        foreach (clsInfoNetCore miFramework in lFrameworksCore)
        {
            string s = $"  Versión:{miFramework.VersionCompleta}";
            txtInfo.Text += s + "\r\n";
        }

        _InfoAddSeparator();
        _InfoAdd("Sistema Operativo");
        _InfoAdd("  Nombre: " + InfoOS.NombreSistemaOperativo());
        _InfoAdd("  Plataforma: " + InfoOS.Plataforma());
        _InfoAdd("  Versión: " + InfoOS.Version());
        _InfoAdd("  Service Pack: " + InfoOS.ServicePackString());
        _InfoAdd("  Idioma: " + InfoOS.IdiomaDelSistemaOperativo());
        // Conversions.ToString turns the numeric bit counts into text, so a 64-bit system prints
        // 64.
        _InfoAdd("  bits SO: " + Conversions.ToString(InfoOS.BitsDelSistemaOperativo()));
        _InfoAdd("  bits Entorno: " + Conversions.ToString(InfoOS.BitsDelEntornoDeEjecucion()));
        _InfoAdd("  Unidad: " + InfoOS.SystemDrive());
        _InfoAdd("  Directorio: " + InfoOS.SystemDirectory());
        _InfoAddSeparator();
        _InfoAdd(string.Format("Crystal Reports 11.5: {0}", InfoCrystalReports.CrystalReports11_5Instalado()));
        _InfoAddSeparator();
        _InfoAdd(string.Format("SAP Crystal Reports: {0}", InfoCrystalReportsSAP.CrystalReports13_SAPInstalado()));
        bool FirewallWindows_InfoExiste = default;
        bool FirewallWindows_InfoActivo = InfoFirewall.ServicioFirewallWindowsActivo(ref FirewallWindows_InfoExiste);
        _InfoAddSeparator();
        _InfoAdd(string.Format("Firewall Windows: Existe={0} Activo={1}", FirewallWindows_InfoExiste, FirewallWindows_InfoActivo));
        _InfoAddSeparator();
        string Galvonia_DriverPackageVersion = InfoGalvonia.VersionMsiDriverPackage();
        _InfoAdd(string.Format("MSI Galvonia Windows Driver Package: Versión={0}", Galvonia_DriverPackageVersion));
        string Galvonia_OCX_VersionMsiOCX = InfoGalvonia.VersionOmanOCX();
        _InfoAdd(string.Format("Galvonia OCX: Versión={0}", Galvonia_OCX_VersionMsiOCX));
        bool Galvonia_CommServer_InfoExiste = default;
        // State, existence and version are all gathered before the separator. The installer
        // version line is printed first and the service line last.
        bool Galvonia_CommServer_InfoActivo = InfoGalvonia.GalvoniaCommServerActivo(ref Galvonia_CommServer_InfoExiste);
        string Galvonia_VersionMsiCommService = InfoGalvonia.VersionCommService();
        _InfoAddSeparator();
        string Galvonia_VersionMsiCommServer = InfoGalvonia.VersionMsiCommServer();
        _InfoAdd(string.Format("MSI Galvonia CommServerService: Versión ={0}", Galvonia_VersionMsiCommServer));
        _InfoAdd(string.Format("Galvonia Comm Service: Existe={0}  Activo={1}  Versión={2}", Galvonia_CommServer_InfoExiste, Galvonia_CommServer_InfoActivo, Galvonia_VersionMsiCommService));
    }

    /// <summary>
    /// Each helper calls DoEvents after changing the text, so the message loop repaints the box and
    /// the report appears progressively. DoEvents also lets other queued input, such as button
    /// clicks, be processed partway through a report.
    /// </summary>
    private void _InfoIni()
    {
        txtInfo.Text = "";
        System.Windows.Forms.Application.DoEvents();
    }
    private void _InfoAddSeparator()
    {
        // PadLeft(90, '-') on an empty string yields 90 hyphens, forming one full rule per
        // separator.
        txtInfo.Text = txtInfo.Text + String.Empty.PadLeft(90, '-') + "\r\n";
        System.Windows.Forms.Application.DoEvents();
    }
    private void _InfoAdd(string s)
    {
        // Each call assigns a new Text made of the old report plus the line and a CRLF.
        txtInfo.Text = txtInfo.Text + s + "\r\n";
        System.Windows.Forms.Application.DoEvents();
    }
}
