/*
 * Reports whether the sales-campaign module is ready, with a message and the migration version it
 * needs.
 */
namespace gallaro.Models
{
    /// <summary>Estado de compatibilidad del módulo campañas.</summary>
    public sealed class SalesCampaignSystemStatus
    {
        public bool Ready { get; init; }
        public int RequiredMigrationVersion { get; init; } = 186;
        public string Message { get; init; } = string.Empty;
    }
}
