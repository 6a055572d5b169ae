/*
 * Builders that validation rules write into while nodes are checked: errors and messages are
 * stored against a node's internal path and its user-facing path, and general messages can be
 * added to the whole result or through a property node. The generic builder also carries a value
 * of T that SetValue can replace at any time. Both hide the base LasResult with a settable
 * property holding the latest error Result, and both leave storage to the Core methods of
 * ValidationResult. The constructors taking problem details are internal.
 */
using System;
using VellaLio.Infrastructure.Web;

namespace VellaLio.Infrastructure.Validation;

public class ValidationResultBuilder : ValidationResult
{
    /// <summary>
    /// Declared with new, this hides the base LasResult: code holding a ValidationResult reference
    /// reads the base member, not this one.
    /// </summary>
    public new Result? LasResult { get; set; }

    public ValidationResultBuilder() { }

    internal ValidationResultBuilder(RenverelProblemDetails renverelProblemDetails, int defaultHttpStatus)
        : base(renverelProblemDetails, defaultHttpStatus)
    { }

    /// <summary>
    /// Goes through the string overload, so LasResult is updated on this path too.
    /// </summary>
    public void SetError(Result result, NodeBase node)
    {
        SetError(result, node.NodePath(), node.UserPath());
    }

    public void SetError(Result result, string nodeName, string nodeUserName)
    {
        // Set before the core call, so when several errors are recorded LasResult holds the most
        // recent one.
        LasResult = result;
        CoreSetError(result, nodeName, nodeUserName);
    }

    /// <summary>
    /// Unlike SetError, adding a message leaves LasResult untouched.
    /// </summary>
    public void SetMessage(Message message, NodeBase node)
    {
        CoreSetMessage(message, node.NodePath(), node.UserPath());
    }

    public void SetMessage(Message message, string nodeName, string nodeUserName)
    {
        CoreSetMessage(message, nodeName, nodeUserName);
    }

    /// <summary>
    /// Returns this so calls can be chained.
    /// </summary>
    public ValidationResultBuilder AddGeneralMessage(Message message)
    {
        CoreAddGeneralMessage(message); 
        return this;
    }

    public ValidationResultBuilder AddGeneralMessageToPropNodeParent(Message message, NodeBase propNode)
    {
        CoreAddGeneralMessageToPropNodeParent(message, propNode);
        return this;
    }
}



/// <summary>
/// Carries a T value alongside the messages; a value-less builder starts with default(T).
/// </summary>
public class ValidationResultBuilder<T> : ValidationResult<T>
{
    public new Result? LasResult { get; set; }

    public ValidationResultBuilder() : base(default) { }

    public ValidationResultBuilder(T value) : base(value) { }

    internal ValidationResultBuilder(RenverelProblemDetails renverelProblemDetails, int defaultHttpStatus)
        : base(renverelProblemDetails, defaultHttpStatus)
    { }

    public void SetValue(T value)
    {
        _Value = value;
    }

    public void SetError(Result result, NodeBase node)
    {
        // Calls CoreSetError directly, so unlike the string overload and the non-generic builder
        // this path leaves LasResult unchanged.
        CoreSetError(result, node.NodePath(), node.UserPath());
    }

    public void SetError(Result result, string nodeName, string nodeUserName)
    {
        LasResult = result;
        CoreSetError(result, nodeName, nodeUserName);
    }

    public void SetMessage(Message message, NodeBase node)
    {
        CoreSetMessage(message, node.NodePath(), node.UserPath());
    }

    public void SetMessage(Message message, string nodeName, string nodeUserName)
    {
        CoreSetMessage(message, nodeName, nodeUserName);
    }

    public ValidationResultBuilder<T> AddGeneralMessage(Message message)
    {
        CoreAddGeneralMessage(message);
        return this;
    }

    /// <summary>
    /// Uses the same core call as the non-generic AddGeneralMessageToPropNodeParent and returns
    /// this for chaining.
    /// </summary>
    public ValidationResultBuilder<T> AddGeneralMessageToPropNode(Message message, NodeBase propNode)
    {
        CoreAddGeneralMessageToPropNodeParent(message, propNode);
        return this;
    }
}

[Serializable]
public class ValidationResult<T> : ValidationResult
{
    /// <summary>
    /// Protected so the builder can replace it through SetValue; readers go through Value.
    /// </summary>
    protected T? _Value;
    public T? Value => _Value;

    protected ValidationResult(T value) => _Value = value;

    protected ValidationResult(RenverelProblemDetails renverelProblemDetails, int defaultHttpStatus)
        : base(renverelProblemDetails, defaultHttpStatus)
    {
        // A result built from problem details has no value of its own, so _Value starts as
        // default(T).
        _Value = default!;
    }
}
