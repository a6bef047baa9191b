/*
 * Records pairing one permission's granted value with its catalog metadata and grouping order,
 * plus a summary row for a permission template.
 */
namespace gallaro.Services;

public sealed record MobilePermissionValue(
    string Code,
    string? Column,
    string Title,
    string? Description,
    bool Allowed,
    string GroupCode,
    string GroupTitle,
    int GroupOrder,
    int Order,
    bool IsMobile,
    string? RequiredPermissionCode,
    string? ParentPermissionCode);

public sealed record PermissionTemplateSummary(
    int Id,
    string Code,
    string Name,
    string? Note,
    bool Active,
    bool System,
    bool AllPermissions,
    int Order);
