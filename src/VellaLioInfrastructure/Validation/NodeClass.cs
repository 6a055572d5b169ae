/*
 * Builds and runs a tree of validation checks for an object of type TClass, reached either
 * directly or through a getter on a parent of type TParent. Fluent methods register rules and
 * child nodes (properties, nested classes, enumerables, multi-property groups). Child nodes are
 * keyed by the last segment of the caller's lambda text, so registering the same member again
 * returns the existing node. Validate and ValidateAsync both drive the single iterator
 * GenericWork. It runs the node's own rules, then key properties, then other children, then
 * multi-property groups. It stops early whenever the shared ValidationResultBuilder reports errors
 * or a stop for this node.
 */
using VellaLio.Infrastructure.Validation.Rules;
using System.Collections;
using System.Reflection;
using System.Runtime.CompilerServices;

namespace VellaLio.Infrastructure.Validation;

public class NodeClass<TParent, TClass> : NodeBase, IValidator<TParent>, IValidationRule
    where TParent : class
    where TClass : class
{
    /// <summary>
    /// Children keyed by member name, or by the unique id that NodePropMulti builds for a group of
    /// properties.
    /// </summary>
    protected readonly Dictionary<string, NodeBase> SubNodes;
    /// <summary>
    /// Node-level rules and merged validators, run in registration order before any child node.
    /// </summary>
    protected readonly List<IValidationRule> ValidationRules;
    protected readonly Func<TParent, TClass> GetPropFunc;
    protected readonly PropertyInfo PropertyInfo;
    protected readonly FieldInfo FieldInfo;
    /// <summary>
    /// True when this node reads its value from a parent object through GetPropFunc; false when the
    /// validated value is used as it is.
    /// </summary>
    protected readonly bool HasParent;
    bool isOpt = false;

    public NodeClass(string name, NodeBase parent, Func<TParent, TClass> func, bool isClassValidator = false) 
        : base(name, parent, isClassValidator)
    {
        // A node whose two types are the same, built with isClassValidator true, is a root and
        // uses the value directly. A node such as NodeClass<Order, Customer> always has a parent
        // and must get a getter.
        HasParent = typeof(TParent) != typeof(TClass) || (func != null && !isClassValidator);
        if (HasParent)
        {
            if (func == null)
                throw new ArgumentNullException(nameof(func));
        }

        if (string.IsNullOrWhiteSpace(name))
            throw new ArgumentNullException(nameof(name));

        SubNodes = new Dictionary<string, NodeBase>();
        ValidationRules = new List<IValidationRule>();
        GetPropFunc = func;

        if (HasParent)
        {
            // Reflection requires TParent to expose a public property or field named Name, so the
            // name taken from the lambda text must match a real member, for example "Customer" for
            // o => o.Customer.
            PropertyInfo = typeof(TParent).GetProperty(Name);
            if (PropertyInfo == null)
                FieldInfo = typeof(TParent).GetField(Name);

            if ((PropertyInfo==null) && (FieldInfo==null) )
                throw new ArgumentException($"La clase {NameClass} no tiene una propiedad/Field {Name}");

        }

    }

    public bool IsOpt { 
        get { 
            return isOpt;
        } 
        set { 
            isOpt = value;
        } 
    }
    public NodeProp<TClass, TProp> Prop<TProp>(Func<TClass, TProp> func, 
            [CallerArgumentExpression(nameof(func))] string expressionInfo = "", NodePropType nodePropType=NodePropType.Normal, Func<TClass, bool>? checkNull=null)
    {
        if (func == null)
            throw new ArgumentNullException(nameof(func));
        if (string.IsNullOrWhiteSpace(expressionInfo))
            throw new ArgumentNullException(nameof(expressionInfo));
        // CallerArgumentExpression supplies the source text of the lambda, so for c =>
        // c.Address.Street the node name becomes "Street".
        string name = GetLastName(expressionInfo);

        // Si ya existe como nodo ok
        if (SubNodes.TryGetValue(name,out NodeBase? nodeItem) )
        {
            var np = ((NodePropBase<TClass>)(object)nodeItem);
            if (np.NodePropType != nodePropType)
                throw new ArgumentException($"El nodo {name} con NodePropType {nodePropType} existe, pero con un NodePropType ya definido como {np.NodePropType}");

            return (NodeProp<TClass, TProp>)(object)nodeItem;
        }

        NodeProp<TClass, TProp> newNode = new NodeProp<TClass, TProp>(name, this, func, nodePropType, checkNull);
        SubNodes.Add(name, newNode);
        return newNode;
    }

    public NodeProp<TClass, TProp> PropKey<TProp>(Func<TClass, TProp> func,
        [CallerArgumentExpression(nameof(func))] string expressionInfo = "")
    {
        return Prop(func, expressionInfo, NodePropType.Key);
    }
    public NodeProp<TClass, TProp> PropKeyOptional<TProp>(Func<TClass, TProp> func,
        [CallerArgumentExpression(nameof(func))] string expressionInfo = "")
    {
        return Prop(func, expressionInfo, NodePropType.KeyOptional);
    }

    public NodeProp<TClass, TProp> PropOpt<TProp>(Func<TClass, TProp> func,
         [CallerArgumentExpression(nameof(func))] string expressionInfo = "")
        where TProp : class
    {
        return Prop(func, expressionInfo,NodePropType.Optional);
    }
    public NodeProp<TClass, TProp> PropOpt<TProp>(Func<TClass, TProp?> func,
        [CallerArgumentExpression(nameof(func))] string expressionInfo = "")
        where TProp : struct
    {
        // For a nullable struct the node receives the value or its default (an int? null becomes
        // 0). A separate test reports whether the original value was null.
        return Prop(x => func(x).GetValueOrDefault(), expressionInfo, NodePropType.Optional, x => func(x)==null);
    }

    public NodePropMulti<TClass> PropMulti(params NodeBase[] props)
    {
        if (props == null)
            throw new ArgumentNullException(nameof(props));
        // An empty array is rejected with the same exception type as a null one.
        if (props.Length==0)
            throw new ArgumentNullException(nameof(props));

        if (props.Contains((NodeBase)null))
            throw new ArgumentNullException(nameof(props));

        // The group is stored under a name derived from its member nodes, so a repeated call with
        // that name returns the existing multi-node.
        string name = NodePropMulti<TClass>.GetUniqueIdName(props);

        // Si ya existe como nodo ok
        if (SubNodes.TryGetValue(name, out NodeBase? nodeItem))
        {
            return (NodePropMulti<TClass>)(object)nodeItem;
        }
        NodePropMulti<TClass> newNode = new NodePropMulti<TClass>(props);
        SubNodes.Add(newNode.Name, newNode);
        return newNode;
    }

    public NodeClass<TClass, TClass2> Class<TClass2>(Func<TClass, TClass2> func,
        [CallerArgumentExpression(nameof(func))] string expressionInfo = "") where TClass2 : class
    {
        if (func == null)
            throw new ArgumentNullException(nameof(func));
        if (string.IsNullOrWhiteSpace(expressionInfo))
            throw new ArgumentNullException(nameof(expressionInfo));

        string name = GetLastName(expressionInfo);

        // Si ya existe como nodo ok
        if (SubNodes.TryGetValue(name, out NodeBase? nodeItem))
        {
            return (NodeClass<TClass, TClass2>)(object)nodeItem;
        }
        var newNode = new NodeClass<TClass, TClass2>(name, this, func);
        SubNodes.Add(name, newNode);
        return newNode;
    }
    public NodeClass<TClass, TClass2> ClassOpt<TClass2>(Func<TClass, TClass2> func,
        [CallerArgumentExpression(nameof(func))] string expressionInfo = "") where TClass2 : class
    {
        // IsOpt is set on the node that Class returns, so an existing node becomes optional too.
        var x= Class<TClass2>(func, expressionInfo);
        x.IsOpt = true;
        return x;
    }
    public NodeClass<TClass, TClass2> ClassOptNullable<TClass2>(Func<TClass, TClass2?> func,
        [CallerArgumentExpression(nameof(func))] string expressionInfo = "") where TClass2 : class
    {
        // The null-forgiving operator only satisfies the type signature. The getter can still
        // return null at run time, and IsOpt makes GenericWork skip the node when it does.
        Func<TClass, TClass2> n= (TClass x) => func(x)!;
        var x= Class<TClass2>(n, expressionInfo);
        x.IsOpt = true;
        return x;
    }
    public NodeClassEnum<TClass, TEnum, TLine> ClassEnum<TEnum, TLine>(Func<TClass, TEnum> funcLineas,
                                                                       Func<TEnum, TLine> funcLinea,
                                        [CallerArgumentExpression(nameof(funcLineas))] string expressionInfo = "")
                                                where TEnum: IEnumerable<TLine>
                                                where TLine: class
    {
        if (funcLineas == null)
            throw new ArgumentNullException(nameof(funcLineas));
        if (funcLinea == null)
            throw new ArgumentNullException(nameof(funcLinea));
        if (string.IsNullOrWhiteSpace(expressionInfo))
            throw new ArgumentNullException(nameof(expressionInfo));

        string name = GetLastName(expressionInfo);

        // Si ya existe como nodo ok
        if (SubNodes.TryGetValue(name, out NodeBase? nodeItem))
        {
            // An existing entry is returned only when it has the same generic shape.
            if (nodeItem is NodeClassEnum<TClass, TEnum, TLine> nce)
                return nce;
        }
        var newNode = new NodeClassEnum<TClass, TEnum, TLine>(name, this, funcLineas);
        SubNodes.Add(name, newNode);

        return newNode;
    }

    public NodeClassEnum<TClass, TEnum, TLine> ClassEnumOpt<TEnum, TLine>(Func<TClass, TEnum> funcLineas,
                                                                       Func<TEnum, TLine> funcLinea,
                                        [CallerArgumentExpression(nameof(funcLineas))] string expressionInfo = "")
                                                where TEnum : IEnumerable<TLine>
                                                where TLine : class
    {
        var x= ClassEnum<TEnum, TLine>(funcLineas, funcLinea, expressionInfo);
        x.IsOpt = true;
        return x;
    }

    /// <summary>
    /// One builder collects the results of the whole tree for this call.
    /// </summary>
    public ValidationResult Validate(TParent value)
    {
        var resultRaiz = new ValidationResultBuilder() ;
        ValidateBase(value, resultRaiz);
        return resultRaiz;
    }
    public async Task<ValidationResult> ValidateAsync(TParent value)
    {

        NodeClass<TParent, TClass> nodeRaiz = this;
        var resultRaiz = new ValidationResultBuilder();
        await nodeRaiz.ValidateBaseAsync(value, resultRaiz);
        return resultRaiz;
    }

    public void ValidateBase(TParent value, ValidationResultBuilder validationResult)
    {
        try
        {

            // The synchronous path only enumerates. GenericWork still yields a task for an
            // asynchronous rule even when async is false, so each yielded task is recorded as a
            // misuse error. Exceptions thrown while enumerating are turned into an error on this
            // node instead of propagating.
            foreach (var task in GenericWork(async:false,value,validationResult) )
            {
                // Esto no se puede dar porque el async false
                validationResult.SetError(ValidationMessages.MsgAsyncInSyncError.ToResult(), this);
            }
        }
        catch (Exception ex)
        {
            validationResult.SetError(ValidationMessages.MsgUnexpectedValidationExcepcion(ex).ToResult(),this);
        }
    }

    public async Task ValidateBaseAsync(TParent value, ValidationResultBuilder validationResult)
    {
        try
        {
            // Tasks are awaited one at a time. Because the iterator is lazy, the checks after each
            // yield see the results of the task that was just awaited.
            foreach (var task in GenericWork(async: true, value, validationResult))
            {
                await task;
            }
        }
        catch (Exception ex)
        {
            validationResult.SetError(ValidationMessages.MsgUnexpectedValidationExcepcion(ex).ToResult(), this);
        }
    }
    IEnumerable<Task> GenericWork(bool async,TParent value, ValidationResultBuilder validationResult)
    {
        // These two exits keep a node from running again after an earlier step has already stopped
        // it or recorded errors for it.
        if (validationResult.NodeResult(this).StopsValidation())
        {
            yield break; // FIN
        }

        // Si hubo en el result general del nodo, no seguimos haciendo nada mas
        if (validationResult.GetGeneralResultSubnode(this).HasErrors)
        {
            yield break; // FIN
        }

        TClass? valueClass;

        if (HasParent)
        {
            // With a parent, the child value is extracted through the getter; without one, the
            // value is cast, and a value of another type becomes null.
            valueClass = GetPropFunc(value);
        }
        else
        {
            valueClass = value as TClass;
        }

        // Si es optional y no tenemos Value, ya está
        if ((IsOpt && valueClass == null))
        {
            yield break; // FIN
        }

        // Reglas del nodo
        foreach (IValidationRule rule in ValidationRules)
        {
            Task? task = null;

            // The dispatch tests the interfaces in this order. A rule matching none of them is
            // skipped, and only the asynchronous branches and nested validators hand a task back
            // to the caller.
            if (rule is IValidationRuleSimple<TClass> ruleSimple)
                NodeBase.Procesa_IValidationRuleSimple<TClass>(ruleSimple, valueClass, this, validationResult);
            else if (rule is IValidationRuleComplex<TClass> ruleComplex)
                NodeBase.Procesa_IValidationRuleComplex<TClass>(ruleComplex, valueClass, this, validationResult);
            else if (rule is IValidationRuleSimpleAsync<TClass> ruleSimpleAsync)
            {
                task = NodeBase.Procesa_IValidationRuleSimpleAsync<TClass>(ruleSimpleAsync, valueClass, this, validationResult);
                yield return task;
            }
            else if (rule is IValidationRuleComplexAsync<TClass> ruleComplexAsync)
            {
                task = NodeBase.Procesa_IValidationRuleComplexAsync<TClass>(ruleComplexAsync, valueClass, this, validationResult);
                yield return task;
            }
            else if (rule is IValidator<TClass> ruleValidator)
            {
                // Procesa_IValidator may return null. The null check means nothing is yielded
                // then, so no task is awaited or reported.
                task = NodeBase.Procesa_IValidator<TClass>(async, ruleValidator, valueClass, validationResult);
                if (task != null)
                {
                    yield return task;
                }
            }
            // No hay que parar porque sólo afecta a la ejecución de sus reglas pero si su propiedades
            if (validationResult.LasResult.StopsValidation())
                break;
        }

        // Si el nodo (es decir las reglas y subnodos tipos prop) provocaron el StopProcessing, paramosn
        if (validationResult.NodeResult(this).StopsValidation())
        {
            yield break; // FIN
        }
        // Si hubo un error en el nodo, dejamos de procesar esto pq no tiene sentido validar sus subnodos
        if (validationResult.GetGeneralResultSubnode(this).HasErrors)
        {
            yield break; // FIN
        }

        // Primero los tipo prop KEY
        // Primero los tipo KEY 
        foreach (var node in SubNodes.Values)
        {
            if (node == null) continue;
            if (node is not NodePropBase<TClass> nodeNP) continue;
            if (!nodeNP.IsKey) continue;
            if (node is not IValidator<TClass> subNodeValidator)
                continue;
            // An optional key whose value is null, the int 0 or an empty string is treated as
            // absent and skipped. Other zero-like values, such as a long 0, are still validated.
            if (nodeNP.IsOpt)
            {
                // Si es optional y no tenemos Value, ya está
                object? x= nodeNP.GetValueAsObject(valueClass);
                if ((x==null) || (x.GetType()==typeof(int) && (int)x==0) || 
                    (x.GetType()==typeof(string) && (string)x==""))
                {
                    continue;
                }
            }
            var task = NodeBase.Procesa_IValidator<TClass>(async, subNodeValidator, valueClass, validationResult);
            if (task != null)
            {
                yield return task;
            }
        }
        // Any error so far, from the keys or earlier, ends the walk before the non-key children
        // are checked.
        if (validationResult.GetGeneralResultSubnode(this).HasErrors)
            yield break;

        // Luego los tipo prop SalvoKeys
        // Luego los tipo prop y multi
        List<NodePropMulti<TClass>> lstMultis = new List<NodePropMulti<TClass>>();
        // This pass covers non-key properties, nested class nodes and enumerable nodes.
        // Multi-property groups are only collected here so that they run last.
        foreach (var node in SubNodes.Values)
        {
            if (node == null) continue;
            if (node is NodePropBase<TClass> nodeNP)
            {
                if (nodeNP.IsKey) continue;
                // IsIgnorableOptionalElement decides per value whether an optional property is
                // skipped for this object.
                if (nodeNP.IsIgnorableOptionalElement(valueClass)) continue;
            }

            if (node is NodePropMulti<TClass> nodeNPMulti)
            {
                lstMultis.Add(nodeNPMulti);
                continue;
            }

            if (node is not IValidator<TClass> subNodeValidator)
                continue;

            var task = NodeBase.Procesa_IValidator<TClass>(async, subNodeValidator, valueClass, validationResult);
            if (task != null)
            {
                yield return task;
            }
            // The first child that leaves an error on this node ends the loop, so later children
            // are not validated.
            if (validationResult.GetGeneralResultSubnode(this).HasErrors)
                break;
        }
        // Finalmentente los multis
        if (validationResult.GetGeneralResultSubnode(this).HasErrors)
            yield break;
        // All collected groups go to one call, which may return null when there is nothing to
        // await.
        var taskPropiedades = NodeBase.Procesa_NodePropMulti<TClass>(async, lstMultis, valueClass, validationResult);
        if (taskPropiedades != null)
        {
            yield return taskPropiedades;
        }
    }

    /// <summary>
    /// Returns the text after the last dot, or the whole string when there is none. For "x =&gt;
    /// x.Lines" it returns "Lines".
    /// </summary>
    static string GetLastName(string name)
    {
        int ind = name.LastIndexOf('.');
        if (ind == -1)
            return name;
        return name.Substring(ind+1);
    }
    public NodeClass<TParent, TClass> Rule(IValidationRuleSimple<TClass> ruleSimple)
    {
        ValidationRules.Add(ruleSimple);
        return this;
    }
    public NodeClass<TParent, TClass> Rule(IValidationRuleComplex<TClass> ruleComplex)
    {
        ValidationRules.Add(ruleComplex);
        return this;
    }
    /// <summary>
    /// The delegate is wrapped and registered through the other Rule overloads, so it runs in the
    /// same ordered list as the other rules.
    /// </summary>
    public NodeClass<TParent, TClass> Rule(Func<TClass, Result> func)
    {
        this.Rule(new CustomFunc<TClass>(func));
        return this;
    }

    public NodeClass<TParent, TClass> Rule(Action<TClass, NodeBase, ValidationResultBuilder> action)
    {
        this.Rule(new CustomAction<TClass>(action));
        return this;
    }


    public NodeClass<TParent, TClass> RuleAsync(IValidationRuleSimpleAsync<TClass> asyncRuleSimple)
    {
        ValidationRules.Add(asyncRuleSimple);
        return this;
    }
    public NodeClass<TParent, TClass> RuleAsync(IValidationRuleComplexAsync<TClass> asyncRuleComplex)
    {
        this.ValidationRules.Add(asyncRuleComplex);
        return this;
    }
    public NodeClass<TParent, TClass> RuleAsync(Func<TClass, Task<Result>> asyncFunc)
    {
        this.RuleAsync(new CustomFuncAsync<TClass>(asyncFunc));
        return this;
    }
    /// <summary>
    /// Asynchronous rules only complete under ValidateAsync; in a synchronous Validate call they
    /// are reported as errors.
    /// </summary>
    public NodeClass<TParent, TClass> RuleAsync(Func<TClass, NodeBase, ValidationResultBuilder,Task> asyncAction)
    {
        this.RuleAsync(new CustomActionAsync<TClass>(asyncAction));
        return this;
    }

    public NodeClass<TParent, TClass> NotNull()
    {
        this.Rule(new NotNull<TClass>());
        return this;
    }
    /// <summary>
    /// The merged validator is re-rooted on this node and stored as a rule. GenericWork runs it
    /// after any rules registered before it.
    /// </summary>
    public NodeClass<TParent, TClass> Merge(ClassValidator<TClass> validator)
    {
        if (validator == null)
            throw new ArgumentNullException(nameof(validator));
        validator.SetNodeRaiz(this);
        this.ValidationRules.Add(validator);
        return this;
    }
}
