namespace gallaro.Services;

/// <summary>
/// Define uno de los grupos que agrupan los permisos en la UI.
/// </summary>
/// <param name="Code">Identificador del grupo usado en el catalogo de permisos.</param>
/// <param name="Title">Titulo legible para mostrar el grupo junto a los checks.</param>
/// <param name="Order">Orden dentro de la lista de grupos.</param>
public sealed record PermissionGroupDefinition(string Code, string Title, int Order);

/// <summary>
/// Describe un permiso administrable disponible en la aplicacion.
/// </summary>
/// <remarks>
/// <paramref name="Code"/> es la clave que usa el backend para comprobar acceso; <paramref name="DatabaseColumn"/>
/// es la columna de la base de datos que guarda el valor.
/// </remarks>
/// <param name="Code">Codigo estable que se persiste y se consulta desde la API.</param>
/// <param name="DatabaseColumn">Columna de la base de datos que guarda el valor del permiso.</param>
/// <param name="Title">Titulo legible en pantallas de administracion.</param>
/// <param name="Description">Texto auxiliar para explicar el permiso o sus efectos.</param>
/// <param name="GroupCode">Grupo visual al que pertenece el permiso.</param>
/// <param name="Order">Posicion del permiso dentro de su grupo.</param>
/// <param name="IsMobile">Indica si el permiso afecta a flujos disponibles en app movil.</param>
/// <param name="DefaultAllowedWhenMissing">
/// Cuando es verdadero, el acceso se permite si no hay valor guardado para el permiso.
/// </param>
/// <param name="ResourceType">
/// Tipo del recurso al que aplica el permiso. No tiene relacion con
/// <see cref="PermissionGroupDefinition"/>.
/// </param>
/// <param name="ResourceKey">
/// Identificador del recurso al que aplica el permiso.
/// </param>
/// <param name="RequiredPermissionCode">Otro permiso necesario para usar este permiso.</param>
/// <param name="ParentPermissionCode">Permiso padre del que depende este permiso.</param>
public sealed record PermissionDefinition(
    string Code,
    string DatabaseColumn,
    string Title,
    string Description,
    string GroupCode,
    int Order,
    bool IsMobile = false,
    bool DefaultAllowedWhenMissing = false,
    string ResourceType = null,
    string ResourceKey = null,
    string RequiredPermissionCode = null,
    string ParentPermissionCode = null);
