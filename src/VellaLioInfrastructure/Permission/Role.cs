/*
 * Models a role whose permissions come from a shared tree's defaults for the role's level.
 * Per-role overrides are stored only where they differ from those defaults. Reads check the
 * overrides first and fall back to the tree. Writes keep the override dictionary minimal, so it
 * always lists just the real deviations. Changing the level discards all overrides, because they
 * were relative to the old defaults.
 */
namespace VellaLio.Infrastructure.Permission;

public class Role
{
    public int RoleId { get; protected set; }
    public string RoleName { get; protected set; }
    public RoleLevel RoleLevel { get; protected set; }
    public PermissionTree PermissionTree { get; protected set; }
    public AuthenticationMode AuthenticationMode { get; protected set; }
    public AuthenticationRefresh AuthenticationRefresh { get; protected set; }
    public Role(int roleId, string roleName, RoleLevel roleLevel, PermissionTree permissionTree, List<(string, bool)> explicitPermissionsList,
                AuthenticationMode mode = AuthenticationMode.None, AuthenticationRefresh refresh = AuthenticationRefresh.None)
    {
        RoleId = roleId;
        RoleName = roleName;
        RoleLevel = roleLevel;
        PermissionTree = permissionTree;
        // The dictionary and PermissionTree must be assigned before the loop below, because
        // PermissionSet uses both. A null list is skipped.
        _explicitPermissions = [];
        AuthenticationMode = mode;
        AuthenticationRefresh = refresh;
        if (explicitPermissionsList != null)
            foreach ((string, bool) value in explicitPermissionsList)
                PermissionSet(value.Item1, value.Item2);
    }
    public bool PermissionGet(string permissionId) 
    {
        // An override wins. Otherwise the tree's default for the current level applies.
        if (_explicitPermissions.TryGetValue(permissionId, out bool explicitValue))
            return explicitValue;
        return PermissionTree.DefaultPermission(permissionId, RoleLevel);
    }
    public void PermissionSet(string permissionId, bool value)
    {
        // Any old override is removed first, so setting a value equal to the default leaves no
        // entry. For example, if the default is true, setting true removes the entry, and setting
        // false stores false.
        if (_explicitPermissions.ContainsKey(permissionId))
            _explicitPermissions.Remove(permissionId);
        if (PermissionTree.DefaultPermission(permissionId, RoleLevel) != value)
            _explicitPermissions.Add(permissionId, value);
    }

    public bool this[string permissionId]
    {
        get => PermissionGet(permissionId);
        set => PermissionSet(permissionId, value);
    }

    public void ChangeRoleLevel(RoleLevel roleLevel)
    {
        RoleLevel = roleLevel;
        // Stored overrides only make sense against the old level's defaults, so they are all
        // cleared.
        _explicitPermissions.Clear();
    }
    public List<IPermissionNode> PermissionList() => PermissionTree.PermissionList();
    public List<(string, bool)> ExplicitPermissionsList()
    {
        // Returns a new list. Changing it does not affect the role.
        return [.. _explicitPermissions.Select(x => (x.Key, x.Value))];
    }
    public List<PermissionEdit> PermissionEditList()
    {
        List<PermissionEdit> answer = [];
        foreach (IPermissionNode node in PermissionTree.PermissionEditList())
            answer.Add(new PermissionEdit(this) { Id = node.PermissionId, Name = node.PermissionDescription, Type = node.Type, Depth = node.Depth });
        return answer;
    }
    private readonly Dictionary<string, bool> _explicitPermissions;
}
