/*
 * Represents a leaf permission with no children. Its level and depth are given by the group that
 * creates it in AddNode, and that group also registers it in the tree. Its id and description
 * can't change after construction; its level can only be raised, through SetRoleLevel.
 */
namespace VellaLio.Infrastructure.Permission;

public class PermissionNodeUI : IPermissionNode
{
    private string         _permissionId;
    private string         _permissionDescription;
    private RoleLevel      _roleLevel;
    private int            _depth;

    public string         PermissionId          { get => _permissionId; private set => _permissionId = value; }
    public string         PermissionDescription { get => _permissionDescription; private set => _permissionDescription = value; }
    public RoleLevel      RoleLevel          { get => _roleLevel; internal set => _roleLevel = value; }
    public PermissionType Type => PermissionType.NodeUI;
    public int            Depth { get => _depth; internal set => _depth = value; }

    internal PermissionNodeUI(string permissionId, string permissionDescription, RoleLevel roleLevel, int depth)
    {
        PermissionId = permissionId;
        PermissionDescription = permissionDescription;
        // The depth comes from the parent group (its Depth + 1) rather than being computed here,
        // because this node keeps no link to its parent.
        _depth = depth;
        RoleLevel = roleLevel;
    }

    public PermissionNodeUI SetRoleLevel(RoleLevel roleLevel)
    {
        // The same rule as for groups applies: the new level must be at least the current one,
        // which starts as the parent group's level. The method returns this so calls can be
        // chained.
        if (roleLevel < this.RoleLevel)
        {
            throw new ArgumentException($"The specified role does not meet the minimum level required {this.RoleLevel}");
        }
        this.RoleLevel = roleLevel;
        return this;
    }

}
