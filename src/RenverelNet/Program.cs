using System;
using System.Threading;
using VellaLio.Infrastructure;
using VellaLio.Taxes;
using VellaLio.Taxes.Renverel_Net;
using VellaLio.Taxes.SharedRenverelNet;
using VellaLio.Taxes.SharedRenverelNet.DTOs;
using VellaLio.Taxes.SharedRenverelNet.DTO2s;
using VellaLio.Taxes.SharedRenverelNet.LogUtils;
using VellaLio.Taxes.TaxSystem;
using VellaLio.Taxes.X509Certificate;
using System.Collections.Generic;
using System.Diagnostics;
using System.Security.Cryptography.X509Certificates;

// Requisitos técnicos establecidos en el Artículo 13 del
// Reglamento por el que se regulan los sistemas informáticos de facturación y los
// sistemas VERI*FACTU y de Conservación de Facturas, aprobado por 
// el Real Decreto 1007/2023, de 5 de diciembre (BOE 06/12/2023)

internal class BridgeHost
{
    internal static string PipeKey = null;
    internal static string NetToOnePipe = null;
    internal static string OneToNetPipe = null; // Nombre del servidor al que conectar en Pipes
    internal static string LogFilePath = null;
    internal static TaxesRemoteCommandClient Session;
    internal static TaxSystemFacade SubmissionService = null;
    internal static bool KeepRunning = true;
    internal static List<CertificateInfo> TaxCertificates = null;
    internal static bool DebugMode = false;

    
    private static void Main(string[] args)
    {
        
        Console.WriteLine("Renverel_Net. v1.0.0 - (c) 2025-2026 One Technologies\n" +
                                                                   "Doc: XXX\n" +
                                                                   "All product names, logos, and brands are property of their respective owners.\n" +
                                                                   "Incluye software de thirds-parties referenciado en su correspondiente documentacion");

        if (args.Length < 2)
        {
            return;
        }

        PipeKey = GetInputFileFromCmdLine(args[0]);

        if (String.IsNullOrEmpty(PipeKey))
        {
            return;
        }

        NetToOnePipe = CommandInfo.PipeNetToOne(PipeKey);
        OneToNetPipe = CommandInfo.PipeOneToNet(PipeKey);
        LogFilePath = GetLogPathFromCmdLine(args[1]);

        if (args.Length >= 3 && args[2] == "DEV")
        {
            DebugMode = true;
        }
    
        Console.WriteLine("InFile=" + NetToOnePipe);
        Console.WriteLine("InPipeName=" + OneToNetPipe);
        Console.WriteLine("LogPath=" + LogFilePath);
    
        string s2;
        s2 = CheckProcessAlreadyRunning();
        if (s2 != "")
        {
            Console.WriteLine(s2);
            return;
        }

        DateTimeOffset now = TimeProvider.System.GetLocalNow();
        TaxCertificates = X509StoreUtils.GetTaxCertificates(now.DateTime);

        CmdSerializationNewtonsoft m_Cmds = new CmdSerializationNewtonsoft();
        LogFichero m_Log = new LogFichero(LogFilePath);
    
        Session = new TaxesRemoteCommandClient(NetToOnePipe, OneToNetPipe, m_Cmds, m_Log);
        Console.WriteLine("Llamando a StartAsync. Process Id=" + Environment.ProcessId + " OK");

        // Espera a operaciones
        while (KeepRunning)
        {
            if (Console.KeyAvailable)
            {
                ConsoleKeyInfo key = Console.ReadKey();

                if (key.Key == ConsoleKey.Enter)
                {
                    break;
                }

                if (key.Key == ConsoleKey.F12)
                {
                    Console.WriteLine("Lanzando Acción Debug");
                    Session.AccionDebug();
                }
            }
            else
            {
                Thread.Sleep(100); // A la espera de que haya alguna tecla pulsada
            }
        }

        // Cierre proceso RenverelNet

        try
        {
            Session?.Dispose();
        }
        catch (Exception ex)
        {
            // Error en el cierre
            String s = ex.ToString();
        }
    
        DisposeSubmissionService();
    }
    

    // Comprueba que no haya más de una instancia de la aplicación
    // devuelve descripcion del error si no pudo lanzarlo
    // o devuelve cadena vacía si va todo correctamente
    private static string CheckProcessAlreadyRunning()
    {
        try
        {
            Process currentProcess = Process.GetCurrentProcess();

            Process[] processes = Process.GetProcessesByName(currentProcess.ProcessName);

            // Comprobación inicial: ya hay otro proceso en ejecución
            if (processes.Length != 1)
            {
                // Intentar terminar los otros procesos
                foreach (Process proc in processes)
                {
                    if (proc.Id != currentProcess.Id)
                    {
                        proc.Kill();
                        proc.Dispose();
                    }
                }

                // Esperar un poco a que el disco libere
                Thread.Sleep(1000);

                // Volver a comprobar si ya no hay otros procesos
                processes = Process.GetProcessesByName(currentProcess.ProcessName);
                if (processes.Length >= 2)
                {
                    return
                        $"Otra instancia del programa ya está en ejecución. Asegurese de que otros usuario no están utilizando el programa, de lo contrario contacte con el fabricante.";
                }
                // Correcto: se han cerrado los otros procesos
                return "";
            }
            
            return
                ""; // Si solo hay un proceso (el actual), no causa problemas; está correcto todo y se va a arrancar el Servicio

        }
        catch (Exception retE)
        {
            return retE.Message;
        }
    }

