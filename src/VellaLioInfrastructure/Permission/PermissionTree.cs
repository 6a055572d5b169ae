/*
 * Forms the base for a concrete permission tree. The constructor creates an unnamed root group,
 * lets the subclass fill it in through Initialize, and then requires that SetWorkspace has given
 * the root an id and a description. Every group and UI node added below the root lands in
 * _allNodes, which DefaultPermission uses to compare a role against a node's minimum level. The
 * root itself is never put in _allNodes.
 */
namespace VellaLio.Infrastructure.Permission;

public abstract class PermissionTree
{
    protected PermissionNodeGroup               RootNode;
    internal Dictionary<string, IPermissionNode>    _allNodes; 

    public PermissionTree()
    {
        RootNode = new PermissionNodeGroup(this, null, null, null);
        // This must be assigned before Initialize, because each AddGroup or AddNode call made
        // there writes into this map.
        _allNodes = [];

        // This runs inside the base constructor, so in the subclass it happens before that
        // subclass's own field initializers and constructor body.
        Initialize(RootNode);

        if (string.IsNullOrEmpty(RootNode.PermissionId))
        {
            throw new ArgumentException($"Debes proporcionar valor a PermissionId. Llama a {nameof(PermissionNodeGroup.SetWorkspace)}");
        }
        if (RootNode.PermissionDescription == null || string.IsNullOrEmpty(RootNode.PermissionDescription))
        {
            throw new ArgumentException($"Debes proporcionar valor a PermissionDescription. Llama a {nameof(PermissionNodeGroup.SetWorkspace)}");
        }
    }

    public void SetWorkspace(string appID, string appDescripcion)
    {
        RootNode.PermissionId = appID;
        RootNode.PermissionDescription = appDescripcion;
    }

    public bool DefaultPermission(string permissionId, RoleLevel roleLevel)
    {
        if (_allNodes == null)
        {
            return false;
        }

        // An id that is not registered, including the root's own id, gives false rather than an
        // error. A null id makes TryGetValue throw.
        if (_allNodes.TryGetValue(permissionId, out IPermissionNode value) == false)
        {
            return false;
        }
        // Access is granted when the given role is at or above the node's level, so equal levels
        // pass.
        return roleLevel >= value.RoleLevel;
    }

    public List<IPermissionNode> PermissionList()
    {
        // Follows Dictionary enumeration order, which is not guaranteed to match the tree layout.
        // Use PermissionEditList for tree order.
        return _allNodes.Values.ToList();
    }

    public List<IPermissionNode> PermissionEditList()
    {
        var lst = new List<IPermissionNode>();

        RootNode.BuildListEditRol(lst);

        return lst;
    }

    public abstract void Initialize(PermissionNodeGroup root);
}
