/*
 * Wraps one permission for editing, so reading or writing Value goes through the given Role's
 * indexer at this entry's Id.
 */
namespace VellaLio.Infrastructure.Permission;

public class PermissionEdit
{
    private Role _rolEdit;

    public string     Id          { get; init; }
    public string     Name        { get; init; }
    public PermissionType Type        { get; init; }
    public int        Depth       { get; init; }
    public bool       Value       { get => _rolEdit[Id]; set => _rolEdit[Id] = value; }

    internal PermissionEdit(Role x)
    {
        _rolEdit = x;
    }
}
