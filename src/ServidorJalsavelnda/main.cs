/*
 * Declares a service factory that keeps one static instance, plus pricing, permission and ledger
 * holders marked IDisposable. Each of those three keeps a _disposed flag. ImageLocator ties them
 * together with directory and image-path settings.
 */
using System;
using System.Windows.Forms;
using CapaDatos;
using CapaUtil;

public class ServiceFactory : FactoryServiciosExternos
{
    /// <summary>
    /// Static, so a single value is shared by every user of ServiceFactory in the process.
    /// </summary>
    private static ServiceFactory _instance;
}

public partial class OrderPricing : IDisposable
{
    private decimal _baseAmount;
    private int _count;
    private decimal _adjustment;
    private PricingMode _mode;
    private bool _enabled;
    private int _firstValue;
    private int _secondValue;
    private int _thirdValue;
    private bool _firstFlag;
    private bool _secondFlag;
    private string _description;
    private DateTime _startDate;
    private DateTime _endDate;
    private string _label;
    /// <summary>
    /// Price-configuration table held alongside the scalar pricing settings.
    /// </summary>
    private CapaDatos.DsConfig_Jalsavelnda.Config_Jalsavelnda_PreciosDataTable _pricesTable;
    private bool _disposed;

    /// <summary>
    /// A getter-only auto-property can be assigned only in a constructor or initializer.
    /// </summary>
    public int Version { get; }

    public enum PricingMode
    {
        /// <summary>
        /// Flat has the value 0, so it is the default mode of a new instance.
        /// </summary>
        Flat,
        Percent,
        Custom
    }
}

public partial class Permissions : IDisposable
{
    private PermissionLevel _level;
    private bool _disposed;

    public PermissionLevel Level
    {
        get { return _level; }
    }

    public enum PermissionLevel
    {
        /// <summary>
        /// Read is 0, so a new Permissions reports Read until _level is assigned.
        /// </summary>
        Read,
        Write,
        Admin
    }
}

public partial class LedgerEntry : IDisposable
{
    private string _description;
    private decimal _amount;
    private DateTime _date;
    private int _count;
    private bool _flag;
    private bool _disposed;

    public decimal Total { get; }

    public decimal TaxAmount { get; }
}

public class ImageLocator
{
    private System.IO.DirectoryInfo _directory;
    private System.IO.DirectoryInfo _imagesDirectory;
    /// <summary>
    /// A public const is copied into calling code at compile time. The path is a subfolder of
    /// ImagesPath.
    /// </summary>
    public const string LanguageImagesPath = "/imagenes/idiomas";
    private const string ImagesPath = "/imagenes";
    private Permissions _permissions;
    private OrderPricing _pricing;
    private LedgerEntry _ledger;
    private TranslationCache _translations;
}
