#region --> Using Statements

using System.Drawing;
using System.ComponentModel;
using System.ComponentModel.Design.Serialization;
using System.CodeDom;
using System.Windows.Forms;
using System.Windows.Forms.Design;
using Infragistics.Win;
using Infragistics.Win.CalcEngine;


#endregion -->

namespace Infragistics.Win.UltraWinCalcManager
{
    #region < DELEGATE: FormulaCircularityErrorEventHandler >

    /// <summary>
    /// Represents the method that will handle a circularity detected event.
    /// </summary>
    public delegate void FormulaCircularityErrorEventHandler(object sender, FormulaCircularityErrorEventArgs e);

    #endregion

    #region < DELEGATE: FormulaSyntaxErrorEventHandler >

    /// <summary>
    /// Represents the method that will handle a syntax Error event.
    /// </summary>
    public delegate void FormulaSyntaxErrorEventHandler(object sender, FormulaSyntaxErrorEventArgs e);

    #endregion

    #region < DELEGATE: NamedReferenceResultChangedEventHandler >

    /// <summary>
    /// This delegate represents the method that will handle the ResultChanged event for a named reference.
    /// </summary>
    public delegate void NamedReferenceResultChangedEventHandler(object sender, NamedReferenceResultChangedEventArgs e);

    #endregion

    #region < DELEGATE: ParseValueEventHandler >

    /// <summary>
    /// This delegate represents the method that will handle the ParseValue event.
    /// </summary>
    public delegate void ParseValueEventHandler(object sender, ParseValueEventArgs e);

    #endregion

    #region < ENUM: PropertyIds >

	/// <summary>
	/// A list of properties typically found on objects/collections.
	/// </summary>
	public enum PropertyIds
	{
		/// <summary>
		/// 0 - Occurs when an object has been added to the collection.
		/// </summary>
		Added = 0,
		/// <summary>
		/// 1 - Occurs when an object has been removed from the collection.
		/// </summary>
		Removed = 1,
		/// <summary>
		/// 2 - Occurs when one or more objects have been removed from the collection.
		/// </summary>
		Cleared = 2,
		/// <summary>
		/// 3 - A CalcSettings formula.
		/// </summary>
		Formula = 3,
		/// <summary>
		/// 4 - A GroupFormulaCategory object.
		/// </summary>
		Category = 4,
		/// <summary>
		/// 5 - The NamedReferencesCollection object.
		/// </summary>
		NamedReferences = 5,
		/// <summary>
		/// 6 - A NamedReferenceItem object.
		/// </summary>
		NamedReference = 6,
		/// <summary>
		/// 7 - The PropertyName for a NamedReferenceItem.
		/// </summary>
		PropertyName = 7,
		/// <summary>
		/// 8 - Alias for an item.
		/// </summary>
		Alias = 8,
		/// <summary>
		/// 9 - Error value for a formula.
		/// </summary>
		ErrorValue = 9,
		/// <summary>
		/// 10 - Key used in a collection to index an item.
		/// </summary>
		Key = 10,
        /// <summary>
        /// 11 - Icon alignment for the formula error indicator.
        /// </summary>
        ErrorIconAlignment  = 11,
        /// <summary>
        /// 12 - Icon to use for the formula error indicator.
        /// </summary>
        ErrorIcon = 12,
        /// <summary>
        /// 13 - Indicates how frequently the calculations are performed.
        /// </summary>
        CalcFrequency = 13,
        /// <summary>
        /// 14 - Indicates maximum time the asynchronous calculation thread will run.
        /// </summary>
        AsynchronousCalcDuration = 14,
        /// <summary>
        /// 15 - Indicates how often the calculation thread will calculate.
        /// </summary>
        AsynchronousCalcInterval = 15,
        /// <summary>
        /// 16 - The value of the NamedReferenceItem's CalcReference's TreatAs property.
        /// </summary>
        TreatAsType = 16
	}

    #endregion

    #region < ENUM: ValueDirtiedAction >

    /// <summary>
    /// Describes the type of action that caused a Value Dirtied event.
    /// </summary>
    public enum ValueDirtiedAction
    {
        /// <summary>
        /// 0 - A named reference was added.
        /// </summary>
        ReferenceAdded,
        /// <summary>
        /// 1 - A named reference was removed.
        /// </summary>
        ReferenceRemoved,
        /// <summary>
        /// 2 - A row reference of the named reference's reference was added.
        /// </summary>
        RowReferenceAdded,
        /// <summary>
        /// 3 - A row reference of the named reference's reference was removed.
        /// </summary>
        RowReferenceRemoved,
        /// <summary>
        /// 4 - The rows collection this named reference's reference is associated to resynchronized.
        /// </summary>
        RowsCollectionReferenceResynched,
        /// <summary>
        /// 5 - The rows collection this named reference's reference is associated to was sorted.
        /// </summary>
        RowsCollectionReferenceSorted,
        /// <summary>
        /// 6 - The rows collection this named reference's reference is associated to changes visibility.
        /// </summary>
        RowsCollectionVisibilityChanged,
        /// <summary>
        /// 7 - A formula has been added to a calc reference.
        /// </summary>
        FormulaAdded,
        /// <summary>
        /// 8 - A formula was removed from a calc reference.
        /// </summary>
        FormulaRemoved,
        /// <summary>
        /// 9 - The value of a range has been dirtied.
        /// </summary>
        ValueChanged
    }

    #endregion

    #region < DELEGATE: ValueDirtiedEventHandler >

    /// <summary>
    /// This delegate represents the method that will handle the ValueDirtied event.
    /// </summary>
    public delegate void ValueDirtiedEventHandler(object sender, ValueDirtiedEventArgs e);

    #endregion
}
