/*
 * Validates one property or field of TClass against an ordered list of rules. The fluent Rule and
 * RuleAsync overloads add rules to ValidationRules and return the same node, so calls can be
 * chained. ValidateBase and ValidateBaseAsync both run the one lazy iterator ValidateBaseE. That
 * iterator runs the rules in the order they were added, writes each outcome into the shared
 * ValidationResultBuilder and yields a task for each asynchronous rule. The synchronous entry
 * point turns each yielded task into an error, while the asynchronous one awaits the tasks one by
 * one.
 */
namespace VellaLio.Infrastructure.Validation;

#pragma warning disable CS8618
#pragma warning disable CS8601
#pragma warning disable CS8602
#nullable disable

using ValidationRules;

/// <summary>
/// TClass=<typeparamref name="TClass"/>, TProp=<typeparamref name="TProp"/>
/// </summary>
/// <typeparam name="TClass"></typeparam>
/// <typeparam name="TProp"></typeparam>
/// <inheritdoc />
public class NodeProp<TClass, TProp> : 
	NodeBase, 
	IValidator<TClass>,
	IValidationRule,
	IOptionalNodeProp<TClass>
{
	/// <inheritdoc />
	public NodePropType NodePropType { get; set; }
	/// <inheritdoc />
	public bool IsKey { get; set; }
	/// <inheritdoc />
	public bool IsOpt { get; set; }
	
	/// <inheritdoc />
	protected readonly List<IValidationRule> ValidationRules;
	/// <inheritdoc />
	protected readonly Func<TClass, TProp> GetPropFunc;
	/// <inheritdoc />
	protected readonly System.Reflection.PropertyInfo PropertyInfo;
	/// <inheritdoc />
	protected readonly System.Reflection.FieldInfo FieldInfo;

	/// <inheritdoc />
	protected readonly Func<TClass, bool> CheckNull;

	/// <summary>
	/// Looks up Name on TClass by reflection, trying a public property first and then a public
	/// field. If neither exists it throws, so a misspelled name fails when the node is built rather
	/// than during validation.
	/// </summary>
	internal NodeProp(
		string name, 
		NodeBase parent, 
		Func<TClass, TProp> getPropFunction, 
		NodePropType nodePropType=NodePropType.Normal, 
		Func<TClass, bool> checkNull=null
	) : base(name, parent, isRootNode: false)
	{
		ValidationRules = [];
		GetPropFunc = getPropFunction;
		
		PropertyInfo property = typeof(TClass).GetProperty(Name);
		if (property != null)
		{
			PropertyInfo = property;
		}
		else
		{
			FieldInfo = typeof(TClass).GetField(Name);
		}
		if (PropertyInfo == null && FieldInfo == null)
		{
			throw new ArgumentException("Name of the property"
			                            + " is not saved on the TClass class. >>> property name: " + Name);
		}
		NodePropType = nodePropType;
		// Maps the four NodePropType values onto the two flags; for example KeyOptional sets both
		// IsKey and IsOpt to true, and any other value leaves both false.
		switch (NodePropType)
		{
			case NodePropType.Normal:
				IsKey = false;
				IsOpt = false;
				break;
			case NodePropType.Optional:
				IsKey = false;
				IsOpt = true;
				break;
			case NodePropType.Key:
				IsKey = true;
				IsOpt = false;
				break;
			case NodePropType.KeyOptional:
				IsKey = true;
				IsOpt = true;
				break;
		}
		CheckNull = checkNull;

	}


	/// <inheritdoc />
	public void ValidateBase(TClass value, ValidationResultBuilder validationResult)
	{
		// Each yielded task stands for one asynchronous rule. It is not awaited here, and one
		// error is recorded on this node for each such rule.
		foreach (Task _ in ValidateBaseE(value, validationResult))
		{
			//async execution inside a synchronous validation
			validationResult.SetError(ValidationMessages.MsgAsyncInSyncError.ToResult(), this);
		}
	}

	/// <inheritdoc />
	public async Task ValidateBaseAsync(TClass value, ValidationResultBuilder validationResult)
	{
		// Because the iterator is lazy, the next rule starts only after this await returns, so
		// asynchronous rules run one at a time and the stop check after each rule sees its
		// finished result.
		foreach (Task task in ValidateBaseE(value, validationResult))
		{
			await task;
		}
	}
	
	/// <inheritdoc />
	public bool IsIgnorableOptionalElement(TClass value)
	{
		// A value on a node that is not optional is never skipped, so its rules run even when the
		// value is null.
		if (IsOpt == false)
		{
			return false;
		}

		// The caller-supplied CheckNull runs before GetPropFunc, so it can mark the value absent
		// before the property is read.
		if (CheckNull != null && CheckNull.Invoke(value))
		{
			return true;
		}

		TProp valueProp = GetPropFunc.Invoke(value);
		if (valueProp == null)
		{
			return true;
		}
		//if string empty -> return true
		if (typeof(TProp) == typeof(string))
		{
			// Only an exact empty string counts as absent; a string holding one space is not
			// skipped and goes through the rules.
			if (valueProp as string == "")
			{
				return true;
			}
		}
		return false;
	}
	
	private IEnumerable<Task> ValidateBaseE(TClass value, ValidationResultBuilder validationResult)
	{
		if (validationResult.NodeResult(this).StopsValidation()) { yield break; } //proceso anterior ya devolvio error fatal
		// An optional value that is null or empty yields no tasks and records nothing, so no rule
		// sees it.
		if (IsIgnorableOptionalElement(value)) { yield break; } //esta vacio pero es opcional;
		
		//Calculate 1-result simpleRules 2-result complexRule or Class Rules
		Result generalResult = null;
		// The type tests run in a fixed order: simple, then complex, then async simple, then async
		// complex, with TProp tested before TClass each time. If TProp and TClass are the same
		// type, the property-value branch always wins.
		foreach (IValidationRule rule in ValidationRules)
		{
			if (rule is IValidationRuleSimple<TProp> prop)
			{
				Procesa_IValidationRuleSimple(
					prop,
					GetPropFunc.Invoke(value), 
					this, 
					validationResult
					);
			}else if (rule is IValidationRuleSimple<TClass> propClass)
			{
				Procesa_IValidationRuleSimple(
					propClass,
					value, 
					this,
					validationResult
					);
			}
			else if (rule is IValidationRuleComplex<TProp> propComplex)
			{
				Procesa_IValidationRuleComplex(
					propComplex,
					GetPropFunc.Invoke(value), 
					this, 
					validationResult
					);
			}
			else if (rule is IValidationRuleComplex<TClass> propClassComplex)
			{
				// Complex rules on the whole object report against the parent node rather than
				// this one, and the async complex branch below does the same.
				Procesa_IValidationRuleComplex(
					propClassComplex,
					value, 
					this.Parent,
					validationResult
					);
			}
			else if (rule is IValidationRuleSimpleAsync<TProp> propAsink)
			{
				yield return Procesa_IValidationRuleSimpleAsync(
						propAsink,
						GetPropFunc.Invoke(value),
						this, 
						validationResult
					);
			}
			else if (rule is IValidationRuleSimpleAsync<TClass> propClassAsync)
			{
				yield return Procesa_IValidationRuleSimpleAsync(
						propClassAsync,
						value,
						this,
						validationResult
					);
			}
			else if (rule is IValidationRuleComplexAsync<TProp> propAsinkComplex)
			{
				yield return Procesa_IValidationRuleComplexAsync(
						propAsinkComplex,
						GetPropFunc.Invoke(value),
						this, 
						validationResult
					);
			}
			else if (rule is IValidationRuleComplexAsync<TClass> propClassAsyncComplex)
			{
				yield return Procesa_IValidationRuleComplexAsync(
						propClassAsyncComplex,
						value,
						this.Parent,
						validationResult
					);
			}
			else if (rule is ISetParentResultIfPropError ruleMsgError)
			{
				// This entry validates nothing; it only stores a result, and if several are
				// registered the last one wins.
				generalResult = ruleMsgError.GetGeneralResult();
			}
			// This reads the builder's latest result, so a rule that reports a stopping outcome
			// keeps every later rule from running.
			if (validationResult.LasResult.StopsValidation())
			{
				break;
			}
		}
		if (generalResult != null)
		{
			// Stored messages reach the parent only when this node ended with errors, and only the
			// error messages among them. For example, a stored result with one error and one
			// non-error message adds just the error.
			if (validationResult.NodeResult(this).HasErrors)
			{
				foreach (Message msgError in generalResult.Messages)
				{
					if (msgError.IsError())
					{
						validationResult.AddGeneralMessageToPropNodeParent(msgError, this);
					}
				}
			}
		}
	}

	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(IValidationRuleSimple<TProp> ruleSimple)
	{
		// The order in which rules are added is the order in which ValidateBaseE runs them.
		ValidationRules.Add(ruleSimple);
		return this;
	}
	
	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(IValidationRuleSimple<TClass> ruleSimple)
	{
		ValidationRules.Add(ruleSimple);
		return this;
	}

	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(IValidationRuleComplex<TProp> ruleComplex)
	{
		ValidationRules.Add(ruleComplex);
		return this;
	}
	
	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(IValidationRuleComplex<TClass> ruleComplex)
	{
		ValidationRules.Add(ruleComplex);
		return this;
	}
	
	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(Func<TProp, Result> func)
	{
		// Wraps the delegate in a rule object and passes it to the matching overload, so it is
		// dispatched like any other simple rule on the property value.
		Rule(new Rules.CustomFunc<TProp>(func));
		return this;
	}
	
	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(Func<TClass, Result> func)
	{
		Rule(new Rules.CustomFunc<TClass>(func));
		return this;
	}

	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(Action<TProp, NodeBase, ValidationResultBuilder> action)
	{
		Rule(new Rules.CustomAction<TProp>(action));
		return this;
	}

	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(Action<TClass, NodeBase, ValidationResultBuilder> action)
	{
		Rule(new Rules.CustomAction<TClass>(action));
		return this;
	}

	/// <inheritdoc />
	public NodeProp<TClass, TProp> Rule(ISetParentResultIfPropError rule)
	{
		ValidationRules.Add(rule);
		return this;
	}

	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(IValidationRuleSimpleAsync<TProp> asyncRuleSimple) { 
		ValidationRules.Add(asyncRuleSimple);
		return this;
	}
	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(IValidationRuleSimpleAsync<TClass> asyncRuleSimple) { 
		ValidationRules.Add(asyncRuleSimple);
		return this;
	}
	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(IValidationRuleComplexAsync<TProp> asyncRuleComplex) { 
		ValidationRules.Add(asyncRuleComplex);
		return this;
	}
	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(IValidationRuleComplexAsync<TClass> asyncRuleComplex){
		ValidationRules.Add(asyncRuleComplex);
		return this;
	}
	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(Func<TProp, Task<Result>> asyncFunc){
		RuleAsync(new Rules.CustomFuncAsync<TProp>(asyncFunc));
		return this;
	}
	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(Func<TClass, Task<Result>> asyncFunc){ 
		RuleAsync(new Rules.CustomFuncAsync<TClass>(asyncFunc));
		return this;
	}
	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(Func<TProp, NodeBase, ValidationResultBuilder, Task> asyncAction) { 
		RuleAsync(new Rules.CustomActionAsync<TProp>(asyncAction));
		return this;
	}

	/// <inheritdoc />
	public NodeProp<TClass, TProp> RuleAsync(Func<TClass, NodeBase, ValidationResultBuilder, Task> asyncAction){ 
		RuleAsync(new Rules.CustomActionAsync<TClass>(asyncAction));
		return this;
	}
	
	/// <inheritdoc />
	public NodeProp<TClass, TProp> NotNull()
	{
		// This rule checks the property value. On an optional node it never reports a null value,
		// because such values are skipped before any rule runs.
		Rule(new Rules.NotNull<TProp>());
		return this;
	}
	
	/// <inheritdoc />
	public TProp GetPropValue(TClass classValue)
	{
		return GetPropFunc(classValue);
	}

	/// <inheritdoc />
	object IOptionalNodeProp<TClass>.GetPropValueAsObject(TClass x)
	{
		// Returns the same value as GetPropValue, typed as object for callers that know only
		// TClass.
		return GetPropFunc(x);
	}
	
}
