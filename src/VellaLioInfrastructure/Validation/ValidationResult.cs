/*
 * Collects validation results per node in a dictionary keyed by node path, with
 * NodeBase.GENERAL_ID holding results that belong to no property. Entries are either filled
 * through the protected Core methods or rebuilt from the ValidationResult extension of a
 * BdpProblemDetails. That extension is read as JSON into IdResultDTO entries, which are converted
 * to IdResultBuilder. Queries look up a node by its exact key and then by the keys of its
 * children, and GetDictionaryResultsDTO turns the entries back into DTOs keyed by their id.
 */
using System.Text;
using System.Text.Json;
using VellaLio.Infrastructure.Web;

namespace VellaLio.Infrastructure.Validation;

public class ValidationResult
{
    protected readonly Dictionary<string, IdResultBuilder> NodeResultsDict;

    public static Message MsgNullObjectError => Message.NewInfo(nameof(MsgNullObjectError), Traducs.Traduc.ValorNoPuedeSerNulo);

    protected ValidationResult()
    {
        NodeResultsDict = [];
    }

    /// <summary>
    /// Every path ends by putting an HTTP message for defaultHttpStatus on the general node; a null
    /// input, a missing extension or a failed deserialization first adds a problem message there.
    /// </summary>
    protected ValidationResult(BdpProblemDetails bdpProblemDetails, int defaultHttpStatus)
    {
        NodeResultsDict = [];

        if (bdpProblemDetails == null)
        {
            Add_Message_ToGeneralNode(BdpProblemDetailsMessages.ProblemDetailsNull);
            CoreAddGeneralMessage(Message.NewHttpMessage(defaultHttpStatus));
            return;
        }

        if (!bdpProblemDetails.Extensions.TryGetValue(BdpProblemExtension.ValidationResult, out object? value))
        {
            Add_Message_ToGeneralNode(BdpProblemDetailsMessages.ProblemDetailsExtensionNoErrors);
            CoreAddGeneralMessage(Message.NewHttpMessage(defaultHttpStatus));
            return;
        }

        try
        {
            Dictionary<string, IdResultDTO>? resultDict = JsonSerializer.Deserialize<Dictionary<string, IdResultDTO>>(value.ToString()!);
            // If deserialization or ToDictionary throws, for example on two entries with the same
            // Id, the assignment never happens and the empty dictionary from above is kept, so the
            // catch can add the general entry without a key clash.
            NodeResultsDict = resultDict!.Select(x => (IdResultBuilder)x.Value).ToDictionary(x => x.Id);
        }
        catch (Exception ex)
        {
            Add_Message_ToGeneralNode(BdpProblemDetailsMessages.ProblemDetailsException(ex));
        }

        CoreAddGeneralMessage(Message.NewHttpMessage(defaultHttpStatus));
    }

    private void Add_Message_ToGeneralNode(Message message)
    {
        // Dictionary.Add throws if the general entry already exists; the constructor calls this
        // only while the dictionary is still empty.
        NodeResultsDict.Add(NodeBase.GENERAL_ID, new IdResultBuilder(NodeBase.GENERAL_ID, NodeBase.GENERAL_ID).Add(message));
    }

    public bool IsOK => !HasErrors;

    /// <summary>
    /// True as soon as any node has errors, so a result with no entries counts as OK.
    /// </summary>
    public bool HasErrors
    {
        get
        {
            foreach (IdResultBuilder resultBuilder in NodeResultsDict.Values)
            {
                if (resultBuilder.HasErrors)
                {
                    return true;
                }
            }
            return false;
        }
    }

    /// <summary>
    /// Returns all result nodes.
    /// </summary>
    public List<IdResult> GetResults()
        => NodeResultsDict.Values.ToList<IdResult>();

    /// <summary>
    /// Returns the result for the general node, or OK if the general node has no result entry.
    /// </summary>
    public Result GetGeneralResult()
    {
        if (NodeResultsDict.TryGetValue(NodeBase.GENERAL_ID, out var generalResult))
        {
            return generalResult;
        }

        return Result.OK_static;
    }

    public Result GetGeneralResultSubnode(NodeBase subnode)
    {
        NodeBase? node = subnode;
        if (node != null)
        {
            // Looks up the subnode's GeneralNodePath key; a null subnode or a missing entry gives
            // OK_static.
            if (NodeResultsDict.TryGetValue(subnode.GeneralNodePath(), out var generalResult))
            {
                return generalResult;
            }
        }

        return Result.OK_static;
    }

    public Dictionary<string, IdResultDTO> GetDictionaryResultsDTO()
        => NodeResultsDict.Select(x => (IdResultDTO)x.Value).ToDictionary(x => x.id);

    public bool ContainsMessage(Message message)
    {
        foreach (IdResultBuilder res in NodeResultsDict.Values)
        {
            if (res.Contains(message)) { return true; }
        }
        return false;
    }

