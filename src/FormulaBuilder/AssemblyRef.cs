using System.Reflection;

/// <summary>
/// Helper class that defines strings that may change over different locales
/// and product lines of assemblies.
/// </summary>
internal class AssemblyRef
{
	/// <summary>
	/// Base name for resources in this namespace.
	/// </summary>
	public const string BaseResourceName =				"Infragistics.Win.UltraWinCalcManager.FormulaBuilder.strings";

	private const string AssemblyPrefix =				"Infragistics";

	internal const string AssemblyName =				AssemblyPrefix+".Win.UltraWinCalcManager.v6.1.FormulaBuilder";
	internal const string AssemblyProduct =				AssemblyPrefix+".Win.UltraWinCalcManager";
	internal const string AssemblyDescriptionBase =		"Infragistics UltraCalcManager component designer library";
	internal const string Configuration =				"Release";
	internal const string ProductTitleSuffix =			"";
}
