using System.ComponentModel;
using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.CalcEngine;

namespace Infragistics.Win.UltraWinCalcManager.FormulaBuilder
{
	#region class OperandInitializingEventArgs

	/// <summary>
	/// Passed to the OperandInitializing method of the FormulaBuilderDialog
	/// </summary>
	public class OperandInitializingEventArgs : CancelEventArgs
	{
		private string operandName = null;
		private object operandContext = null;
		private IFormulaProvider formulaProvider = null;

		/// <summary>Initializes a new instance of the OperandInitializingEventArgs class.</summary>
		/// <param name="operandName">Operand Name</param>
		/// <param name="operandContext">Operand Context</param>
		/// <param name="formulaProvider">Formula Provider</param>
		public OperandInitializingEventArgs(string operandName, object operandContext, IFormulaProvider formulaProvider)
		{
			this.operandName = operandName;
			this.operandContext = operandContext;
			this.formulaProvider = formulaProvider;
		}

		/// <summary>
		/// The name of the operand which needs to be set
		/// </summary>
		public string OperandName { get { return this.operandName; } }

		/// <summary>
		/// The context for the operand
		/// </summary>
		public object OperandContext { get { return this.operandContext; } }

		/// <summary>
		/// The formula provider
		/// </summary>
		public IFormulaProvider FormulaProvider { get { return this.formulaProvider; } }
	}

	#endregion //class OperandInitializingEventArgs

	#region class FunctionInitializingEventArgs

	/// <summary>
	/// Passed to the FunctionInitializing method of the FormulaBuilderDialog
	/// </summary>
	public class FunctionInitializingEventArgs : CancelEventArgs
	{
		private UltraCalcFunction function = null;
		private IFormulaProvider formulaProvider = null;

		/// <summary>Initializes a new instance of the FunctionInitializingEventArgs class.</summary>
		/// <param name="function">Ultracalc Function</param>
		/// <param name="formulaProvider">Formula Provider</param>
		public FunctionInitializingEventArgs(UltraCalcFunction function, IFormulaProvider formulaProvider)
		{
			this.function = function;
			this.formulaProvider = formulaProvider;
		}

		/// <summary>
		/// The function which has to be filled in
		/// </summary>
		public UltraCalcFunction Function { get { return this.function; } }

		/// <summary>
		/// The formula provider
		/// </summary>
		public IFormulaProvider FormulaProvider { get { return this.formulaProvider; } }
	}

	#endregion // class FunctionInitializingEventArgs
}