    public Result NodeResult(string itemID)
    {
        // An exact key wins; otherwise all keys that begin with itemID plus a dot are merged, so
        // Address gathers Address.Street and Address.City but not AddressLine.
        if (NodeResultsDict.TryGetValue(itemID, out var result)) { return result; }

        ResultBuilder resultFilter = new();
        var itemIDChildren = itemID + '.';
        foreach (KeyValuePair<string, IdResultBuilder> item in NodeResultsDict)
        {
            if (!item.Key.StartsWith(itemIDChildren)) { continue; }
            resultFilter.Add(item.Value);
        }

        return resultFilter;
    }

    public Result NodeResult(NodeBase node) => node == null ? Result.OK_static : NodeResult(node.NodePath());

    public bool NodeWithErrors(NodeBase node)
    {
        NodeBase? n = node;
        if (n == null) { return false; }

        if (NodeResultsDict.TryGetValue(node.NodePath(), out var result))
        {
            if (result.HasErrors) { return true; }
        }

        // Here children are keys that begin with the path plus an opening bracket, such as
        // Items[0] for Items, unlike the dot that NodeResult uses.
        var itemIDChildren = node.NodePath() + '[';
        foreach (KeyValuePair<string, IdResultBuilder> item in NodeResultsDict)
        {
            if (!item.Key.StartsWith(itemIDChildren)) { continue; }
            if (item.Value.HasErrors) { return true; }
        }

        return false;
    }

    public bool NodesWithErrors(IEnumerable<NodeBase>? nodes)
    {
        if (nodes == null) { return false; }

        foreach (NodeBase node in nodes)
        {
            if (NodeWithErrors(node)) return true;
        }

        return false;
    }

    public int GetGeneralHttpStatusOrDefault(int defaultHttpCode) => GetGeneralResult().GetHttpStatusOrDefault(defaultHttpCode);

    public int GetGeneralHttpStatus() => GetGeneralResult().GetHttpStatus();

    public override string ToString()
    {
        // The flag turns true after the first entry, so a blank line goes between entries but not
        // before the first one; each entry prints its Id and a colon, then each message
        // description indented by five spaces.
        bool first = false;
        StringBuilder sb = new();
        foreach (IdResultBuilder result in NodeResultsDict.Values)
        {
            if (first)
            {
                sb.AppendLine();
            }
            first = true;

            sb.AppendLine(result.Id + ":");

            foreach (var message in result.Messages)
            {
                sb.AppendLine("     " + message.Description);
            }
        }

        return sb.ToString();
    }

    protected void CoreSetError(Result result, string nodeName, string nodeUserName)
    {
        // OK results are dropped, so a node gets an entry only once something fails; empty names
        // fall back to the general id, and nodeUserName is used only when the entry is created.
        if (result.IsOK) return;

        if (string.IsNullOrEmpty(nodeName))
        {
            nodeName = NodeBase.GENERAL_ID;
        }
        if (string.IsNullOrEmpty(nodeUserName))
        {
            nodeUserName = NodeBase.GENERAL_ID;
        }

        if (NodeResultsDict.TryGetValue(nodeName, out var resultBuilder))
        {
            resultBuilder.Add(result);
            return;
        }
        NodeResultsDict.Add(nodeName, new IdResultBuilder(nodeName, nodeUserName).Add(result));
    }

    protected void CoreSetMessage(Message message, string nodeName, string nodeUserName)
    {
        if (NodeResultsDict.TryGetValue(nodeName, out var resultBuilder))
        {
            resultBuilder.Add(message);
            return;
        }
        NodeResultsDict.Add(nodeName, new IdResultBuilder(nodeName, nodeUserName).Add(message));
    }

    protected void CoreAddGeneralMessage(Message msg)
    {
        if (msg == null) { return; }

        // An HTTP message joins an existing general entry; otherwise CoreSetMessage adds it to the
        // general entry or creates that entry.
        if (msg.IsHttp())
        {
            if (NodeResultsDict.TryGetValue(NodeBase.GENERAL_ID, out var resultBuilder))
            {
                resultBuilder.Add(msg);
                return;
            }
        }

        CoreSetMessage(msg, NodeBase.GENERAL_ID, NodeBase.GENERAL_ID);
    }

    protected void CoreAddGeneralMessageToPropNodeParent(Message msg, NodeBase propNode)
    {
        if (msg == null) { return; }

        if (propNode == null) { return; }

        // HTTP messages go to the general entry when one exists; other messages, and HTTP ones
        // with no general entry yet, are stored under the key from propNode.sk().
        if (msg.IsHttp())
        {
            if (NodeResultsDict.TryGetValue(NodeBase.GENERAL_ID, out var resultBuilder))
            {
                resultBuilder.Add(msg);
                return;
            }
        }

        var idName = propNode.sk();
        CoreSetMessage(msg, idName, idName);
    }
}