    // Comando CONFIG
    internal static CmdConfig_OUT ApplyConfiguration(CmdConfig_IN cmdConfig_IN)
    {
        DisposeSubmissionService();

        if (Session == null)
        {
            CmdConfig_OUT err = new CmdConfig_OUT()
                { ErrorCodigo = "CmdConfig_ER_1", ErrorDescripcion = "Error al inicializar RenverelNet" };
            return err;
        }

        if (TaxCertificates is null)
        {
            CmdConfig_OUT err = new CmdConfig_OUT()
                { ErrorCodigo = "CmdConfig_ER_1", ErrorDescripcion = "Error no hay certificados" };
            return err;
        }
        
        SystemConfiguration tcContext = new SystemConfiguration()
        {
            TimeProvider = TimeProvider.System,
            Version = cmdConfig_IN.VersionRenverelNet,
            OwnerId = cmdConfig_IN.OwnerID,
            InstallationId = cmdConfig_IN.InstallationID,
            TaxesNet = Session,
            FcrEnabled = cmdConfig_IN.FCR
        };

        SubmissionService = new TaxSystemFacade(tcContext);

        int i = cmdConfig_IN.CertifExpirationWarningDays;
        if (i > 0) SubmissionService.SetCertificateWarningDays(cmdConfig_IN.CertifExpirationWarningDays);

        foreach (SellerConfig sellerConfig in cmdConfig_IN.SellerConfigs)
        {
            X509Certificate2? certificate = GetCertificate(
                sellerConfig.DefaultCertSerialNumber, sellerConfig.SellerNIF);
            SellerInfo Seller = TaxRegistryMapper.ToSellerInfo(sellerConfig, certificate);

            Result res1 = SubmissionService.RegisterSeller(Seller);
            if (res1.HasErrors)
            {
                CmdConfig_OUT err = new CmdConfig_OUT()
                    { ErrorCodigo = res1.Messages[0].Id, ErrorDescripcion = res1.Messages[0].Description };
                return err;
            }
        }

        SubmissionService.SetConfigurationFinished(cmdConfig_IN.DatabaseChange);

        CmdConfig_OUT outp1 = new CmdConfig_OUT() { Avisos = SubmissionService.GetWarningText() };
        return outp1;
    }

    // utilidades

    // Obtiene la clave de los pipes del primer argumento
    static string GetInputFileFromCmdLine(string line)
    {
        try
        {
            string s = line.Trim();

            if (!s.StartsWith("One->Net", StringComparison.CurrentCultureIgnoreCase)) return "";

            return s.Substring(5).Replace("<-->", "").Trim();
        }
        catch (Exception e)
        {
            return "";
        }
    }
    
    
    // Obtiene la ruta del log del segundo argumento; si no llega, devuelve la ruta por defecto
    static string GetLogPathFromCmdLine(string line)
    {
        try
        {
            string s = line.Trim();

            if (!s.StartsWith("Log=", StringComparison.CurrentCultureIgnoreCase)) return CommandInfo.LogPath(AppDomain.CurrentDomain.BaseDirectory);
            return s.Substring(4).Replace("<-->", "").Trim();
        }
        catch (Exception e)
        {
            return CommandInfo.LogPath(AppDomain.CurrentDomain.BaseDirectory);
        }
    }


    // Busca el certificado por número de serie o, si no lo encuentra, por NIF
    private static X509Certificate2? GetCertificate(string certificateSerialNumber, string taxId)
    {
        if (TaxCertificates == null) return null;
    
        // Buscar certificado por el valor original del SerialNumber
        foreach (var certificateInfo in TaxCertificates)
        {
            // Comparar SerialNumber (valor original)
            if (certificateInfo.SerialNumber == certificateSerialNumber)
            {
                return certificateInfo.Certificate;
            }
        }

        // No se ha encontrado el certificado por número de serie, buscar por TaxId
        foreach (var certificateInfo in TaxCertificates)
        {
            // Comparar TaxID
            if (certificateInfo.TaxID == taxId)
            {
                return certificateInfo.Certificate;
            }
        }

        return null;
    }


    // Finaliza componente
    internal static void DisposeSubmissionService()
    {
        try
        {
            if (SubmissionService != null)
            {
                SubmissionService.Shutdown();
                SubmissionService.Dispose();
            }
            SubmissionService = null;
        }
        catch (Exception e)
        {
            String s = e.Message;
        }
    }
    
    
}
