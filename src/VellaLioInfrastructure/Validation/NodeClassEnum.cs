/*
 * Validates a collection-valued property or field of TClass. Rules added through the fluent Rule,
 * RuleAsync, NoRepetitions and NotNull methods are stored in order and run against the whole
 * collection, and then the items are handed to LineNode. Both entry points drive one iterator,
 * StateMachine_ValidateBase, which runs synchronous rules inline and yields a Task for each
 * asynchronous rule and for the item step. ValidateBaseAsync awaits each yielded task, while
 * ValidateBase records an error for each one instead. GetLineNode maps a given item back to a node
 * that carries its position.
 */
using System.Reflection;

namespace VellaLio.Infrastructure.Validation;

public class NodeClassEnum<TClass, TEnum, TLine> : NodeBase, IValidator<TClass>, IValidationRule
    where TEnum : IEnumerable<TLine>
    where TLine : class
{
    /// <summary>
    /// Holds rules of all four kinds (simple or complex, sync or async) in the order they were
    /// added; the switch in StateMachine_ValidateBase tells them apart by type.
    /// </summary>
    protected readonly List<IValidationRule> ValidationRules; //No generic for IValidationRuleSimple and ComplexRules
    protected readonly Func<TClass, TEnum> GetEnumFunc;
    protected readonly PropertyInfo? PropertyInfo;
    protected readonly FieldInfo? FieldInfo;
    public readonly NodeClass<TLine, TLine> LineNode;
    /// <summary>
    /// When true, a null collection skips every rule and the item step instead of being passed to
    /// them.
    /// </summary>
    public bool IsOpt { get; set; }

    public NodeClassEnum(string name, NodeBase parent, Func<TClass, TEnum> func, bool isClassValidator = false)
        : base(name, parent, isClassValidator)
    {
        ValidationRules = [];
        LineNode = new(name, parent);

        if (func == null)
            throw new ArgumentNullException(nameof(func));
        if (string.IsNullOrWhiteSpace(name))
            throw new ArgumentNullException(nameof(name));

        GetEnumFunc = func;

        // The name must match a public property or, failing that, a field of TClass; a property
        // wins if both exist, and if neither exists the constructor throws.
        PropertyInfo = typeof(TClass).GetProperty(Name);
        if (PropertyInfo == null)
            FieldInfo = typeof(TClass).GetField(Name);

        if (PropertyInfo == null && FieldInfo == null)
            throw new ArgumentException("Type not compatible: " + Name);
    }
    public void ValidateBase(TClass value, ValidationResultBuilder validationResult)
    {
        try
        {
            // Each task yielded here comes from an asynchronous step that cannot be awaited on
            // this path, so it is reported as an error.
            foreach (var pending in StateMachine_ValidateBase(false, value, validationResult))
            {
                validationResult.SetError(ValidationMessages.MsgAsyncInSyncError.ToResult(), this);
            }
        }
        catch (Exception ex)
        {
            // An exception from the getter or from a rule becomes a validation error on this node
            // instead of propagating to the caller.
            validationResult.SetError(ValidationMessages.MsgUnexpectedValidationExcepcion(ex).ToResult()
                , this);
        }
    }
    public async Task ValidateBaseAsync(TClass value, ValidationResultBuilder validationResult)
    {
        try
        {
            // Tasks are awaited one at a time, so the iterator resumes only after the previous
            // async rule has finished, which keeps rules strictly in order.
            foreach (var pending in StateMachine_ValidateBase(true, value, validationResult))
            {
                await pending;
            }
        }
        catch (Exception ex)
        {
            validationResult.SetError(ValidationMessages.MsgUnexpectedValidationExcepcion(ex).ToResult()
                , this);
        }
    }

    IEnumerable<Task> StateMachine_ValidateBase(bool isAsync, TClass value, ValidationResultBuilder validationResult)
    {
        NodeClassEnum<TClass, TEnum, TLine> node = this;

        TEnum? val = node.GetEnumFunc(value);

        if (node.IsOpt && val == null)
            yield break;

        // Rules run in the order they were added; a rule that implements more than one interface
        // is handled by the first matching case, and a rule that matches none is skipped.
        foreach (var rule in node.ValidationRules)
        {
            switch (rule)
            {
                case IValidationRuleSimple<TEnum> ruleSimple:
                    Procesa_IValidationRuleSimple<TEnum>(ruleSimple, val, node, validationResult);
                    break;
                case IValidationRuleComplex<TEnum> ruleComplex:
                    Procesa_IValidationRuleComplex<TEnum>(ruleComplex, val, node, validationResult);
                    break;
                case IValidationRuleSimpleAsync<TEnum> ruleSimpleAsync:
                    yield return Procesa_IValidationRuleSimpleAsync(ruleSimpleAsync, val, node, validationResult);
                    break;
                case IValidationRuleComplexAsync<TEnum> ruleComplexAsync:
                    yield return Procesa_IValidationRuleComplexAsync(ruleComplexAsync, val, node, validationResult);
                    break;
            }

            // After each rule, remaining rules are skipped if the builder's LasResult says
            // validation should stop.
            if (validationResult.LasResult.StopsValidation())
                break;
        }
        // Items are validated only when the collection-level rules left no error on this node.
        if (validationResult.NodeWithErrors(node))
            yield break;

        // Procesa_Lineas receives isAsync to decide how it runs; a null return means there is
        // nothing to wait for.
        Task task = Procesa_Lineas(isAsync, val, node.LineNode, validationResult);
        if (task != null)
            yield return task;
    }
    public NodeClassEnum<TClass, TEnum, TLine> Rule(IValidationRuleSimple<TEnum> ruleSimple)
    {
        ValidationRules.Add(ruleSimple);
        return this;
    }
    public NodeClassEnum<TClass, TEnum, TLine> Rule(IValidationRuleComplex<TEnum> ruleComplex)
    {
        ValidationRules.Add(ruleComplex);
        return this;
    }
    /// <summary>
    /// Delegate overloads wrap the function in a rule object and register it through the interface
    /// overloads, so every rule ends up in the same ordered list.
    /// </summary>
    public NodeClassEnum<TClass, TEnum, TLine> Rule(Func<TEnum, Result> func)
    {
        var ruleSimple = new Rules.CustomFunc<TEnum>(func);
        Rule(ruleSimple);
        return this;
    }
    public NodeClassEnum<TClass, TEnum, TLine> Rule(Action<TEnum, NodeBase, ValidationResultBuilder> action)
    {
        var ruleComplex = new Rules.CustomAction<TEnum>(action);
        Rule(ruleComplex);
        return this;
    }
    public NodeClassEnum<TClass, TEnum, TLine> NoRepetitions<TProp>(Func<TLine, TProp> uniqueItem, Func<TProp, Message> getCustomErrorMessage)
    {
        var ruleComplex = new Rules.NoRepetitions<TClass, TEnum, TLine, TProp>(uniqueItem, getCustomErrorMessage);
        Rule(ruleComplex);
        return this;
    }

    public NodeClassEnum<TClass, TEnum, TLine> RuleAsync(IValidationRuleSimpleAsync<TEnum> asyncRuleSimple)
    {
        ValidationRules.Add(asyncRuleSimple);
        return this;
    }
    public NodeClassEnum<TClass, TEnum, TLine> RuleAsync(IValidationRuleComplexAsync<TEnum> asyncRuleComplex)
    {
        ValidationRules.Add(asyncRuleComplex);
        return this;
    }
    public NodeClassEnum<TClass, TEnum, TLine> RuleAsync(Func<TEnum, Task<Result>> asyncFunc)
    {
        var ruleComplex = new Rules.CustomFuncAsync<TEnum>(asyncFunc);
        RuleAsync(ruleComplex);
        return this;
    }
    public NodeClassEnum<TClass, TEnum, TLine> RuleAsync(Func<TEnum, NodeBase, ValidationResultBuilder, Task>
        asyncAction)
    {
        var ruleComplex = new Rules.CustomActionAsync<TEnum>(asyncAction);
        RuleAsync(ruleComplex);
        return this;
    }

    public NodeClassEnum<TClass, TEnum, TLine> NotNull()
    {
        var ruleSimple = new Rules.NotNull<TEnum>();
        Rule(ruleSimple);
        return this;
    }
    public NodeClass<TLine, TLine>? GetLineNode(TClass value, TLine line)
    {
        // Reads the collection through the same getter that validation uses.
        TEnum lineas = GetEnumFunc(value);
        return GetLineNode(lineas, line);
    }
    public NodeClass<TLine, TLine>? GetLineNode(TEnum lineas, TLine line)
    {
        // A new node with this node's name and parent is built on each call; Index counts items
        // until a match, so a match in the third position returns Index 2.
        NodeClass<TLine, TLine> nodeLine = new(this.Name, this.Parent) { Index = 0 };
        foreach (var item in lineas)
        {
            // Because TLine is constrained to class, == compares references: only the same
            // instance matches, not an equal copy, and if nothing matches the method returns null.
            if (item == line)
            {
                return nodeLine;
            }
            nodeLine.Index++;
        }

        return null;
    }
}
