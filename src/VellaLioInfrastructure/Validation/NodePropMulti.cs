/*
 * Validates one object against rules that cover several property nodes at once, and records each
 * outcome on those nodes in a ValidationResultBuilder. Rules are added in order through the fluent
 * Rule and RuleAsync methods. TaskSync walks them lazily: synchronous rules run inline and
 * asynchronous ones are handed out as tasks. ValidateBaseAsync awaits each task before the walk
 * resumes, while ValidateBase does not await and records MsgAsyncInSyncError on this node for
 * every task instead.
 */
using VellaLio.Infrastructure.Traducs;
using VellaLio.Infrastructure.Validation.Rules;
using System.Linq;

namespace VellaLio.Infrastructure.Validation;

public class NodePropMulti<TClass> : NodeBase, IValidator<TClass>
{
    protected readonly List<NodeBase> NodesProp;
    protected readonly List<IValidationRule> ValidationRules;

    /// <summary>
    /// The name comes from GetUniqueIdName, so the same set of nodes passed in any order gives the
    /// same name.
    /// </summary>
    internal NodePropMulti(params NodeBase[] x) : base(GetUniqueIdName(x), null, false)
    {
        NodesProp = [];
        ValidationRules = [];
        NodesProp.AddRange(x);
    }

    /// <summary>
    /// Orders the nodes by Name and joins them with commas; string.Join uses each node's ToString
    /// text, so for nodes named B and A the text of A comes first.
    /// </summary>
    public static string GetUniqueIdName(params NodeBase[] nodeProps)
        => string.Join(',', nodeProps.OrderBy(x => x.Name));

    public void ValidateBase(TClass value, ValidationResultBuilder validationResult)
    {
        // Each task yielded here comes from an async rule and is not awaited; TaskSync resumes
        // only after this error is set, so its StopsValidation check runs after the error is
        // recorded.
        foreach (var task in TaskSync(value, validationResult))
        {
            // Wait, Result or GetResult encapsulates this information in an AggregateException causing the original stacktrace to be lost (see remarks here). 
            // This is not ideal in scenarios where you are doing logging.

            validationResult.SetError(ValidationMessages.MsgAsyncInSyncError.ToResult(), this);
        }
    }

    public async Task ValidateBaseAsync(TClass value, ValidationResultBuilder validationResult)
    {
        foreach (var task in this.TaskSync(value, validationResult))
        {
            // Awaiting before the next MoveNext puts the rule's results into validationResult
            // before TaskSync checks LasResult after the yield.
            await task;
        }
    }

    private bool ExistsItemNoContinue(TClass x, ValidationResultBuilder validationResult)
    {
        // Errors already recorded on any covered node, whether from an earlier rule or from
        // elsewhere, end the rule walk.
        if (validationResult.NodesWithErrors(this.NodesProp))
        {
            return true;
        }

        // Si son nodos opcionales y la propiedad es nula sale de la validación.
        foreach (var nodeId in this.NodesProp)
        {
            if (nodeId is NodeProp<TClass> propNode)
            {
                // One covered property for which IsIgnorableOptionalElement reports true is enough
                // to skip all remaining rules.
                if (propNode.IsIgnorableOptionalElement(x))
                {
                    return true;
                }
            }
        }

        return false;
    }

    private IEnumerable<Task> TaskSync(TClass x, ValidationResultBuilder validationResult)
    {
        foreach (var ruleBase in ValidationRules)
        {
            if (this.ExistsItemNoContinue(x, validationResult)) { break; }

            if (ruleBase is IValidationRuleSimple<TClass> ruleSimple)
            {
                // The single Result is set on every covered node, so a failing two-node rule
                // reports its failure under both nodes.
                Result resultItem = ruleSimple.Validate(x);
                foreach (var nodeId in NodesProp)
                {
                    validationResult.SetError(resultItem, nodeId);
                }
                if (validationResult.LasResult.StopsValidation()) { break; }
            }
            else if (ruleBase is IValidationRuleSimpleAsync<TClass> ruleSimpleAsync)
            {
                // Calling CheckRuleAsync starts the rule at once, but its result reaches the nodes
                // only when the task completes.
                yield return CheckRuleAsync(ruleSimpleAsync);
                if (validationResult.LasResult.StopsValidation()) { break; }
            }
            else if (ruleBase is IValidationRuleComplex<TClass> ruleComplex)
            {
                // Complex rules receive this node and the builder, and they write their own
                // results.
                ruleComplex.Validate(x, this, validationResult);
                if (validationResult.LasResult.StopsValidation()) { break; }
            }
            else if (ruleBase is IValidationRuleComplexAsync<TClass> ruleComplexAsync)
            {
                yield return ruleComplexAsync.ValidateAsync(x, this, validationResult);
                if (validationResult.LasResult.StopsValidation()) { break; }
            }
            async Task CheckRuleAsync(IValidationRuleSimpleAsync<TClass> ruleAsync)
            {
                Result resultItem = await ruleAsync.ValidateAsync(x);
                foreach (var nodeId in NodesProp)
                {
                    validationResult.SetError(resultItem, nodeId);
                }
            }
        }
    }

    public NodePropMulti<TClass> Rule(IValidationRuleSimple<TClass> ruleSimple)
    {
        this.ValidationRules.Add(ruleSimple);
        return this;
    }

    public NodePropMulti<TClass> Rule(IValidationRuleComplex<TClass> ruleComplex)
    {
        this.ValidationRules.Add(ruleComplex);
        return this;
    }

    public NodePropMulti<TClass> Rule(Func<TClass, Result> func)
    {
        this.Rule(new CustomFunc<TClass>(func));
        return this;
    }

    public NodePropMulti<TClass> Rule(Action<TClass, NodeBase, ValidationResultBuilder> action)
    {
        this.Rule(new CustomAction<TClass>(action));
        return this;
    }

    public NodePropMulti<TClass> RuleAsync(IValidationRuleSimpleAsync<TClass> asyncRuleSimple)
    {
        this.ValidationRules.Add(asyncRuleSimple);
        return this;
    }

    public NodePropMulti<TClass> RuleAsync(IValidationRuleComplexAsync<TClass> asyncRuleComplex)
    {
        this.ValidationRules.Add(asyncRuleComplex);
        return this;
    }

    public NodePropMulti<TClass> RuleAsync(Func<TClass, Task<Result>> funcAsync)
    {
        this.RuleAsync(new CustomFuncAsync<TClass>(funcAsync));
        return this;
    }

    public NodePropMulti<TClass> RuleAsync(Func<TClass, NodeBase, ValidationResultBuilder, Task> actionAsync)
    {
        this.RuleAsync(new CustomActionAsync<TClass>(actionAsync));
        return this;
    }

    public NodePropMulti<TClass> NotNull()
    {
        this.Rule(new NotNull<TClass>());
        return this;
    }
}
