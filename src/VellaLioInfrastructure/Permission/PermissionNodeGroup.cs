/*
 * Builds the group nodes of a permission tree. Each group keeps a link to its parent, its own
 * child list and the shared PermissionTree. At creation a group works out its depth by counting
 * its ancestors, and its minimum role level as the highest level along the parent chain. AddGroup
 * and AddNode register each new child both in the tree-wide _allNodes map, keyed by PermissionId,
 * and in the parent's child list. BuildListEditRol later reads those child lists back in tree
 * order.
 */
namespace VellaLio.Infrastructure.Permission;

public class PermissionNodeGroup : IPermissionNode
{
    private string         _permissionId;
    private string         _permissionDescription;
    private RoleLevel      _roleLevel;
    private int            _depth;

    /// <summary>
    /// Parent group; null only for the tree's root, which ends the upward walks in calcDepth and
    /// CalcRoleLevel.
    /// </summary>
    internal PermissionNodeGroup        _supNode;
    internal List<IPermissionNode>      _subDescs;
    internal PermissionTree             _permissionTree;

    public string         PermissionId          { get => _permissionId; internal set => _permissionId = value; }
    public string         PermissionDescription { get => _permissionDescription; internal set => _permissionDescription = value; }
    public RoleLevel      RoleLevel          { get => _roleLevel; internal set => _roleLevel = value; }
    public PermissionType Type => PermissionType.Group;
    public int            Depth { get => _depth; internal set => _depth = value; }


    internal PermissionNodeGroup(PermissionTree x, PermissionNodeGroup s, string permissionId, string permissionDescription)
    {

        _permissionTree = x;
        _supNode = s;
        PermissionId = permissionId;
        PermissionDescription = permissionDescription;
        // _supNode must already be set here, because calcDepth walks upward from this node through
        // it.
        _depth = calcDepth(this);
        // The level is computed once, from the parent chain as it is now. A later SetRoleLevel on
        // an ancestor does not change groups or UI nodes that already exist; only children added
        // afterwards start from the raised level.
        RoleLevel = CalcRoleLevel(s);

        _subDescs = [];
    }

    /// <summary>
    /// Whichever group this is called on, it sets the id and description of the tree's root node.
    /// </summary>
    public void SetWorkspace(string appID, string appDescripcion)
    {
        _permissionTree.SetWorkspace(appID, appDescripcion);
    }


    public PermissionNodeGroup AddGroup(string permissionId, string permissionDescription)
    {
        var pagina = new PermissionNodeGroup(_permissionTree, this, permissionId, permissionDescription);
        AddToListNode(pagina);
        return pagina;
    }

    public PermissionNodeUI AddNode(string permissionId, string permissionDescription)
    {
        // The UI child takes this group's RoleLevel as it stands now and sits one level deeper.
        // For example, a child of the root (depth 0) gets depth 1.
        var result = new PermissionNodeUI(permissionId, permissionDescription,
                                          this.RoleLevel, Depth + 1);
        AddToListNode(result);
        return result;
    }

    public PermissionNodeGroup SetRoleLevel(RoleLevel roleLevel)
    {
        // Levels can only be kept or raised, never set below the inherited minimum, so a node
        // never needs a lower role than its group. It returns this so calls can be chained.
        if (roleLevel < this.RoleLevel)
        {
            throw new ArgumentException($"The specified role does not meet the minimum level required {this.RoleLevel}");
        }
        this.RoleLevel = roleLevel;
        return this;
    }


    // Internal

    private void AddToListNode(IPermissionNode x)
    {
        // Ids must be unique across the whole tree, not just among siblings. The check runs before
        // either add, so a rejected node ends up in neither collection. A null id makes the
        // Dictionary lookup throw ArgumentNullException.
        if (_permissionTree._allNodes.ContainsKey(x.PermissionId))
        {
            throw new ArgumentException("El Id ya existe en el sistema");
        }

        _permissionTree._allNodes.Add(x.PermissionId, x);
        _subDescs.Add(x);
    }

    /// <summary>
    /// Starts at RoleLevel.Employee and keeps the largest level found on x and each of its
    /// ancestors, so the result is never below Employee. For the root, x is null and the result is
    /// Employee.
    /// </summary>
    private RoleLevel CalcRoleLevel(PermissionNodeGroup x)
    {
        var result = RoleLevel.Employee;
        while (x != null)
        {
            if (x.RoleLevel > result)
            {
                result = x.RoleLevel;
            }
            x = x._supNode;
        }
        return result;
    }

    /// <summary>
    /// Counts parent links up to the root: the root gives 0, a child of the root gives 1, a
    /// grandchild gives 2.
    /// </summary>
    private int  calcDepth(PermissionNodeGroup x)
    {
        var result = 0;
        while (x._supNode != null)
        {
            result++;
            x = x._supNode;
        }
        return result;
    }



    /// <summary>
    /// Appends in pre-order: each child, then all of that child's descendants, then the next
    /// sibling. With children A (holding A1) and B, the result is A, A1, B. The group it is called
    /// on is not added itself.
    /// </summary>
    internal void BuildListEditRol(List<IPermissionNode> list)
    {
        foreach (var node in _subDescs)
        {
            list.Add(node);
            if (node is PermissionNodeGroup x)
            {
                x.BuildListEditRol(list);
            }
        }
    }
}
