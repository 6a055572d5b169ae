/*
 * Flags lines of a collection whose key, taken by a caller-supplied selector,
 * GetLinesWithRepetitions reports as repeated. Each reported line gets its own error on its own
 * line node, with the message built from that line's key by a caller-supplied factory, so the
 * clashing entries are pointed out one by one.
 */
namespace VellaLio.Infrastructure.Validation.Rules;

using System;
using System.Collections.Generic;


public class NoRepetitions<TClass, TEnum, TLine, TProp> : IValidationRuleComplex<TEnum>
                        where TEnum : IEnumerable<TLine>
                        where TLine : class
{
    private readonly Func<TLine, TProp?> _uniqueItem;
    private readonly Func<TProp?, Message> _getCustomErrorMessage;

    public NoRepetitions(Func<TLine, TProp?> uniqueItem, Func<TProp?, Message> getCustomErrorMessage)
    {
        _uniqueItem = uniqueItem;
        _getCustomErrorMessage = getCustomErrorMessage;
    }

    public void Validate(TEnum? collection, NodeBase node, ValidationResultBuilder resultBuilder)
    {
        List<TLine>? repetitions = collection!.GetLinesWithRepetitions(ItemGetter);

        // Line nodes are only reachable through a collection node with these exact type arguments;
        // any other node makes the rule return without recording an error.
        if(node is not NodeClassEnum<TClass, TEnum, TLine> nodeEnum )
            return;

        foreach (TLine? line in repetitions.NotNullMembers())
        {
            // Each repeated line is mapped back to its node within this collection, so the error
            // lands on the line rather than on the whole list.
            NodeBase lineNode = nodeEnum.GetLineNode(collection, line!);

            resultBuilder.SetError(_getCustomErrorMessage(_uniqueItem(line!)).ToResult(), lineNode);
        }
    }

    private TProp? ItemGetter(TLine x) => _uniqueItem(x);
}
