/*
 * Holds roles by id and answers permission and authentication queries for a role id. An unknown id
 * gives a deny-style default instead of throwing.
 */
namespace VellaLio.Infrastructure.Permission;

public class RoleBasedAccessControl
{
    public RoleBasedAccessControl() {
        _roleDictionary = [];
    }
    public void ImportRole(Role role)
    {
        // Importing a role whose id is already stored replaces the earlier role.
        if (!_roleDictionary.ContainsKey(role.RoleId))
            _roleDictionary.Add(role.RoleId, role);
        else
            _roleDictionary[role.RoleId] = role;
    }
    public bool PermissionGet(int RoleId, string permissionId)
    {
        // An unregistered role id is treated as having no permissions.
        if (!_roleDictionary.ContainsKey(RoleId)) return false;
        return _roleDictionary[RoleId].PermissionGet(permissionId);
    }
    public AuthenticationMode AuthenticationModeGet(int RoleId)
    {
        // An unregistered role id reports AuthenticationMode.None.
        if (!_roleDictionary.ContainsKey(RoleId)) return AuthenticationMode.None;
        return _roleDictionary[RoleId].AuthenticationMode;
    }
    public AuthenticationRefresh AuthenticationRefreshGet(int RoleId)
    {
        // An unregistered role id reports AuthenticationRefresh.None.
        if (!_roleDictionary.ContainsKey(RoleId)) return AuthenticationRefresh.None;
        return _roleDictionary[RoleId].AuthenticationRefresh;
    }
    private readonly Dictionary<int, Role> _roleDictionary;
}
