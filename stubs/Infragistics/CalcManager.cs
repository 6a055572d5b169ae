// Stand-in for the Infragistics WinForms controls: the calc manager component the forms drop
// on their grids (UltraCalcManager) and the calc-engine types that the calc-manager pieces in
// FormulaBuilder and InfragisticsWinUltraWinCalcManag name. Column formulas are kept
// by the grid columns; this stand-in does not evaluate them.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Infragistics.Win.CalcEngine
{
    /// <summary>Something that holds a formula.</summary>
    public interface IFormulaProvider { }

    /// <summary>A reference a formula can name.</summary>
    public interface IUltraCalcReference { }

    /// <summary>A function formulas can call.</summary>
    public abstract class UltraCalcFunction { }
}

namespace Infragistics.Win.UltraWinCalcManager
{
    public class UltraCalcManager : Component, ISupportInitialize
    {
        public UltraCalcManager() { }
        public UltraCalcManager(IContainer container) { container?.Add(this); }

        /// <summary>The form whose controls the formulas refer to.</summary>
        public ContainerControl ContainingControl { get; set; }

        public void BeginInit() { }
        public void EndInit() { }
    }

    public class NamedReference { }
    public class CalcSettings { }
    public class FormulaCircularityErrorEventArgs : EventArgs { }
    public class FormulaSyntaxErrorEventArgs : EventArgs { }
    public class NamedReferenceResultChangedEventArgs : EventArgs { }
    public class ParseValueEventArgs : EventArgs { }
    public class ValueDirtiedEventArgs : EventArgs { }
}

namespace Infragistics.Win.UltraWinCalcManager.FormulaBuilder
{
    /// <summary>A node of the reference tree the formula builder shows.</summary>
    public class ReferenceNode { }
}
