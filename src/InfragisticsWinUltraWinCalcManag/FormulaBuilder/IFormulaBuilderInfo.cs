#region --> Using Statements

using System.Windows.Forms;
using Infragistics.Win;
using Infragistics.Win.CalcEngine;

#endregion

namespace Infragistics.Win.UltraWinCalcManager.FormulaBuilder
{
    #region <Infragistics.Win.UltraWinCalcManager.FormulaBuilder.IFormulaBuilderInfo>

    /// <summary>
    /// This interface works with UltraCalc to provide reference information to the Formula Builder.
    /// </summary>
    public interface IFormulaBuilderInfo
    {
        /// <summary>
        /// Returns an array that contains a nested tree structure of all ReferenceNodes.
        /// </summary>
        ReferenceNode[] GetReferenceTree();

        /// <summary>
        /// Returns the IUltraCalcReference object from a NamedReference object.
        /// </summary>
        IUltraCalcReference GetUltraCalcReference(NamedReference namedReference);

        /// <summary>
        /// Returns the IUltraCalcReference object from a CalcSettings object.
        /// </summary>
        IUltraCalcReference GetUltraCalcReference(CalcSettings calcSettings);

        /// <summary>
        /// Returns all unique category strings for all functions in the engine.
        /// </summary>
        string[] GetUniqueFunctionCategories();

        /// <summary>
        /// Returns an array of all UltraCalcFunctions for all formulas used on this collection of UltraCalcFormula objects.
        /// </summary>
        UltraCalcFunction[] GetAllFunctions();

        /// <summary>
        /// Returns an array of all engine functions that are not part of the engine's FormulaRoot item.
        /// </summary>
        UltraCalcFunction[] GetUnassignedFunctions();

        /// <summary>
        /// Returns a specified function category from the engine's FormulaRoot.
        /// </summary>
        UltraCalcFunction[] GetFunctions(string category);
    }

    #endregion
}
